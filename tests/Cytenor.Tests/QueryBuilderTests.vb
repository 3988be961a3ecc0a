Imports Cytenor.Data
Imports Xunit
Imports R = Cytenor.Data.QueryBuilder.RelOps

Public Class QueryBuilderTests

    ''' <summary>
    ''' Chooses the manager class by engine name. Any name other than "Oracle" gives the MSSQL
    ''' manager, because each engine is fixed by its own subclass.
    ''' </summary>
    Private Shared Function Manager(ByVal engine As String) As DBManager
        If engine = "Oracle" Then Return New OracleManager
        Return New MssqlManager
    End Function

    ''' <summary>
    ''' Both rows feed in the same builder calls, so only the dialect differs. Aliases are quoted as
    ''' 'Name' or "Name", ISNULL becomes NVL, and CONVERT(…,103) becomes TO_DATE. In both dialects
    ''' the apostrophe in N'1 is doubled to N''1.
    ''' </summary>
    <Theory>
    <InlineData("MSSQL", "SELECT DISTINCT c.name AS 'Name', ISNULL(SUM(o.qty), '0') AS 'Total' FROM customer c LEFT JOIN orders o ON o.cust = c.id WHERE c.zone = 'N''1' AND (c.kind LIKE 'A%' OR c.kind IS NULL) AND o.day >  CONVERT(datetime, '15/03/2024 00:00:00',103)  GROUP BY c.name ORDER BY Total DESC, c.name ASC")>
    <InlineData("Oracle", "SELECT DISTINCT c.name AS ""Name"", NVL(SUM(o.qty), '0') AS ""Total"" FROM customer c LEFT JOIN orders o ON o.cust = c.id WHERE c.zone = 'N''1' AND (c.kind LIKE 'A%' OR c.kind IS NULL) AND o.day >  TO_DATE('15/03/2024 00:00:00','DD-MM-YYYY HH24:MI:SS')  GROUP BY c.name ORDER BY Total DESC, c.name ASC")>
    Public Sub Select_builds_the_dialects_statement(ByVal engine As String, ByVal expected As String)
        Dim m As DBManager = Manager(engine)
        Dim q As QueryBuilder = m.Query
        ' The region opened with LogOps.And puts its two conditions in parentheses and joins the
        ' group to the earlier condition with AND. WhereIsNull with LogOps.Or joins with OR inside
        ' the group. StartsWith "A" becomes LIKE 'A%'.
        q.Distinct().Select("c.name", "Name").Select(q.AddExp("o.qty").AggSum().IsNull("0"), "Total") _
         .From("customer", "c").JoinLeft("orders", "o", "o.cust = c.id") _
         .Where("c.zone", R.Equals, "N'1") _
         .BeginWhereRegion(QueryBuilder.LogOps.And).Where("c.kind", R.StartsWith, "A").WhereIsNull("c.kind", QueryBuilder.LogOps.Or).EndWhereRegion() _
         .Where("o.day", R.GreaterThan, New Date(2024, 3, 15)) _
         .GroupBy("c.name").OrderBy("Total", QueryBuilder.SortDirection.Descendig).OrderBy("c.name")

        Assert.Equal(expected, q.GetQueryString())
    End Sub

    <Fact>
    Public Sub Insert_update_delete_and_each_query_starts_empty()
        ' One builder is reused for four statements. Each From starts a fresh statement, so no
        ' insert, update, delete or where clause carries over. The last From on its own gives a
        ' bare SELECT * FROM t.
        Dim q As QueryBuilder = New MssqlManager().Query

        ' A string is quoted with its apostrophe doubled, a boxed Nothing becomes NULL, a boxed
        ' integer stays unquoted, and a Date goes through CONVERT.
        q.From("t").Insert("a", "it's").Insert("b", CObj(Nothing)).Insert("c", CObj(5)).Insert(q.AddExp("d"), New Date(2024, 3, 15))
        Assert.Equal("INSERT INTO t (a, b, c, d) VALUES ('it''s', NULL, 5,  CONVERT(datetime, '15/03/2024 00:00:00',103) )", q.GetQueryString())

        ' A plain string value is quoted. An expression value passed with False is written
        ' unquoted in parentheses, giving c = (c + 1). The Where value "1" is still quoted.
        q.From("t").Update("a", "x").Update(q.AddExp("c"), q.AddExp("c").Add(1), False).Where("id", R.Equals, "1")
        Assert.Equal("UPDATE t SET a = 'x', c = (c + 1) WHERE id = '1'", q.GetQueryString())

        ' This WhereIn overload, without a LogOps, quotes each string value.
        q.From("t").Delete().WhereIn("id", "1", "2")
        Assert.Equal("DELETE FROM t WHERE id IN ('1', '2')", q.GetQueryString())

        q.From("t")
        Assert.Equal("SELECT * FROM t", q.GetQueryString())
    End Sub

    <Theory>
    <InlineData(R.LowerThan, "a < '1'")>
    <InlineData(R.LowerThanEqual, "a <= '1'")>
    <InlineData(R.GreaterThan, "a > '1'")>
    <InlineData(R.GreaterThanEqual, "a >= '1'")>
    <InlineData(R.Equals, "a = '1'")>
    <InlineData(R.NotEquals, "a <> '1'")>
    <InlineData(R.StartsWith, "a LIKE '1%'")>
    <InlineData(R.EndWith, "a LIKE '%1'")>
    <InlineData(R.Like, "a LIKE '%1%'")>
    <InlineData(R.IsNull, "a IS NULL")>
    <InlineData(R.NotIsNull, "a IS NOT NULL")>
    Public Sub Where_writes_each_operator(ByVal op As QueryBuilder.RelOps, ByVal expected As String)
        Dim q As QueryBuilder = New MssqlManager().Query
        ' Each operator is applied to the value "1". The three LIKE forms place % before, after or
        ' on both sides. IsNull and NotIsNull drop the value altogether.
        Assert.Equal("SELECT * FROM t WHERE " & expected, q.From("t").Where("a", op, "1").GetQueryString())
    End Sub

    <Fact>
    Public Sub Unquoted_values_between_case_literals_and_skipped_parameters()
        Dim q As QueryBuilder = New MssqlManager().Query
        ' Case takes the field, then when/then pairs, then the else value. Where with False leaves
        ' t.pattern unquoted. WhereParameter with "" or Nothing adds no condition, so t.d, t.g and
        ' t.h never appear. WhereBetween joins with OR.
        q.Select(q.AddExp("").Case("st", "'A'", "1", "'B'", "2", "0"), "k").SelectLiteral("it's", "l").From("t") _
         .WhereFieldsEqual("t.a", "t.b") _
         .Where("t.c", R.Like, "t.pattern", False) _
         .WhereParameter("t.d", R.Equals, "").WhereParameter("t.g", R.Equals, Nothing).WhereParameter(q.AddExp("t.h"), R.Equals, Nothing) _
         .WhereBetween(q.AddExp("t.e"), q.AddExp("1"), q.AddExp("9"), QueryBuilder.LogOps.Or) _
         .WhereIn("t.f", QueryBuilder.LogOps.And, "1", "2")
        ' Unlike the overload used in the delete test, WhereIn with a LogOps writes its values
        ' unquoted: IN (1, 2).
        Assert.Equal("SELECT CASE st WHEN 'A' THEN 1 WHEN 'B' THEN 2 ELSE 0 END AS 'k', 'it''s' AS 'l' FROM t WHERE t.a = t.b AND t.c LIKE t.pattern OR t.e BETWEEN 1 AND 9 AND t.f IN (1, 2)", q.GetQueryString())
    End Sub

End Class
