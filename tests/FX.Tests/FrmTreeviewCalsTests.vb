' Drives the frmTreeviewCals dialog through its public entry frmTVCals, on an album made by
' PhotoData.CreateAlbum and read by DataManager_FJ. Each test first queues its user actions with
' Dialogs.AnswerNext, which runs them on Application.Idle once the dialog is visible. Only then
' does it call frmTVCals, which returns after those actions close the dialog. Values are captured
' inside the answer into locals and asserted after the call returns. Node finds a tree node by its
' text, and Thumbnails reads the captions the photo panel shows.
Imports System.Reflection
Imports System.Windows.Forms
Imports FX

Public Class FrmTreeviewCalsTests

    ''' <summary>
    ''' Builds a fresh album in a new temporary folder on each call, so tests share no files;
    ''' CreateAlbum also points the FJ connection setting at that album's database before DataRead
    ''' opens it.
    ''' </summary>
    Private Shared Function Album(Optional ByVal photos As Integer = 1) As DataSet_FJ
        Dim ds As DataSet = Nothing
        Call New DataManager_FJ().DataRead(ds, New Dictionary(Of String, Object) From {{"データベースパス", PhotoData.CreateAlbum(photos:=photos)}})
        Return CType(ds, DataSet_FJ)
    End Function

    ''' <summary>
    ''' Depth-first search: a node is tested before its children, and its whole subtree before its
    ''' later siblings, so the first match in that order wins; Nothing comes back when no node has
    ''' the text, and the callers' .Checked or SelectedNode use then throws.
    ''' </summary>
    Private Shared Function Node(ByVal nodes As TreeNodeCollection, ByVal text As String) As TreeNode
        For Each child As TreeNode In nodes
            If child.Text = text Then Return child
            Dim found As TreeNode = Node(child.Nodes, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ''' <summary>The captions of the thumbnails the photo panel shows.</summary>
    Private Shared Function Thumbnails(ByVal form As frmTreeviewCals) As String()
        ' Hidden frames are skipped; each visible frame must hold a label whose name starts with
        ' Plabel1 in any case, or First throws.
        Return form.flpPhoto.Controls.OfType(Of Panel)().Where(Function(frame) frame.Visible).
            Select(Function(frame) frame.Controls.OfType(Of Label)().First(Function(label) label.Name.StartsWith("Plabel1", StringComparison.OrdinalIgnoreCase)).Text).ToArray()
    End Function

    <Fact>
    Public Sub FrmTVCals_OkReturnsThePhotosOfTheCheckedFolder()
        Dim ds As DataSet_FJ = Album()
        ' The answer is queued before frmTVCals is called because it runs from inside that call;
        ' the 土工 check decides which rows are written back into ds, and btnClose ends the dialog
        ' with OK.
        Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form)
                                                   Node(form.TreeView1.Nodes, "土工").Checked = True
                                                   form.btnClose.PerformClick()
                                               End Sub)

        Assert.Equal(DialogResult.OK, New frmTreeviewCals().frmTVCals(ds))

        ' Each row reads as Kubun, a colon, then Meisyo and DataName joined, so one expected list
        ' checks the order and kind of every row written back.
        Dim rows = ds.Table_Photo.Select().Select(Function(r) r("Kubun") & ":" & r("Meisyo") & r("DataName")).ToArray()
        Assert.Equal({"0:選択データ", "1:P1.JPG", "2:写真ファイル日本語名", "3:d1.jpg", "4:参考図ファイル日本語名"}, rows)
        ' A drawing with no drive letter keeps its folder as it is, with no ":" before it.
        Dim drawingPath As String = CStr(ds.Table_Photo.Select("Kubun = 3").Single()("Path"))
        Assert.DoesNotContain(":", drawingPath)
        ' The drawing folder is the Draft folder CreateAlbum made under album.Files.
        Assert.EndsWith("\album.Files\Draft", drawingPath)
    End Sub

    <Fact>
    Public Sub ThumbnailButtonTextAndFirstCheckBoxClicks_LeaveTheTreeChecksWorking()
        Dim ds As DataSet_FJ = Album()
        Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form)
                                                   ' Each control is found by name plus the 000000
                                                   ' suffix anywhere under flpPhoto, and Single
                                                   ' requires exactly one; the clicks come first so the
                                                   ' tree check after them shows whether they left it
                                                   ' working.
                                                   For Each name As String In {"Pbutton1", "PText1", "PCheck1"}
                                                       Dialogs.Raise(form.flpPhoto.Controls.Find(name & "000000", True).Single(), "OnClick", EventArgs.Empty)
                                                   Next
                                                   Node(form.TreeView1.Nodes, "土工").Checked = True
                                                   form.btnClose.PerformClick()
                                               End Sub)

        Assert.Equal(DialogResult.OK, New frmTreeviewCals().frmTVCals(ds))

        ' The album holds one photo, so exactly one Kubun 1 row shows the 土工 check still took
        ' effect after the clicks.
        Assert.Single(ds.Table_Photo.Select("Kubun = 1"))
    End Sub

    <Fact>
    Public Sub FrmTVCals_CancelReturnsCancel()
        ' btnCancel with nothing checked must give Cancel.
        Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form) form.btnCancel.PerformClick())

        Assert.Equal(DialogResult.Cancel, New frmTreeviewCals().frmTVCals(Album()))
    End Sub

    <Fact>
    Public Sub NinePerPage_ShowsNineThumbnailsAndPagesOn()
        Dim pages As New List(Of String())
        Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form)
                                                   ' Sub-folders shown and drawings hidden, then 9 per
                                                   ' page: with 12 photos the first page holds P1 to
                                                   ' P9, and one LargeChange step of VScroll1 moves to
                                                   ' the page holding P10 to P12.
                                                   form.CheckHyojiSubFolder.Checked = True
                                                   form.CheckHyojiSankozu.Checked = False
                                                   form.cbxMaisu.Text = "9枚"
                                                   form.TreeView1.SelectedNode = Node(form.TreeView1.Nodes, "土工")
                                                   pages.Add(Thumbnails(form))
                                                   form.VScroll1.Value += form.VScroll1.LargeChange
                                                   pages.Add(Thumbnails(form))
                                                   form.btnCancel.PerformClick()
                                               End Sub)

        Call New frmTreeviewCals().frmTVCals(Album(photos:=12))

        Assert.Equal(Enumerable.Range(1, 9).Select(Function(n) "P" & n & ".JPG()"), pages(0))
        Assert.Equal({"P10.JPG()", "P11.JPG()", "P12.JPG()"}, pages(1))
    End Sub
    <Fact>
    Public Sub TreeSearch_MovesToTheNextAndPreviousMatch()
        Dim visited As New List(Of String)
        Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form)
                                                   ' The search menu is private, so reflection reads
                                                   ' its field; its first item is the text box the
                                                   ' search words go into.
                                                   Dim strip = CType(GetType(frmTreeviewCals).GetField("ContextMenuStripTRVKensakuM", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), ContextMenuStrip)
                                                   Dim box = CType(strip.Items(0), ToolStripTextBox)
                                                   box.Text = "土工"
                                                   ' Queued before the key press: a message box shown
                                                   ' during the search would block Raise until closed,
                                                   ' so the closer must already be waiting on
                                                   ' Application.Idle.
                                                   Dialogs.CloseNextMessageBox()
                                                   Dialogs.Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                                                   visited.Add(form.TreeView1.SelectedNode.FullPath)
                                                   ' Ctrl+N moves to the next match and Ctrl+B back,
                                                   ' each raised on the form as if typed there.
                                                   Dialogs.Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.N))
                                                   visited.Add(form.TreeView1.SelectedNode.FullPath)
                                                   Dialogs.Raise(form, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.B))
                                                   visited.Add(form.TreeView1.SelectedNode.FullPath)
                                                   form.btnCancel.PerformClick()
                                               End Sub)

        Call New frmTreeviewCals().frmTVCals(Album())

        Assert.EndsWith("土工", visited(0))
        ' The next match is a 土工 node directly under the first one, and stepping back returns to
        ' the first, so the three paths read first, child, first.
        Assert.Equal({visited(0), visited(0) & "\土工", visited(0)}, visited)
    End Sub

    <Fact>
    Public Sub SavedSearchFieldNoLongerDefined_TheDialogStillOpensWithTheOtherFieldsChecked()
        ' The saved setting is kept and put back in Finally so later tests see the same value
        ' whatever happens here.
        Dim saved As String = Global.My.MySettings.Default.FX_Cal_Prm
        ' Three lines: 種別 under 検索対象 marked 対象, a line holding only a tab, and 工種 under 検索対象
        ' marked 対象; the dialog must still open and tick 工種.
        Global.My.MySettings.Default.FX_Cal_Prm = "検索対象\種別" & vbTab & vbTab & "対象" & vbCrLf & vbTab & vbCrLf & "検索対象\工種" & vbTab & vbTab & "対象"
        Try
            Dim checkedField As Boolean
            Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form)
                                                       ' Read inside the answer, since the form is closed
                                                       ' once frmTVCals returns.
                                                       checkedField = CType(CType(form.MenuStrip1.Items("検索対象"), ToolStripMenuItem).DropDownItems("工種"), ToolStripMenuItem).Checked
                                                       form.btnCancel.PerformClick()
                                                   End Sub)

            Assert.Equal(DialogResult.Cancel, New frmTreeviewCals().frmTVCals(Album()))
            Assert.True(checkedField)
        Finally
            Global.My.MySettings.Default.FX_Cal_Prm = saved
        End Try
    End Sub

    <Fact>
    Public Sub UserDefault_SavedSettingsComeBack()
        Dim restored As Boolean
        Dialogs.AnswerNext(Of frmTreeviewCals)(Sub(form)
                                                   form.CheckHyojiSankozu.Checked = True
                                                   ' Each private handler shows a message box, so a
                                                   ' closer is queued just before each call; saving
                                                   ' with the check on, clearing it, then restoring
                                                   ' must bring the check back.
                                                   Dialogs.CloseNextMessageBox()
                                                   Dialogs.Raise(form, "frmTreeview_SyokitiHozon")
                                                   form.CheckHyojiSankozu.Checked = False
                                                   Dialogs.CloseNextMessageBox()
                                                   Dialogs.Raise(form, "frmTreeview_Syokika_yuser")
                                                   restored = form.CheckHyojiSankozu.Checked
                                                   form.btnCancel.PerformClick()
                                               End Sub)

        Call New frmTreeviewCals().frmTVCals(Album())

        Assert.True(restored)
    End Sub
End Class
