' Holds one SQL expression string and rewrites it in place through the dialect of the DBManager it
' was created with. Each method replaces expression with the dialect's wrapped text and returns
' the same instance, so calls chain and nest from the inside out. On SQL Server, a builder holding
' qty with .IsNull("0").AggSum() ends as SUM(ISNULL(qty, '0')). Because the instance is changed in
' place, every holder of the reference sees each change.
Namespace Data
Public Class ExpressionBuilder
    ''' <summary>
    ''' Current SQL text; dialect methods such as SelectField read it directly.
    ''' </summary>
    Friend expression As String
    Private DBManager As DBManager

    Friend Sub New(athom As String, manager As DBManager)
        expression = athom
        DBManager = manager
    End Sub

    Public Function [IsNull](defaultValue As String) As ExpressionBuilder
        expression = DBManager.SQLDialect.FunctionIsNull(expression, defaultValue)

        Return Me
    End Function

    Public Function [ConvertToText]() As ExpressionBuilder
        expression = DBManager.SQLDialect.FunctionConvertToText(expression)

        Return Me
    End Function

    Public Function [ConvertToDate]() As ExpressionBuilder
        expression = DBManager.SQLDialect.FunctionConvertToDate(expression)

        Return Me
    End Function


    Public Function [DateToString]() As ExpressionBuilder
        expression = DBManager.SQLDialect.FunctionConvertToText(expression)

        Return Me
    End Function


    Public Function [AggMax]() As ExpressionBuilder
        expression = DBManager.SQLDialect.AggMax(expression)

        Return Me
    End Function
    Public Function [AggSum]() As ExpressionBuilder
        expression = DBManager.SQLDialect.AggSum(expression)

        Return Me
    End Function
    Public Function [AggCount]() As ExpressionBuilder
        expression = DBManager.SQLDialect.AggCount(expression)

        Return Me
    End Function
    Public Function [AggMin]() As ExpressionBuilder
        expression = DBManager.SQLDialect.AggMin(expression)

        Return Me
    End Function
    Public Function [Add](number As Integer) As ExpressionBuilder
        expression = DBManager.SQLDialect.FunctionAdd(expression, number)

        Return Me
    End Function

    Public Function [Case](ByVal field As ExpressionBuilder, condition As String, valueTrue As String, valueFalse As String) As ExpressionBuilder
        Return Me.Case(field.expression, {condition, valueTrue, valueFalse})
    End Function
    Public Function [Case](ByVal field As String, condition As String, valueTrue As String, valueFalse As String) As ExpressionBuilder
        Return Me.Case(field, {condition, valueTrue, valueFalse})
    End Function
    ''' <summary>
    ''' Unlike the other methods, this discards the current expression and replaces it with the CASE
    ''' built from field and conditions. The two overloads above pass a three-element array of
    ''' condition, true value and false value.
    ''' </summary>
    Public Function [Case](ByVal field As String, ParamArray conditions() As String) As ExpressionBuilder
        expression = DBManager.SQLDialect.FunctionCase(field, conditions)

        Return Me
    End Function

End Class
End Namespace
