' Stand-in for SQL Server: the script runner. It (re)creates the database <folder>/<db>.db and runs plain
' T-SQL scripts (CREATE TABLE, CREATE VIEW, INSERT, batches split by GO lines) through the stand-in.
'   mono build/bin/SqlServerStandIn.exe <folder> <db> <script.sql> [...]

Public Class Scripts

    Private Shared ReadOnly BatchSeparator As New Regex("^[ \t]*GO[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)

    ''' <summary>
    ''' A relative folder resolves against the program's folder, as in the connection string.
    ''' </summary>
    Public Shared Sub CreateDatabase(folder As String, db As String, ParamArray scripts() As String)
        Dim connection As New StandInConnection With {.ConnectionString = "Data Source=" & folder & ";Initial Catalog=" & db}
        Dim file As String = connection.DatabaseFile(db)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.Delete(file)
        SqliteConnection.CreateFile(file)
        Using connection
            connection.Open()
            For Each script As String In scripts
                For Each batch As String In BatchSeparator.Split(IO.File.ReadAllText(script))
                    If batch.Trim <> "" Then
                        Using cmd As DbCommand = connection.CreateCommand()
                            cmd.CommandText = batch
                            cmd.ExecuteNonQuery()
                        End Using
                    End If
                Next
            Next
        End Using
    End Sub

    Public Shared Function Main(args() As String) As Integer
        If args.Length < 3 Then
            Console.Error.WriteLine("usage: SqlServerStandIn.exe <folder> <db> <script.sql> [...]")
            Return 1
        End If
        CreateDatabase(Path.GetFullPath(args(0)), args(1), args.Skip(2).Select(AddressOf Path.GetFullPath).ToArray)
        Return 0
    End Function
End Class
