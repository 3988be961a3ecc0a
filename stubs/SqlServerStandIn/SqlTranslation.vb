' Stand-in for SQL Server: turns the T-SQL the project sends into SQLite and adds, as SQLite functions, the
' SQL Server behaviour that SQLite lacks. Only the forms the project uses are handled: database-qualified
' names (<db>.dbo.t, [<db>].dbo.t, [<link>].[<db>].[dbo].[t]) and dbo.x, CONVERT(datetime, x, 103),
' ISNULL, getdate(), dbo.DATE_TO_STRING(x, 103), the error of a scalar subquery after = that returns
' more than one row, and SQL Server's default collation (case- and trailing-blank-insensitive) on the
' text columns of CREATE TABLE. That collation is declared as SQLite's NOCASE, which the stand-in's
' connections redefine, so other SQLite clients (the DI API stand-in) still read and write the files.

Friend Module SqlTranslation

    Private Const Collation As String = "NOCASE"

    ' String literals and comments, kept out of the rewriting below.
    Private ReadOnly Masked As New Regex("'(?:[^']|'')*'|--[^\r\n]*|/\*[\s\S]*?\*/")
    Private ReadOnly Mask As New Regex(ChrW(1) & "(\d+)" & ChrW(1))
    Private ReadOnly QualifiedName As New Regex("(?:(?:\[[^\]]*\]|\w+)\.)?(\[[^\]]+\]|\w+)\.(?:\[dbo\]|dbo)\.", RegexOptions.IgnoreCase)
    Private ReadOnly DboName As New Regex("(?<![\w\].])(?:\[dbo\]|dbo)\.", RegexOptions.IgnoreCase)
    Private ReadOnly ConvertDatetime As New Regex("\bCONVERT\s*\(\s*datetime\s*,", RegexOptions.IgnoreCase)
    Private ReadOnly IsNullCall As New Regex("\bISNULL\s*\(", RegexOptions.IgnoreCase)
    Private ReadOnly ScalarSubquery As New Regex("=\s*\(\s*SELECT\s+(DISTINCT\s+)?([^(),*]+?)\s+FROM\b", RegexOptions.IgnoreCase)
    Private ReadOnly CreateTable As New Regex("\bCREATE\s+TABLE\b[^;]*", RegexOptions.IgnoreCase)
    Private ReadOnly TextType As New Regex("(?<![\[\w])(?:n?varchar|n?char|n?text)\b(?:\s*\(\s*\d+\s*\))?(?!\s*COLLATE)", RegexOptions.IgnoreCase)

    Friend Sub RegisterFunctions()
        SqliteFunction.RegisterFunction(GetType(ServerCollation))
        SqliteFunction.RegisterFunction(GetType(SingleValue))
        SqliteFunction.RegisterFunction(GetType(ConvertToDatetime))
        SqliteFunction.RegisterFunction(GetType(DateToString))
        SqliteFunction.RegisterFunction(GetType(GetDate))
    End Sub

    Friend Function Translate(sql As String, connection As StandInConnection) As String
        Dim kept As New List(Of String)
        Dim text As String = Masked.Replace(sql, Function(m)
                                                      kept.Add(m.Value)
                                                      Return ChrW(1) & (kept.Count - 1).ToString & ChrW(1)
                                                  End Function)
        text = QualifiedName.Replace(text, Function(m) connection.SchemaOf(m.Groups(1).Value.Trim("["c, "]"c)) & ".")
        text = DboName.Replace(text, "")
        text = ConvertDatetime.Replace(text, "CONVERT_DATETIME(")
        text = IsNullCall.Replace(text, "IFNULL(")
        ' SQLite takes the first row of a scalar subquery; SINGLE_VALUE raises SQL Server's error instead.
        text = ScalarSubquery.Replace(text, "= (SELECT SINGLE_VALUE($1$2) FROM")
        text = CreateTable.Replace(text, Function(m) TextType.Replace(m.Value, "$0 COLLATE " & Collation))
        Return Mask.Replace(text, Function(m) kept(CInt(m.Groups(1).Value)))
    End Function

    ''' <summary>
    ''' SQL Server's default collation: case-insensitive, accent-sensitive, trailing blanks ignored. It folds
    ''' to lower case and compares ordinally, as SQLite's own NOCASE does, so both order an index alike.
    ''' </summary>
    <SqliteFunction(Name:=Collation, FuncType:=FunctionType.Collation)>
    Private Class ServerCollation
        Inherits SqliteFunction

        Public Overrides Function Compare(param1 As String, param2 As String) As Integer
            Return String.CompareOrdinal(param1.TrimEnd(" "c).ToLowerInvariant, param2.TrimEnd(" "c).ToLowerInvariant)
        End Function
    End Class

    <SqliteFunction(Name:="SINGLE_VALUE", Arguments:=1, FuncType:=FunctionType.Aggregate)>
    Private Class SingleValue
        Inherits SqliteFunction

        Public Overrides Sub [Step](args() As Object, stepNumber As Integer, ByRef contextData As Object)
            contextData = If(stepNumber = 1, args(0), New Exception("Subquery returned more than 1 value. This is not permitted when the subquery follows =, !=, <, <= , >, >= or when the subquery is used as an expression."))
        End Sub

        Public Overrides Function Final(contextData As Object) As Object
            Return contextData
        End Function
    End Class

    ''' <summary>
    ''' CONVERT(datetime, x, 103): x as dd/mm/yyyy [hh:mi:ss]; a value already stored as a date keeps it.
    ''' </summary>
    <SqliteFunction(Name:="CONVERT_DATETIME", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Private Class ConvertToDatetime
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is DBNull.Value Then Return DBNull.Value
            Dim value As String = CStr(args(0)).Trim
            Dim result As DateTime
            If DateTime.TryParseExact(value, {"d/M/yyyy", "d/M/yyyy H:m:s", "d/M/yyyy H:m:s.FFF", "d/M/yyyy H:m"},
                                      Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, result) Then
                Return result
            End If
            Try
                Return SqliteConvert.ToDateTime(value)
            Catch ex As FormatException
                Return New Exception("Conversion failed when converting date and/or time from character string.")
            End Try
        End Function
    End Class

    ''' <summary>
    ''' The eSFA database's dbo.DATE_TO_STRING(date, 103): the date as dd/mm/yyyy.
    ''' </summary>
    <SqliteFunction(Name:="DATE_TO_STRING", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Private Class DateToString
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            If args(0) Is DBNull.Value Then Return DBNull.Value
            If CInt(args(1)) <> 103 Then Return New Exception(CStr(args(1)) & " is not a valid style number when converting from datetime to a character string.")
            Try
                Return SqliteConvert.ToDateTime(CStr(args(0))).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
            Catch ex As FormatException
                Return New Exception("Conversion failed when converting date and/or time from character string.")
            End Try
        End Function
    End Class

    <SqliteFunction(Name:="GETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Private Class GetDate
        Inherits SqliteFunction

        Public Overrides Function Invoke(args() As Object) As Object
            Return DateTime.Now
        End Function
    End Class
End Module
