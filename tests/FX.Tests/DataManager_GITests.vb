' Tests of DataManager_GI and DataOperator_GI over a database from GIDatabase.Create. The manager
' tests check the DataSet tables read for a project (工事No) and estimate (積算No); the operator tests
' answer the two selection dialogs through Dialogs.AnswerNext, picking a design book and an
' estimate or cancelling, then check what DataGet returns and writes back.
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports FX

Public Class DataManager_GITests

    Private Shared Function Manager() As DataManager_GI
        GIDatabase.Use(GIDatabase.Create())
        Return New DataManager_GI()
    End Function

    <Fact>
    Public Sub DataRead_FillsTheEstimateLinesInTreeOrderWithTheCompanyData()
        ' The company set here is expected back as T330_M001; the Finally resets it even if
        ' DataRead throws, so later tests in this serial run start without it.
        GIDatabase.UseSystem("FX建設")
        Dim ds As DataSet = Nothing
        Try
            Assert.True(Manager().DataRead(ds, New Dictionary(Of String, Object) From {{"工事No", 1}, {"積算No", 0}}))
        Finally
            GIDatabase.UseSystem(Nothing)
        End Try

        Dim kihon As DataRow = ds.Tables("Table_KaisouKihon").Rows.Cast(Of DataRow).Single()
        Assert.Equal("道路工事", kihon("T030_A021"))
        Assert.Equal("FX建設", kihon("T330_M001"))
        ' GI_Version is compared as text, not as a number.
        Assert.Equal("5", kihon("GI_Version"))
        Dim lines = ds.Tables("Table_KaisouMeisai").AsEnumerable()
        ' Lines come in tree order: 掘削, nested under 土工 in the operator test's XML, sits between
        ' 土工 and 舗装.
        Assert.Equal({"土工", "掘削", "舗装"}, lines.Select(Function(r) CStr(r("T040_A011"))).ToArray())
        ' The third line has no code and is expected as "" rather than DBNull.
        Assert.Equal({"AC0010101", "AC0020202_採用", ""}, lines.Select(Function(r) CStr(r("TukekaeCode"))).ToArray())
        Assert.Equal(200D, lines.Last()("T040_C011xO010"))
    End Sub

    <Fact>
    Public Sub DataSelectRead_AddsTheBranchColumnsOfEachDesignBook()
        Dim ds As DataSet = Nothing

        Assert.True(Manager().DataSelectRead(ds))

        ' The design-book row (T030_L000 = 1) carries branch columns whose numeric suffix counts
        ' the branches.
        Dim book As DataRow = ds.Tables("Table_KaisouKihon").Select("T030_L000 = 1").Single()
        Assert.Equal("作成日=2026/04/01;", book("T031_M900_0"))
        Assert.Equal(1, book("T031_L001_1"))
        ' A branch number with no data stays DBNull.
        Assert.True(book.IsNull("T031_L001_2"))
        Assert.Equal("フォルダA", book("T090_M010"))
    End Sub

    <Fact>
    Public Sub DataReadCheck_NeedsTheEstimateAndItsCreationDate()
        Dim manager As DataManager_GI = DataManager_GITests.Manager()

        ' The creation date matches by day: a later time on the stored day passes, a different day
        ' fails, and an unknown estimate (3) fails with no date given.
        Assert.True(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"工事No", 1}, {"積算No", 0}, {"作成日", #4/1/2026 3:00:00 PM#}}))
        Assert.False(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"工事No", 1}, {"積算No", 0}, {"作成日", #4/2/2026#}}))
        Assert.False(manager.DataReadCheck(New Dictionary(Of String, Object) From {{"工事No", 1}, {"積算No", 3}}))
    End Sub
End Class

''' <summary>
''' Runs the full DataGet with both dialogs answered by queued handlers instead of a user.
''' </summary>
Public Class DataOperator_GITests

    <Fact>
    Public Sub DataGet_ReturnsTheChosenEstimateThroughBothDialogs()
        Dim xml As XDocument = Nothing
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", GIDatabase.Create()}, {"XMLタイプ", "LORSANIA"}}
        ' This handler answers the next frmTreeview_GI; it queues the frmTreeview_GI_Sub handler
        ' before clicking 開く, so that handler is already waiting when the estimate dialog appears.
        Dialogs.AnswerNext(Of frmTreeview_GI)(
            Sub(form)
                form.TreeView1.SelectedNode = form.TreeView1.Nodes(0)
                ' The grid lists folders and books; the first row with Kubun 1 is the design book
                ' to open.
                Dim book As DataGridViewRow = form.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("Kubun").Value) = 1)
                form.DataGridView1.CurrentCell = book.Cells("T030_A021")
                Dialogs.AnswerNext(Of frmTreeview_GI_Sub)(
                    Sub(estimate)
                        estimate._Option_1.Checked = True
                        ' Option 1 is checked first and option 0 last, leaving option 0 selected,
                        ' which comes back as 積算No 0 below.
                        estimate._Option_0.Checked = True
                        estimate._Command_0.PerformClick()
                    End Sub)
                form.btnOpen.PerformClick()
            End Sub)

        Assert.True(New DataOperator_GI().DataGet(xml, dic))

        ' DataGet writes the chosen project, estimate, name and creation date back into the
        ' caller's dictionary.
        Assert.Equal(1, dic("工事No"))
        Assert.Equal(0, dic("積算No"))
        Assert.Equal("道路工事 第1工区", dic("工事名"))
        Assert.Equal(#4/1/2026#, dic("作成日"))
        Dim ns As XNamespace = "urn:FX:GI"
        Assert.Equal("1", xml.Root.Element(ns + "工事").Attribute("工事No").Value)
        Dim top As XElement = xml.Root.Element(ns + "積算明細").Element(ns + "明細")
        Assert.Equal("土工", top.Attribute("名称").Value)
        ' The XML nests the lines as the tree does: 掘削 is an element inside 土工.
        Assert.Equal("掘削", top.Element(ns + "明細").Attribute("名称").Value)
    End Sub

    <Fact>
    Public Sub DataGet_CancelOnTheDesignBookDialogReturnsFalse()
        Dim dic As New Dictionary(Of String, Object) From {{"データベースパス", GIDatabase.Create()}, {"XMLタイプ", "LORSANIA"}}
        ' Only the first dialog gets a handler, since cancelling there is expected to end DataGet.
        Dialogs.AnswerNext(Of frmTreeview_GI)(Sub(form) form.btnCancel.PerformClick())

        Assert.False(New DataOperator_GI().DataGet(Nothing, dic))
    End Sub
End Class
