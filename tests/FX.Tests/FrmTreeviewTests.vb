' Tests frmTreeview on a small hand-built folder table and frmTreeview_G2 on the SQLite file
' G2Database makes. main loads a table into the tree, and choosing a node fills DataGridView1 from
' that folder's rows. The separator and 対象 options, the grid's search box and the screen settings
' menu change what is shown. Titles reads the grid's Title column back.
Imports System.Windows.Forms
Imports FX

Public Class FrmTreeviewTests

    ''' <summary>Folders A (1 > 2) and B (1 > 3) under A's child: A holds apple, banana; B holds cherry.</summary>
    Private Shared Function Table() As DataTable
        ' Kubun 0 rows are folders named by NodeName, Kubun 1 rows are items titled by Title; a
        ' folder's ID1 is the ParentID of what it holds.
        Dim dt As New DataTable
        dt.Columns.Add("ParentID", GetType(Integer))
        dt.Columns.Add("ID1", GetType(Integer))
        dt.Columns.Add("Line", GetType(Integer))
        dt.Columns.Add("Kubun", GetType(Integer))
        dt.Columns.Add("NodeName", GetType(String))
        dt.Columns.Add("Title", GetType(String))
        dt.Rows.Add(1, 2, 1, 0, "A", Nothing)
        dt.Rows.Add(2, 3, 1, 0, "B", Nothing)
        dt.Rows.Add(2, 10, 2, 1, Nothing, "banana")
        dt.Rows.Add(2, 11, 1, 1, Nothing, "apple")
        dt.Rows.Add(3, 12, 1, 1, Nothing, "cherry")
        Return dt
    End Function

    Private Shared Function Titles(ByVal form As frmTreeview) As String()
        Return CType(form.DataGridView1.DataSource, DataTable).AsEnumerable().Select(Function(r) r("Title").ToString()).ToArray()
    End Function

    <Fact>
    Public Sub Main_ShowsTheTreeAndTheSelectedFoldersRows()
        Using form As New frmTreeview
            form.main(Table())

            Assert.Equal("A", form.TreeView1.Nodes(0).Text)
            Assert.Equal("B", form.TreeView1.Nodes(0).Nodes(0).Text)
            form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
            Assert.Equal({"apple", "banana"}, Titles(form))

            ' With ノード名 and 対象 ticked, the sub-folder's rows join in, each folder's rows after a
            ' ---->name row; なし keeps the sub-folder rows but drops those rows.
            form.cbxSeparater.Text = "ノード名"
            form.chxTaisyo.Checked = True
            Assert.Equal({"---->A", "apple", "banana", "---->B", "cherry"}, Titles(form))

            form.cbxSeparater.Text = "なし"
            Assert.Equal({"apple", "banana", "cherry"}, Titles(form))
        End Using
    End Sub

    <Fact>
    Public Sub Search_KeepsOnlyMatchingRows()
        Using form As New frmTreeview
            form.main(Table())
            form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
            Dim grid As DataGridView = form.DataGridView1
            ' A right-button mouse down on the first Title cell is raised before the grid's
            ' context menu is used, as a user would open it there.
            Dialogs.Raise(grid, "OnCellMouseDown", New DataGridViewCellMouseEventArgs(grid.Columns("Title").Index, 0, 5, 5, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)))

            Dim search = CType(grid.ContextMenuStrip.Items.Cast(Of ToolStripItem)().First(Function(item) item.Text = "検索文字列"), ToolStripMenuItem)
            Dim box = CType(search.DropDownItems(0), ToolStripTextBox)
            box.Text = "nan"
            ' Enter is sent on key up; of apple and banana only banana contains nan.
            Dialogs.Raise(box, "OnKeyUp", New KeyEventArgs(Keys.Enter))

            Assert.Equal({"banana"}, Titles(form))
        End Using
    End Sub

    <Fact>
    Public Sub ScreenSettings_InitialiseRestoresTheSavedStartingState()
        Dim ds As DataSet = Nothing
        ' DataSelectGet fills ds from the G2 file and must succeed before the form is bound to it.
        Assert.True(New DataOperator_G2().DataSelectGet(ds, G2Database.Create()))
        Using form As New frmTreeview_G2 With {.TreeDataSet = ds}
            form.Show()
            Dim settings = CType(form.ContextMenuStrip.Items("画面設定"), ToolStripMenuItem)
            form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
            form.Size = New Drawing.Size(640, 420)
            ' 初期値保存 records the root selection and 640 by 420; after both change, 初期化 must bring
            ' back the same node object and size.
            settings.DropDownItems("初期値保存").PerformClick()

            form.TreeView1.SelectedNode = form.TreeView1.Nodes(0).Nodes(0)
            form.Size = New Drawing.Size(700, 500)
            settings.DropDownItems("初期化").PerformClick()

            Assert.Same(form.TreeView1.Nodes(0), form.TreeView1.SelectedNode)
            Assert.Equal(New Drawing.Size(640, 420), form.Size)
        End Using
    End Sub
End Class
