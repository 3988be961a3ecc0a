' Renders Oracle text fragments, matching the SQL Server dialect method for method so the query
' layer can switch servers through IDialect alone. Functions map to TO_CHAR, TO_DATE and NVL with
' quoted format masks, and aliases use double quotes. Transform resolves the same #-delimited
' placeholders to Oracle spellings, including FROM DUAL and != for not-equal. Where clauses,
' updates, CASE, date addition and full statements come from BaseDialect helpers. Nothing here
' runs SQL or keeps state beyond the fixed format properties.
Namespace Data.Dialects
Public Class Oracle
    Inherits BaseDialect
    Implements IDialect

#Region "Aggregate Functions"
    Function [AggMax](expression As String) As String Implements IDialect.AggMax
        Return String.Concat("MAX(", expression, ")")
    End Function
    Function AggCount(expression As String) As String Implements IDialect.AggCount
        Return String.Concat("COUNT(", expression, ")")
    End Function
    Function AggMin(expression As String) As String Implements IDialect.AggMin
        Return String.Concat("MIN(", expression, ")")
    End Function
    Function AggSum(expression As String) As String Implements IDialect.AggSum
        Return String.Concat("SUM(", expression, ")")
    End Function
#End Region

#Region "Statement Builders"
    Function UpdateField(ByVal [field] As ExpressionBuilder, value As Object) As String Implements IDialect.UpdateField
        Return MyBase._UpdateField([field], value)
    End Function

    Function FromTable(tableName As String, [alias] As String) As String Implements IDialect.FromTable
        Dim cmd As String = String.Empty
        cmd &= tableName
        ' Oracle takes a table alias after a space without AS: ("EMP", "e") gives EMP e.
        If [alias] <> String.Empty Then
            cmd &= " " & [alias]
        End If

        Return cmd
    End Function

    ''' <summary>
    ''' Nothing counts as empty here, so the prefix and alias are skipped. Example: ("t", name,
    ''' "Name") gives t.name AS "Name".
    ''' </summary>
    Function SelectField(tableName As String, field As ExpressionBuilder, [alias] As String) As String Implements IDialect.SelectField
        Dim cmd As String = String.Empty
        If tableName <> String.Empty Then
            cmd &= tableName & "."
        End If

        cmd &= field.expression

        If [alias] <> String.Empty Then
            ' The doubled quotes in the literal emit one double-quote character on each side,
            ' which is Oracle's quoted-identifier form.
            cmd &= " AS """ & [alias] & """"
        End If

        Return cmd
    End Function

    Function WhereExpression(field As ExpressionBuilder, relationalOperator As RelOps, value As ExpressionBuilder, addQoutesToValue As Boolean) As String Implements IDialect.WhereExpression
        Return MyBase._WhereExpression(field, relationalOperator, value, addQoutesToValue)
    End Function

    Function WhereExpressionBetween(field As ExpressionBuilder, value1 As ExpressionBuilder, value2 As ExpressionBuilder) As String Implements IDialect.WhereExpressionBetween
        Return MyBase._WhereExpressionBetween(field, value1, value2)
    End Function
#End Region

#Region "Functions Builders"
    Function FunctionDateToString(expression As String) As String Implements IDialect.FunctionDateToString
        ' With DateDBFormat this gives TO_CHAR(d, 'DD-MM-YYYY HH24:MI:SS') followed by a space;
        ' unlike the SQL Server style code, the mask is wrapped in single quotes.
        Return String.Format("TO_CHAR({0}, '{1}') ", expression, DateDBFormat)
    End Function

    Function FunctionTrim(expression As String) As String Implements IDialect.FunctionTrim
        Return "TRIM(" + expression + ")"
    End Function

    Function FunctionConvertToDate(value As String) As String Implements IDialect.FunctionConvertToDate
        ' Reads text laid out as the full date-and-time DateDBFormat mask; FunctionConvertToTime
        ' uses the time-only mask instead.
        Return " TO_DATE(" & value & ",'" & DateDBFormat & "') "
    End Function

    Function FunctionConvertToTime(value As String) As String Implements IDialect.FunctionConvertToTime
        Return " TO_DATE(" & value & ",'" & TimeDBFormat & "') "
    End Function

    Overrides Function FunctionAdd(expression As String, number As Integer) As String Implements IDialect.FunctionAdd
        Return MyBase.FunctionAdd(expression, number)
    End Function

    Function FunctionConvertToText(expression As String) As String Implements IDialect.FunctionConvertToText
        ' With no mask, TO_CHAR uses the session's default formats for dates and numbers.
        Return "TO_CHAR(" & expression & ")"
    End Function
    Function FunctionIsNull(expression As String, defaultValue As String) As String Implements IDialect.FunctionIsNull
        ' The default is quoted as text: ("qty", "0") gives NVL(qty, '0').
        Return "NVL(" & expression & ", '" & defaultValue & "')"
    End Function

    Function FunctionCase(ByVal field As String, ParamArray conditions() As String) As String Implements IDialect.FunctionCase
        Return MyBase._FunctionCase(field, conditions)
    End Function
#End Region

    Function BuildStatement(qb As QueryBuilder) As String Implements IDialect.BuildStatement
        Return MyBase._BuildStatement(qb)
    End Function

    ''' <summary>
    ''' Maps the same placeholder set as the SQL Server dialect, mostly onto the native Oracle name
    ''' of the same function, again only in all-uppercase or all-lowercase spellings. The format
    ''' placeholders give 'DD-MM-YYYY' with no time part, which differs from the DateDBFormat mask.
    ''' </summary>
    Function Transform(qry As String) As String Implements IDialect.Transform
        qry = qry.Replace("#TO_CHAR#", "TO_CHAR")
        qry = qry.Replace("#to_char#", "TO_CHAR")
        qry = qry.Replace("#NVL#", "NVL")
        qry = qry.Replace("#nvl#", "NVL")
        qry = qry.Replace("#SUBSTR#", "SUBSTR")
        qry = qry.Replace("#substr#", "SUBSTR")
        qry = qry.Replace("#||#", "||")
        qry = qry.Replace("#TRUNC_TO_DATE#", "TRUNC_TO_DATE")
        qry = qry.Replace("#trunc_to_date#", "TRUNC_TO_DATE")
        qry = qry.Replace("#SYSDATE#", "SYSDATE")
        qry = qry.Replace("#sysdate#", "SYSDATE")
        ' Oracle needs a FROM clause even for a single-value select, so this placeholder becomes
        ' FROM DUAL.
        qry = qry.Replace("#FROM_DUAL#", "FROM DUAL")
        qry = qry.Replace("#from_dual#", "FROM DUAL")
        ' TO_DATE with a year-only mask builds a date in year 1.
        qry = qry.Replace("#min_date#", "TO_DATE('1','YYYY')")
        qry = qry.Replace("#MIN_DATE#", "TO_DATE('1','YYYY')")

        qry = qry.Replace("#DATE_TO_STRING#", "TO_CHAR")
        qry = qry.Replace("#date_to_string#", "TO_CHAR")
        qry = qry.Replace("#date_to_string_format#", "'DD-MM-YYYY'")
        qry = qry.Replace("#DATE_TO_STRING_FORMAT#", "'DD-MM-YYYY'")

        qry = qry.Replace("#STRING_TO_DATE#", "TO_DATE")
        qry = qry.Replace("#string_to_date#", "TO_DATE")
        qry = qry.Replace("#STRING_TO_DATE_FORMAT#", "'DD-MM-YYYY'")
        qry = qry.Replace("#string_to_date_format#", "'DD-MM-YYYY'")

        qry = qry.Replace("#string_to_time_format#", "'HH24:MI:SS'")
        ' This is a bare TO_CHAR, so any mask must come from the query text itself.
        qry = qry.Replace("#to_hh24miss#", "TO_CHAR")

        ' Oracle accepts both != and <>; this dialect emits != where the SQL Server one emits <>.
        qry = qry.Replace("#<>#", "!=")
        Return qry
    End Function

    ''' <summary>
    ''' This is Oracle mask text, quoted by the methods that use it, rather than a numeric style
    ''' code.
    ''' </summary>
    ReadOnly Property DateDBFormat As String Implements IDialect.DateDBFormat
        Get
            Return "DD-MM-YYYY HH24:MI:SS"
        End Get
    End Property
    ReadOnly Property TimeDBFormat As String Implements IDialect.TimeDBFormat
        Get
            Return "HH24:MI:SS"
        End Get
    End Property
    ''' <summary>
    ''' Same .NET pattern as the SQL Server dialect, so application-side formatting does not depend
    ''' on the server.
    ''' </summary>
    ReadOnly Property DateSystemFormat As String Implements IDialect.DateSystemFormat
        Get
            Return "dd/MM/yyyy HH:mm:ss"
        End Get
    End Property
    ReadOnly Property TimeSystemFormat As String Implements IDialect.TimeSystemFormat
        Get
            Return "HH:mm:ss"
        End Get
    End Property
End Class
End Namespace
