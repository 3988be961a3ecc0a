' Renders SQL Server text fragments for the query layer: aggregate and scalar function wrappers,
' FROM and SELECT items, and a pass that swaps #-delimited placeholders in hand-written queries
' for SQL Server syntax. Each method only concatenates its inputs into a template and returns the
' new string; nothing runs SQL or keeps state. Where clauses, updates, CASE, date addition and
' full statements are passed to BaseDialect helpers. Date and time styles come from the format
' properties at the end.
Namespace Data.Dialects
Public Class MSSQL
    Inherits BaseDialect
    Implements IDialect

#Region "Aggregate Functions"
    Function AggMax(expression As String) As String Implements IDialect.AggMax
        ' Wraps the expression text unchanged, so AggMax("price") gives MAX(price); the other
        ' aggregates follow the same pattern.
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
        ' A Nothing alias compares equal to String.Empty in VB, so it is skipped as well. Example:
        ' ("Orders", "o") gives Orders o.
        If [alias] <> String.Empty Then
            cmd &= " " & [alias]
        End If

        Return cmd
    End Function

    ''' <summary>
    ''' Example: ("t", builder holding name, "Name") gives t.name AS 'Name'; an empty table name
    ''' drops the prefix, and an empty alias drops the AS part.
    ''' </summary>
    Function SelectField(tableName As String, field As ExpressionBuilder, [alias] As String) As String Implements IDialect.SelectField
        Dim cmd As String = String.Empty
        If tableName <> String.Empty Then
            cmd &= tableName & "."
        End If

        cmd &= field.expression

        If [alias] <> String.Empty Then
            cmd &= " AS '" & [alias] & "'"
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
        ' With the DateDBFormat style this yields CONVERT(VARCHAR, d, 103) for d; the trailing
        ' space keeps the next appended token apart.
        Return String.Format("CONVERT(VARCHAR, {0}, {1}) ", expression, DateDBFormat)
    End Function

    Function FunctionTrim(expression As String) As String Implements IDialect.FunctionTrim
        Return "trim(" + expression + ")"
    End Function

    Function FunctionConvertToDate(value As String) As String Implements IDialect.FunctionConvertToDate
        ' The padding spaces let the result sit directly between other tokens;
        ' FunctionConvertToTime below differs only in taking TimeDBFormat.
        Return " CONVERT(datetime, " & value & "," & DateDBFormat & ") "
    End Function

    Function FunctionConvertToTime(value As String) As String Implements IDialect.FunctionConvertToTime
        Return " CONVERT(datetime, " & value & "," & TimeDBFormat & ") "
    End Function

    Overrides Function FunctionAdd(expression As String, number As Integer) As String Implements IDialect.FunctionAdd
        Return MyBase.FunctionAdd(expression, number)
    End Function

    Function FunctionConvertToText(expression As String) As String Implements IDialect.FunctionConvertToText
        Return "CAST(" & expression & " as VARCHAR)"
    End Function
    Function FunctionIsNull(expression As String, defaultValue As String) As String Implements IDialect.FunctionIsNull
        ' The default is always quoted as a text literal: ("qty", "0") gives ISNULL(qty, '0').
        Return "ISNULL(" & expression & ", '" & defaultValue & "')"
    End Function

    Function FunctionCase(ByVal field As String, ParamArray conditions() As String) As String Implements IDialect.FunctionCase
        Return MyBase._FunctionCase(field, conditions)
    End Function
#End Region

    Function BuildStatement(qb As QueryBuilder) As String Implements IDialect.BuildStatement
        Return MyBase._BuildStatement(qb)
    End Function
    ''' <summary>
    ''' Works by plain sequential string replacement. Only the all-uppercase and all-lowercase
    ''' spellings of a placeholder are recognised, and a few placeholders only in the one spelling
    ''' shown. The closing # keeps #DATE_TO_STRING# from matching inside #DATE_TO_STRING_FORMAT#.
    ''' Example: "SELECT #SYSDATE# #FROM_DUAL#" becomes "SELECT getdate() ".
    ''' </summary>
    Function Transform(qry As String) As String Implements IDialect.Transform
        qry = qry.Replace("#TO_CHAR#", "dbo.to_char")
        qry = qry.Replace("#to_char#", "dbo.to_char")
        qry = qry.Replace("#NVL#", "ISNULL")
        qry = qry.Replace("#nvl#", "ISNULL")
        qry = qry.Replace("#SUBSTR#", "SUBSTRING")
        qry = qry.Replace("#substr#", "SUBSTRING")
        ' SQL Server concatenates strings with +.
        qry = qry.Replace("#||#", "+")
        qry = qry.Replace("#TRUNC_TO_DATE#", "dbo.TRUNCATE_DATE")
        qry = qry.Replace("#trunc_to_date#", "dbo.TRUNCATE_DATE")
        qry = qry.Replace("#SYSDATE#", "getdate()")
        qry = qry.Replace("#sysdate#", "getdate()")
        ' SQL Server needs no dummy table for a select without FROM, so this placeholder simply
        ' disappears.
        qry = qry.Replace("#FROM_DUAL#", "")
        qry = qry.Replace("#from_dual#", "")
        qry = qry.Replace("#min_date#", "convert(datetime, 1, 103)")
        qry = qry.Replace("#MIN_DATE#", "convert(datetime, 1, 103)")

        qry = qry.Replace("#DATE_TO_STRING#", "dbo.DATE_TO_STRING")
        qry = qry.Replace("#date_to_string#", "dbo.DATE_TO_STRING")
        qry = qry.Replace("#date_to_string_format#", "103")
        qry = qry.Replace("#DATE_TO_STRING_FORMAT#", "103")

        qry = qry.Replace("#STRING_TO_DATE#", "dbo.STRING_TO_DATE")
        qry = qry.Replace("#string_to_date#", "dbo.STRING_TO_DATE")
        qry = qry.Replace("#STRING_TO_DATE_FORMAT#", "103")
        qry = qry.Replace("#string_to_date_format#", "103")
        qry = qry.Replace("#TRIM#", "dbo.trim")
        qry = qry.Replace("#trim#", "dbo.trim")

        qry = qry.Replace("#string_to_time_format#", "121")

        qry = qry.Replace("#to_hh24miss#", "dbo.TO_HH24MISS")

        qry = qry.Replace("#<>#", "<>")

        Return qry
    End Function


    ''' <summary>
    ''' Style code inserted unquoted as the third CONVERT argument by FunctionDateToString and
    ''' FunctionConvertToDate.
    ''' </summary>
    ReadOnly Property DateDBFormat As String Implements IDialect.DateDBFormat
        Get
            Return "103"
        End Get
    End Property
    ReadOnly Property TimeDBFormat As String Implements IDialect.TimeDBFormat
        Get
            Return "114"
        End Get
    End Property
    ''' <summary>
    ''' A .NET date/time pattern for application-side formatting, separate from the CONVERT style
    ''' codes written into SQL.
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
