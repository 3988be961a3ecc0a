Imports Cytenor.Data

''' <summary>
''' A caller's DBManager: the shop database named in App.config, on the SQL Server stand-in.
''' </summary>
Public Class ShopManager
    Inherits DBManager

    Protected Overrides ReadOnly Property ConnectionString As String
        Get
            Return System.Configuration.ConfigurationManager.ConnectionStrings("shop").ConnectionString
        End Get
    End Property

    Public Overrides ReadOnly Property SequenceTableName As String
        Get
            Return "DB_SEQUENCE"
        End Get
    End Property

    Protected Overrides ReadOnly Property DatabaseEngine As DatabaseEngine
        Get
            Return DatabaseEngine.MSSQL
        End Get
    End Property
End Class

Module Program
    Sub Main()
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        ' (Re)create data/shop.db with two products.
        SqlServerStandIn.Scripts.CreateDatabase("data", "shop", System.IO.Path.Combine(dir, "shop.sql"))

        Dim db As New ShopManager
        ' Row by row: update A1, delete B2 (last column 1), insert C3.
        Console.WriteLine(db.import_file(System.IO.Path.Combine(dir, "prices.xml"), "T_PRODUCT"))

        db.Query.Select("CODE").Select("NAME").Select("PRICE").From("T_PRODUCT") _
            .Where("PRICE", QueryBuilder.RelOps.GreaterThan, "1", False) _
            .OrderBy("PRICE", QueryBuilder.SortDirection.Descendig)
        For Each row As DataRow In db.GetDatatable().Rows
            Console.WriteLine("{0} {1} {2}", row("CODE"), row("NAME"), row("PRICE"))
        Next
        Console.WriteLine(db.LastExecutedQry)
    End Sub
End Module
