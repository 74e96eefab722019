' Checks KaisoTableHenkan.SortTable, which turns a parent-linked table into a depth-first list
' below a given root, on a five-row table whose row 9 hangs from a missing parent 7.
Imports FX

Public Class KaisoTableHenkanTests

    Private Shared Function Tree() As DataTable
        Dim tbl As New DataTable
        tbl.Columns.Add("ID", GetType(Integer))
        tbl.Columns.Add("ParentID", GetType(Integer))
        tbl.Columns.Add("Order", GetType(Integer))
        tbl.Columns.Add("Kubun", GetType(Short))
        ' Rows are added out of order, so the results show SortTable orders them itself.
        tbl.Rows.Add(2, 0, 2)
        tbl.Rows.Add(3, 1, 1)
        tbl.Rows.Add(1, 0, 1)
        tbl.Rows.Add(4, 1, 0)
        tbl.Rows.Add(9, 7, 1)
        Return tbl
    End Function

    <Fact>
    Public Sub SortTable_PutsParentsBeforeChildrenAndSiblingsByOrder()
        Dim sorted As DataTable = New KaisoTableHenkan().SortTable(Tree(), "ParentID", "ID", "Order", 0, CShort(3))

        ' Root 0: 1 (Order 1) precedes 2 (Order 2), and 1's children 4 (Order 0) and 3 (Order 1)
        ' follow 1 before 2 comes; 9 is left out because its parent 7 is never reached.
        Assert.Equal(New Integer() {1, 4, 3, 2}, sorted.AsEnumerable().Select(Function(r) CInt(r("ID"))).ToArray())
        Assert.All(sorted.AsEnumerable(), Sub(r) Assert.Equal(3S, CShort(r("Kubun"))))
    End Sub

    <Fact>
    Public Sub SortTable_WithoutKubunKeepsKubunEmpty()
        ' With root 1 only its children 4 and 3 come back, not row 1 itself, and with no Kubun
        ' argument the column stays null.
        Dim sorted As DataTable = New KaisoTableHenkan().SortTable(Tree(), "ParentID", "ID", "Order", 1)

        Assert.Equal(New Integer() {4, 3}, sorted.AsEnumerable().Select(Function(r) CInt(r("ID"))).ToArray())
        Assert.True(sorted.Rows(0).IsNull("Kubun"))
    End Sub

    <Fact>
    Public Sub SortTable_DecodesM032NameAndStandard()
        Dim tbl As DataTable = Tree()
        tbl.Columns.Add("T040_M032", GetType(String))
        tbl.Columns.Add("T040_A011", GetType(String))
        tbl.Columns.Add("T040_A012", GetType(String))
        ' Row index 2 is ID 1, the first row out; M032 holds name=value pairs split by semicolons,
        ' where [カンマ], [イコール] and [セミコロン] become the comma, equals sign and semicolon the expected
        ' values contain.
        tbl.Rows(2)("T040_M032") = "A011=M10[カンマ]L50;A012=a[イコール]b[セミコロン]c"

        Dim sorted As DataTable = New KaisoTableHenkan().SortTable(tbl, "ParentID", "ID", "Order", 0)

        Assert.Equal("M10,L50", sorted.Rows(0)("T040_A011"))
        Assert.Equal("a=b;c", sorted.Rows(0)("T040_A012"))
    End Sub

    <Fact>
    Public Sub SortTable_MissingParentColumnThrows()
        ' The parent column Oya does not exist, and the thrown message must name it.
        Dim ex As Exception = Assert.Throws(Of Exception)(Function() New KaisoTableHenkan().SortTable(Tree(), "Oya", "ID", "Order", 0))
        Assert.Contains("Oya", ex.Message)
    End Sub
End Class
