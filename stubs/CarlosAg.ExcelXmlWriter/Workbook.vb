' Stand-in for the CarlosAg.ExcelXmlWriter library, which no package registry serves: a small reader
' of SpreadsheetML 2003 (XML Spreadsheet) workbooks with only the members Cytenor's import_file uses.
' It writes nothing; Data.Text can be changed in memory and is Nothing for a cell without data.

''' <summary>
''' A workbook read from a SpreadsheetML 2003 file: its worksheets, each a table of rows of cells.
''' </summary>
Public Class Workbook
    Private Const SpreadsheetNs As String = "urn:schemas-microsoft-com:office:spreadsheet"

    Public ReadOnly Property Worksheets As New List(Of Worksheet)

    Public Sub Load(ByVal filename As String)
        Dim doc As New System.Xml.XmlDocument
        doc.Load(filename)
        Dim ns As New System.Xml.XmlNamespaceManager(doc.NameTable)
        ns.AddNamespace("ss", SpreadsheetNs)

        Worksheets.Clear()
        For Each sheetNode As System.Xml.XmlElement In doc.SelectNodes("/ss:Workbook/ss:Worksheet", ns)
            Dim sheet As New Worksheet
            For Each rowNode As System.Xml.XmlElement In sheetNode.SelectNodes("ss:Table/ss:Row", ns)
                Dim row As New WorksheetRow
                For Each cellNode As System.Xml.XmlElement In rowNode.SelectNodes("ss:Cell", ns)
                    ' ss:Index (1-based) places a cell after skipped empty ones.
                    Dim index As String = cellNode.GetAttribute("Index", SpreadsheetNs)
                    While index <> "" AndAlso row.Cells.Count < CInt(index) - 1
                        row.Cells.Add(New WorksheetCell)
                    End While
                    Dim cell As New WorksheetCell
                    Dim dataNode As System.Xml.XmlNode = cellNode.SelectSingleNode("ss:Data", ns)
                    If dataNode IsNot Nothing Then
                        cell.Data.Text = dataNode.InnerText
                    End If
                    row.Cells.Add(cell)
                Next
                sheet.Table.Rows.Add(row)
            Next
            Worksheets.Add(sheet)
        Next
    End Sub
End Class

Public Class Worksheet
    Public ReadOnly Property Table As New WorksheetTable
End Class

Public Class WorksheetTable
    Public ReadOnly Property Rows As New List(Of WorksheetRow)
End Class

Public Class WorksheetRow
    Public ReadOnly Property Cells As New List(Of WorksheetCell)
End Class

Public Class WorksheetCell
    Public ReadOnly Property Data As New WorksheetCellData
End Class

Public Class WorksheetCellData
    Public Property Text As String
End Class
