Namespace Data.Dialects
''' <summary>
''' What the SQL Server and Oracle dialects write alike: update pairs, where conditions, CASE and the
''' whole statement from QueryBuilder's lists. Example: From("t").Select("a").Where("b",
''' RelOps.Equals, "x").OrderBy("a", SortDirection.Descendig) gives SELECT a FROM t WHERE b = 'x' ORDER BY a DESC.
''' </summary>
Public MustInherit Class BaseDialect

    Protected Function _UpdateField(ByVal [field] As ExpressionBuilder, ByVal value As Object) As String
        Return [field].expression & " = " & Convert.ToString(value)
    End Function

    ''' <summary>
    ''' With quotes, the value is escaped and quoted, and StartsWith, EndWith and Like put their %
    ''' inside the quotes (a LIKE 'x%'); without quotes the value is written as given. In takes the
    ''' ready list (a IN ('x', 'y')); IsNull and NotIsNull ignore the value.
    ''' </summary>
    Protected Function _WhereExpression(ByVal field As ExpressionBuilder, ByVal relationalOperator As RelOps, ByVal value As ExpressionBuilder, ByVal addQoutesToValue As Boolean) As String
        Dim val As String = value.expression
        If addQoutesToValue Then
            Select Case relationalOperator
                Case RelOps.StartsWith
                    val = val & "%"
                Case RelOps.EndWith
                    val = "%" & val
                Case RelOps.Like
                    val = "%" & val & "%"
            End Select
            val = "'" & Replace(val, "'", "''") & "'"
        End If

        Select Case relationalOperator
            Case RelOps.LowerThan
                Return field.expression & " < " & val
            Case RelOps.LowerThanEqual
                Return field.expression & " <= " & val
            Case RelOps.GreaterThan
                Return field.expression & " > " & val
            Case RelOps.GreaterThanEqual
                Return field.expression & " >= " & val
            Case RelOps.Equals
                Return field.expression & " = " & val
            Case RelOps.NotEquals
                Return field.expression & " <> " & val
            Case RelOps.StartsWith, RelOps.EndWith, RelOps.Like
                Return field.expression & " LIKE " & val
            Case RelOps.In
                Return field.expression & " IN (" & val & ")"
            Case RelOps.Between
                Return field.expression & " BETWEEN " & val
            Case RelOps.IsNull
                Return field.expression & " IS NULL"
            Case RelOps.NotIsNull
                Return field.expression & " IS NOT NULL"
        End Select
        Throw New ArgumentException("Unknown relational operator: " & relationalOperator.ToString)
    End Function

    Protected Function _WhereExpressionBetween(ByVal field As ExpressionBuilder, ByVal value1 As ExpressionBuilder, ByVal value2 As ExpressionBuilder) As String
        Return field.expression & " BETWEEN " & value1.expression & " AND " & value2.expression
    End Function

    ''' <summary>
    ''' conditions are WHEN/THEN pairs; an odd last one is the ELSE. Example: ("st", "'A'", "1", "0")
    ''' gives CASE st WHEN 'A' THEN 1 ELSE 0 END.
    ''' </summary>
    Protected Function _FunctionCase(ByVal field As String, ByVal conditions() As String) As String
        Dim cmd As String = "CASE " & field
        Dim i As Integer = 0
        While i + 1 < conditions.Length
            cmd &= " WHEN " & conditions(i) & " THEN " & conditions(i + 1)
            i += 2
        End While
        If i < conditions.Length Then
            cmd &= " ELSE " & conditions(i)
        End If
        Return cmd & " END"
    End Function

    ''' <summary>
    ''' Example: ("d", 1) gives (d + 1).
    ''' </summary>
    Public Overridable Function FunctionAdd(ByVal expression As String, ByVal number As Integer) As String
        Return "(" & expression & " + " & number.ToString(System.Globalization.CultureInfo.InvariantCulture) & ")"
    End Function

    ''' <summary>
    ''' INSERT when there are insert pairs, else UPDATE when there are update pairs, else DELETE when
    ''' Delete() was called, else SELECT (* when no field was selected). The table is the From list.
    ''' Where nodes join with the AND or OR they carry (AND when None); a region opens with its own
    ''' operator and its first node takes none.
    ''' </summary>
    Protected Function _BuildStatement(ByVal qb As QueryBuilder) As String
        Dim cmd As New System.Text.StringBuilder
        Dim fromText As String = String.Join(", ", qb.FromList)

        If qb.InsertList.Count > 0 Then
            Dim fields As New List(Of String)
            Dim values As New List(Of String)
            For Each fv As QueryBuilder.TupleFV In qb.InsertList
                fields.Add(fv.field.expression)
                values.Add(fv.value)
            Next
            Return "INSERT INTO " & fromText & " (" & String.Join(", ", fields) & ") VALUES (" & String.Join(", ", values) & ")"
        End If

        If qb.UpdateList.Count > 0 Then
            cmd.Append("UPDATE ").Append(fromText).Append(" SET ").Append(String.Join(", ", qb.UpdateList))
        ElseIf qb.DeleteActive Then
            cmd.Append("DELETE FROM ").Append(fromText)
        Else
            cmd.Append("SELECT ")
            If qb.SelectDistinct Then
                cmd.Append("DISTINCT ")
            End If
            If qb.SelectList.Count > 0 Then
                cmd.Append(String.Join(", ", qb.SelectList))
            Else
                cmd.Append("*")
            End If
            If fromText <> String.Empty Then
                cmd.Append(" FROM ").Append(fromText)
            End If
            For Each joinText As String In qb.JoinList
                cmd.Append(" ").Append(joinText)
            Next
        End If

        Dim whereText As New System.Text.StringBuilder
        Dim needsOp As Boolean = False
        For Each node As QueryBuilder.WhereNode In qb.WhereList
            If node.Type = QueryBuilder.WhereNodeTypes.Close Then
                whereText.Append(")")
                needsOp = True
            Else
                If needsOp Then
                    whereText.Append(If(node.LogOp = QueryBuilder.LogOps.Or, " OR ", " AND "))
                End If
                If node.Type = QueryBuilder.WhereNodeTypes.Open Then
                    whereText.Append("(")
                    needsOp = False
                Else
                    whereText.Append(node.Text)
                    needsOp = True
                End If
            End If
        Next
        If whereText.Length > 0 Then
            cmd.Append(" WHERE ").Append(whereText.ToString)
        End If

        If qb.UpdateList.Count = 0 AndAlso Not qb.DeleteActive Then
            If qb.GroupByList.Count > 0 Then
                cmd.Append(" GROUP BY ").Append(String.Join(", ", qb.GroupByList))
            End If
            If qb.OrderByList.Count > 0 Then
                Dim orders As New List(Of String)
                For Each ob As QueryBuilder.TupleOrderBy In qb.OrderByList
                    orders.Add(ob.field & If(ob.direction = QueryBuilder.SortDirection.Descendig, " DESC", " ASC"))
                Next
                cmd.Append(" ORDER BY ").Append(String.Join(", ", orders))
            End If
        End If

        Return cmd.ToString
    End Function

End Class
End Namespace
