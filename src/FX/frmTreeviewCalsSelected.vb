Imports SkClasses.Common.SkStringMath
Imports SkClasses.Win.SkWinControls


Namespace FX
''' <summary>
''' Window for the already-selected photos: a hidden TreeView1 holds a copy of the caller's category
''' tree, flpSelected shows the thumbnails and VScroll1 pages through them, while paging, layout and
''' image lookup are all delegated to skTVCC, which also keeps the shared display state.
''' </summary>
Public Class frmTreeviewCalsSelected
    ''' <summary>
    ''' Second window that receives the hover preview; PictureBox1_MouseMove writes into it only
    ''' while it is not disposed.
    ''' </summary>
    Private frmTVCalsSub As New frmTreeviewCalSub
    ''' <summary>
    ''' Holds most of this window's state: the display window, the selected item array and keys, the
    ''' image dictionary, the resize flag and the last hovered box.
    ''' </summary>
    Private skTVCC As New skTreeviewClaClass
    Private skMath As New SkStringData

    Private skWinCntTV As New skTreeview
    '表示枚数等のcbx選定のためのディクショナリ  2013/11/15
    Private m_dicprmCBX_select As New Dictionary(Of String, String)
    '＊＊　文字操作　＊＊
    Private m_strRootPath As String
    ''' <summary>
    ''' Node chosen by setTreeviewSelectedNode, put back into TreeView1 by flpSelected_Resize
    ''' whenever TreeView1 has no selection.
    ''' </summary>
    Private m_TVselectedNode As System.Windows.Forms.TreeNode

    Public Sub New()

        ' この呼び出しはデザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' ORs &H200 into the window class style; CreateParams is read when the window handle
            ' is created, so the bit applies from creation on.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' Lets skTVCC fill cbxMaisu under the form key and label, then hands the resulting text back
    ''' through ByRef so the caller can pass it to get_SNwind_Selected later.
    ''' </summary>
    Public Sub set_SNwind_Selected_init(ByRef strcbxMaisu As String)
        skTVCC.set_SNwind_init(cbxMaisu, "frmTreeviewCals", "表示枚数選択")
        strcbxMaisu = cbxMaisu.Text
    End Sub
    Public Sub get_SNwind_Selected(ByRef SNW As skTreeviewClaClass.SNwind, ByVal intKaishi As Integer, ByVal strcbxMaisu As String)
        ' The text must be put back before get_SNwind reads cbxMaisu; the resulting window is then
        ' stored and the scrollbar range is sized from the count of selected keys.
        cbxMaisu.Text = strcbxMaisu
        skTVCC.get_SNwind(SNW, cbxMaisu, "frmTreeviewCals", "表示枚数選択", intKaishi)
        skTVCC.m_SNwind_Selected = SNW
        skTVCC.Scrollver_int(VScroll1, skTVCC.m_SNwind_Selected, skTVCC.m_dicYosoKey_Selected.Count)
    End Sub
    Public Sub setm_bolResizeF(ByVal bol As Boolean)
        ' While this is True, flpSelected_Resize returns at once, so callers can change sizes
        ' without a relayout.
        skTVCC.m_bolResizeF = bol
    End Sub
    Public Sub setm_Dicimage(ByVal bol As Boolean)
        ' The Boolean argument is not read; this fills m_dicImage exactly as setNofileImage does.
        Dim skIM As New SkClasses.Common.SkImage.SkImage
        skIM.GetImage_FX(skTVCC.m_dicImage)
    End Sub
    Public Sub setTreeviewSelectedNode(ByVal TV As TreeView)
        ' An empty tree leaves TreeView1 untouched; TV.SelectedNode must be set, because its
        ' FullPath and Name are read below.
        If TV.Nodes.Count = 0 OrElse TV.Nodes(0) Is Nothing Then Exit Sub  '20150802
        ' Clone copies the root with its whole subtree, so TreeView1 gets an independent copy of
        ' the caller's tree.
        Dim wkNode = TV.Nodes(0).Clone

        TreeView1.Nodes.Clear()
        TreeView1.Nodes.Add(wkNode)

        ' Builds a backslash path for the search: if ParentPath returns "Root/A" and the selected
        ' node is named "B", the result is "Root\A\B".
        Dim strTreeParentNode As String = Replace(skWinCntTV.ParentPath(TV.SelectedNode.FullPath), "/", "\") + "\" + TV.SelectedNode.Name

        Dim nodx As TreeNode
        ' When the root itself is selected, the copied root is used directly and no path search is
        ' done.
        If TV.Nodes(0).Name = TV.SelectedNode.Name Then
            nodx = TreeView1.Nodes(0)
        Else
            nodx = skWinCntTV.getNodePosition(TreeView1.Nodes(0), strTreeParentNode)
        End If

        ' A failed search only shows a message; the selection below is still set, to Nothing.
        If nodx Is Nothing Then
            MsgBox("nodx Is Nothing")
        End If

        TreeView1.SelectedNode = nodx
        m_TVselectedNode = nodx
    End Sub
    Public Sub setCBX(ByVal dicPrm As Dictionary(Of String, String))
        ' Cleared first, so calling again does not make Add throw on keys already present.
        m_dicprmCBX_select.Clear()
        Dim strkey As String
        For Each strkey In dicPrm.Keys
            m_dicprmCBX_select.Add(strkey, dicPrm(strkey))
        Next
        ' Indexer assignment adds or overwrites, so these two flags are always "true" whatever the
        ' caller passed.
        m_dicprmCBX_select("選択写真のみ表示") = "true"  '20150803　現在開いているタブ=選択写真を表示
        m_dicprmCBX_select("下位階層すべて") = "true"
    End Sub

    ''' <summary>表示の項目name群を作成</summary>
    ''' <remarks></remarks>
    Public Sub setHyoPrm(ByVal strBunkatu As String, ByVal strBunkatu_selected As String, ByVal strRootPath As String, ByVal intYosoMax As String)
        ' Stores the root path used by scrolling and resizing; CInt throws if intYosoMax is not
        ' numeric text.
        skTVCC.CtlTeigi()
        m_strRootPath = strRootPath
        skTVCC.m_intYosoMax = CInt(intYosoMax)
    End Sub
    Public Sub setstryoso(ByVal strYoso_selected As String(,))
        ' The array is kept by reference and read by every later scroll and resize.
        skTVCC.m_strYoso_selected = strYoso_selected
    End Sub
    Public Sub setNofileImage()
        Dim skIM As New SkClasses.Common.SkImage.SkImage
        skIM.GetImage_FX(skTVCC.m_dicImage)
    End Sub
    Private Sub Form_FormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only a user close is cancelled; every other reason is only logged to the console and the
        ' form closes.
        Select Case e.CloseReason

            Case CloseReason.ApplicationExitCall
                Console.WriteLine("Application.Exitによる")

            Case CloseReason.FormOwnerClosing
                Console.WriteLine("所有側のフォームが閉じられようとしている")

            Case CloseReason.MdiFormClosing
                Console.WriteLine("MDIの親フォームが閉じられようとしている")

            Case CloseReason.TaskManagerClosing
                Console.WriteLine("タスクマネージャによる")

            Case CloseReason.UserClosing
                Console.WriteLine("ユーザーインターフェイスによる")
                MessageBox.Show("フォームの「閉じる」ボタンではこのwindowを閉じることができません。" + vbCrLf + _
                                "写真表示画面上部の「□選択画面を表示」のチェックを外して、このwindowを閉じてください。")   '20160709
                e.Cancel = True

            Case CloseReason.WindowsShutDown
                Console.WriteLine("OSのシャットダウンによる")

            Case CloseReason.None
                Console.WriteLine("未知の理由")

            Case Else
                Console.WriteLine("それ以外")
        End Select
    End Sub

    ''' <summary>
    ''' Loops i from 0 to intSu inclusive, so intSu + 1 control sets get handlers: intKaishi 10 and
    ''' intSu 3 wire indices 10 to 13. Each call adds handlers again, even to controls already
    ''' wired.
    ''' </summary>
    Public Sub AddHandl(ByRef intKaishi As Integer, ByRef intSu As Integer, ByVal allControl() As Control)
        skTVCC.allControl_selected = allControl
        Dim intKaishi1 As Integer = 0
        For i As Integer = intKaishi1 To intSu
            Dim n As Integer = i + intKaishi
            Dim pi As PictureBox = skTVCC.CtlHairetu("PImage1", n)
            AddHandler pi.MouseDown, AddressOf PictureBox1_MouseDown
            AddHandler pi.MouseUp, AddressOf PictureBox1_MouseUp
            AddHandler pi.MouseMove, AddressOf PictureBox1_MouseMove
            Dim btn As Button = skTVCC.CtlHairetu("Pbutton1", n)
            AddHandler btn.Click, AddressOf Pbutton1_click
            Dim txt As TextBox = skTVCC.CtlHairetu("PText1", n)
            AddHandler txt.Click, AddressOf PText1_TextChanged
            Dim chk As CheckBox = skTVCC.CtlHairetu("PCheck1", n)
            AddHandler chk.Click, AddressOf PCheck1_CheckedChanged
            Dim chk2 As CheckBox = skTVCC.CtlHairetu("PCheck2", n)
            AddHandler chk2.Click, AddressOf PCheck2_CheckedChanged
        Next
    End Sub
    Private Sub PText1_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' The index comes from the last six characters of the control name, so a name ending in
        ' "000012" gives 12; a name shorter than six characters throws.
        Dim index As Integer = CInt(sender.name.Substring(Len(sender.name) - 6))
        Dim tabIndex1 As Integer
        Dim tabIndex2 As Integer
        Dim intWinNum As Integer
        skTVCC.getContoRol(index, tabIndex1, tabIndex2, intWinNum)
    End Sub
    Private Sub Pbutton1_click(ByVal sender As Object, ByVal e As EventArgs)
        Dim index As Integer = CInt(sender.name.Substring(Len(sender.name) - 6))
        Dim TabIndex1 As Integer
        Dim tabIndex2 As Integer
        Dim intWinNum As Integer
        skTVCC.getContoRol(index, TabIndex1, tabIndex2, intWinNum)

    End Sub
    Private Sub PCheck1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim index As Integer = CInt(sender.name.Substring(Len(sender.name) - 6))
        Dim tabIndex1 As Integer
        Dim tabIndex2 As Integer
        Dim intWinNum As Integer

        skTVCC.getContoRol(index, tabIndex1, tabIndex2, intWinNum)


    End Sub
    Private Sub PCheck2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim index As Integer = CInt(sender.name.Substring(Len(sender.name) - 6))
        Dim tabIndex1 As Integer
        Dim tabIndex2 As Integer
        Dim intWinNum As Integer

        skTVCC.getContoRol(index, tabIndex1, tabIndex2, intWinNum)

    End Sub
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        ' MouseMove fires on every pointer step, so nothing is redone while the pointer stays over
        ' the same box, found by comparing its hash code.
        If skTVCC.m_strindexOld = sender.GetHashCode.ToString Then Exit Sub  '20150710不要ポインター移動抑止
        skTVCC.m_strindexOld = sender.GetHashCode
        ' The local enlargement gets the image now but stays hidden until MouseDown shows it.
        PImageKakudai.Image = sender.Image
        PImageKakudai.Visible = False

        ' The sub window may already have been closed; writing to its controls is skipped then.
        If Not frmTVCalsSub.IsDisposed Then
            frmTVCalsSub.PimageKakudai.Visible = False
            frmTVCalsSub.PimageKakudai.SizeMode = PictureBoxSizeMode.Zoom
            frmTVCalsSub.PimageKakudai.Image = sender.Image
            frmTVCalsSub.PimageKakudai.Visible = True
            frmTVCalsSub.Picture2.SizeMode = PictureBoxSizeMode.Zoom
            frmTVCalsSub.Picture2.Image = sender.Image
            frmTVCalsSub.Picture2.Visible = False

        End If
    End Sub
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim index As Integer = CInt(sender.name.Substring(Len(sender.name) - 6))
        Dim strtag As String = skTVCC.CtlHairetu("PImage1", index).tag

        ' An empty tag does nothing; a tag ending in "_" names a file instead, so "doc.pdf_"
        ' starts "doc.pdf" through the shell.
        If strtag.Length > 0 Then
            If strtag.Substring(strtag.Length - 1, 1) <> "_" Then
                'ここに、画像表示部を拡大する方法を記述
                Dim inc As String = CType(sender, PictureBox).Name
                ' Hidden while it is moved over flpSelected's bounds and brought to the front,
                ' then shown zoomed with the image set by MouseMove.
                PImageKakudai.Visible = False
                PImageKakudai.Top = flpSelected.Top
                PImageKakudai.Height = flpSelected.Height
                PImageKakudai.Width = flpSelected.Width
                PImageKakudai.Left = flpSelected.Left
                PImageKakudai.BringToFront()
                PImageKakudai.SizeMode = PictureBoxSizeMode.Zoom
                PImageKakudai.Visible = True
            Else
                System.Diagnostics.Process.Start(strtag.Substring(0, strtag.Length - 1))
            End If
        End If
    End Sub
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The enlargement lasts only while the button is held down.
        PImageKakudai.Visible = False
    End Sub

    Private Sub VScroll1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll
    End Sub
    Private Sub VScroll1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScroll1.ValueChanged
        ' Every value change, from dragging or from code, redraws the visible page from the
        ' selected array and the stored window.
        skTVCC.VScrollValueChanged(TreeView1, flpSelected, VScroll1, skTVCC.m_strYoso_selected, skTVCC.m_intHyojiS, skTVCC.m_SNwind_Selected, m_strRootPath)
    End Sub
    Private Sub flpSelected_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles flpSelected.Resize
        ' Rebuilds the grid for the new size unless m_bolResizeF is set; the remembered node is
        ' restored first so that CtlResize works from the node chosen by setTreeviewSelectedNode.
        If skTVCC.m_bolResizeF = True Then Exit Sub
        If TreeView1.SelectedNode Is Nothing Then
            TreeView1.SelectedNode = m_TVselectedNode
        End If
        skTVCC.CtlResize(m_dicprmCBX_select, skTVCC.m_strYoso_selected, skTVCC.m_dicYosoKey_Selected, TreeView1, flpSelected, VScroll1, skTVCC.m_SNwind_Selected, m_strRootPath)  '表示枚数選定2013/10/31
    End Sub

End Class
End Namespace
