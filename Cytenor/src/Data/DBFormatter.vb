Namespace Data
''' <summary>
''' Writes import_file's key values as SQL of the manager's dialect. A text that reads as a number or
''' a date in the current culture becomes a literal; any other text (a column name) is returned as it
''' is, so both sides of a comparison can pass through the same call. Example on SQL Server:
''' FormatDate("15/03/2024") gives " CONVERT(datetime, '15/03/2024 00:00:00',103) ".
''' </summary>
Public Class DBFormatter
    Private DBManager As DBManager

    Public Sub New(ByVal manager As DBManager)
        Me.DBManager = manager
    End Sub

    Public Function FormatNumeric(ByVal value As String) As String
        Dim dec_value As Decimal
        If Decimal.TryParse(value, System.Globalization.NumberStyles.Float Or System.Globalization.NumberStyles.AllowThousands, _
                            System.Globalization.CultureInfo.CurrentCulture, dec_value) Then
            Return dec_value.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End If
        Return value
    End Function

    Public Function FormatDate(ByVal value As String) As String
        Dim dt_value As DateTime
        If DateTime.TryParse(value, System.Globalization.CultureInfo.CurrentCulture, _
                             System.Globalization.DateTimeStyles.None, dt_value) Then
            Return DBManager.SQLDialect.FunctionConvertToDate("'" & dt_value.ToString(DBManager.DateSystemFormat, System.Globalization.CultureInfo.InvariantCulture) & "'")
        End If
        Return value
    End Function
End Class
End Namespace
