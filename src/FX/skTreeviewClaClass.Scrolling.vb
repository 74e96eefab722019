Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports SkClasses
Imports System.Windows.Forms
Imports SkClasses.Common.SkStringMath
Imports SkClasses.Win.SkWinControls


Namespace FX
Partial Public Class skTreeviewClaClass

#Region "スクロールバー移動に伴う案件表示更新"

    ''' <summary>
    ''' スクロールバー移動に伴う案件表示更新
    ''' </summary>
    ''' <param name="TV">             ノード選択状態を探るツリービュー</param>
    ''' <param name="flp">              該当コントロールを含む親フレーム</param>
    ''' <param name="Vscroll">         チェック先スクロールバー</param>
    ''' <param name="strYoso">      要素データ配列</param>
    ''' <param name="intHyojiS">表示の先頭要素位置</param>
    ''' <param name="snw">・スクロールバー</param>
    ''' <param name="strRootPath"></param>
    ''' <remarks>vscroll.valueChangedの時の処理</remarks>
    Public Sub VScrollValueChanged(ByRef TV As TreeView, _
                                   ByRef flp As FlowLayoutPanel, _
                                   ByRef Vscroll As ScrollBar, _
                                       ByRef strYoso(,) As String, _
                                    ByRef intHyojiS As Integer, _
                                        snw As SNwind, _
                                      strRootPath As String)
        Dim M As Integer
        ' Set to 1 while the cells are being rebuilt and back to 0 at the end, so the field shows
        ' whether a scroll refresh is in progress.
        m_intEventF = 1

        M = snw.intTate - 1
        Dim Y As Integer = M - 1

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim nodM As TreeNode
        Dim intSa As Integer

        ' Vscroll.Value is the 1-based top row and intHyojiS holds the top row from the last
        ' refresh, so an unchanged value means nothing to redraw.
        If intHyojiS = Vscroll.Value Then
            m_intEventF = 0
            Exit Sub
        End If

        ' A shift smaller than intTate - 1 rows reuses the cells already drawn by moving them;
        ' larger jumps, including exactly intTate - 1, redraw every cell in the Else branch.
        If Math.Abs(intHyojiS - Vscroll.Value) < snw.intTate - 1 Then
            intSa = intHyojiS - Vscroll.Value
            ' intSa < 0 means the bar moved down, so each row takes its content from the row d =
            ' |intSa| below it.
            If intSa < 0 Then
                ' Rows are copied top-down, so every source row is read before it is overwritten.
                ' Example: intTate = 5, intYoko = 3, old top 2, new top 4 gives d = 2, and rows
                ' 0..2 take rows 2..4.
                For i = 0 To snw.intTate - Math.Abs(intHyojiS - Vscroll.Value) - 1 '1行分余分に
                    For j = 0 To snw.intYoko - 1
                        KomokuCopy(flp, (i * snw.intYoko) + j + snw.intKaishi, (i + Math.Abs(intHyojiS - Vscroll.Value)) * snw.intYoko + j + snw.intKaishi)
                    Next
                Next
                ' When the copy loop ends, i equals intTate - d, so k starts at the first cell
                ' with no copied content. In the example i = 3, and cells 9..14 are cleared and
                ' redrawn from strYoso.
                For k = i * snw.intYoko To (snw.intTate * snw.intYoko) - 1
                    CtlClr1(flp, k + snw.intKaishi)
                    YosoDisp(TV, flp, k, strYoso, Vscroll, snw, strRootPath)
                Next

            ElseIf intSa > 0 Then
                ' Moving up copies bottom-up, row i taking row i - d, so rows higher up are not
                ' overwritten before they are read.
                For i = snw.intTate - 1 To Math.Abs(intHyojiS - Vscroll.Value) Step -1
                    For j = 0 To snw.intYoko - 1
                        KomokuCopy(flp, (i * snw.intYoko) + j + snw.intKaishi, (i - Math.Abs(intHyojiS - Vscroll.Value)) * snw.intYoko + j + snw.intKaishi)
                    Next
                Next
                ' Clears and redraws cell indexes 0 to d * intYoko - 1. With d = 1 and intYoko = 3
                ' that is the top row, cells 0..2.
                For k = 0 To Math.Abs(intHyojiS - Vscroll.Value) * snw.intYoko - 1
                    CtlClr1(flp, k + snw.intKaishi)
                    YosoDisp(TV, flp, k, strYoso, Vscroll, snw, strRootPath)
                Next

            End If
            ' Column 0 of strYoso holds the node key. (Value - 1) * intYoko is the element shown
            ' in the first cell, whose node decides the heading label.
            nodM = skWinConTV.getNodePosition(TV.Nodes(0), strYoso((Vscroll.Value - 1) * snw.intYoko, 0))
            ' The heading at the first cell shows the parent path of the top entry, and is hidden
            ' when that entry is the root.
            If nodM.FullPath <> TV.Nodes(0).FullPath Then
                CtlHairetu("labelP", 0 + snw.intKaishi).text = nodM.Parent.FullPath
                CtlHairetu("labelP", 0 + snw.intKaishi).Visible = True
            Else
                CtlHairetu("labelP", 0 + snw.intKaishi).text = ""
                CtlHairetu("labelP", 0 + snw.intKaishi).Visible = False

            End If
        Else

            ' Full redraw after a large jump. Each cell is redrawn from strYoso without the
            ' CtlClr1 pass used in the shift branches.
            For k = 0 To (snw.intTate * snw.intYoko) - 1
                YosoDisp(TV, flp, k, strYoso, Vscroll, snw, strRootPath)
            Next
        End If

        SetflpIndex(flp, snw.intKaishi)

        ' intHyojiS is ByRef, so the caller's copy now holds the new top row, which the next call
        ' compares against.
        intHyojiS = Vscroll.Value
        m_intEventF = 0

    End Sub

#End Region

#Region "引数を元にコントロールをｺﾋﾟｰ"
    ''' <summary>一平面目から二平面目へ</summary>
    ''' <param name="flp">      該当コントロールを含む親FlowLayoutPanel</param>
    ''' <param name="intTo"> コピー先インデックス</param>
    ''' <param name="intFrom">コピー元インデックス</param>
    ''' <remarks></remarks>
    Public Sub KomokuCopy(flp As FlowLayoutPanel, ByVal intTo As Integer, ByVal intFrom As Integer)
        ' Copies one cell's whole visible state (image, sizing, caption, label colour, both check
        ' boxes, frame visibility and heading), so that shifting rows needs no reload from the
        ' tree.
        Dim blnBuf As Boolean

        CtlHairetu("PImage1", intTo).image = CtlHairetu("PImage1", intFrom).image
        CtlHairetu("PImage1", intTo).tag = CtlHairetu("PImage1", intFrom).tag
        CtlHairetu("PImage1", intTo).SizeMode = CtlHairetu("PImage1", intFrom).SizeMode
        CtlHairetu("PImage1", intTo).height = CtlHairetu("PImage1", intFrom).height
        CtlHairetu("PImage1", intTo).width = CtlHairetu("PImage1", intFrom).width
        CtlHairetu("PText1", intTo).text = CtlHairetu("PText1", intFrom).text
        CtlHairetu("PLabel1", intTo).text = CtlHairetu("PLabel1", intFrom).text
        CtlHairetu("PCheck1", intTo).checked = CtlHairetu("PCheck1", intFrom).checked
        CtlHairetu("PCheck2", intTo).checked = CtlHairetu("PCheck2", intFrom).checked
        CtlHairetu("PFrame1", intTo).visible = CtlHairetu("PFrame1", intFrom).visible
        CtlHairetu("PLabel1", intTo).BackColor = CtlHairetu("PLabel1", intFrom).BackColor

        CtlHairetu("labelP", intTo).text = CtlHairetu("labelP", intFrom).text
        ' The heading label is always stretched to the panel width, whatever width the source cell
        ' had.
        CtlHairetu("labelP", intTo).width = flp.Width
        CtlHairetu("labelP", intTo).Visible = CtlHairetu("labelP", intFrom).Visible

        ' The flow break moves with the content, so a row that started a new line keeps doing so
        ' in its new slot.
        blnBuf = flp.GetFlowBreak(CtlHairetu("PFrame1", intFrom))
        flp.SetFlowBreak(CtlHairetu("PFrame1", intTo), blnBuf)
    End Sub
    ''' <summary>
    ''' Shows or hides a cell's frame, image, label and PCheck2 together. PText1 and PCheck1 are
    ''' always hidden here, and the image is always set to Zoom sizing.
    ''' </summary>
    Private Sub KomokuVisible(intIndex As Integer, blnVisible As Boolean)
        CtlHairetu("PFrame1", intIndex).visible = blnVisible
        CtlHairetu("PImage1", intIndex).Visible = blnVisible
        CtlHairetu("PImage1", intIndex).SizeMode = PictureBoxSizeMode.Zoom
        CtlHairetu("PText1", intIndex).Visible = False
        CtlHairetu("PLabel1", intIndex).Visible = blnVisible
        CtlHairetu("PCheck1", intIndex).Visible = False
        CtlHairetu("PCheck2", intIndex).Visible = blnVisible
    End Sub


#End Region
#Region "キャプション編集にてＤＢを更新"

    ''' <summary>
    ''' キャプション編集にてＤＢを更新
    ''' </summary>
    ''' <param name="TV">                                 ノード選択状態を探るツリービュー</param>
    ''' <param name="strYoso">（キャプション）に現場区分を含ませる</param>
    ''' <param name="Vscroll">                             チェック先スクロールバー</param>
    ''' <param name="Index">                                要素配列の位置テキストの位置</param>
    ''' <param name="intYoko">                              配列の位置</param>
    ''' <remarks></remarks>
    Public Sub DBUpdate(ByVal TV As TreeView, _
                        ByRef strYoso(,) As String, _
                        ByVal Vscroll As VScrollBar, _
                        ByVal Index As Integer, _
                        ByVal intYoko As Integer)
        Dim key As String

        Dim M As TreeNode
        Dim str1 As String

        ' The element for a cell is at (Vscroll.Value - 1) * intYoko + Index. For example, top row
        ' 3 with 4 columns and cell 2 gives element 10. An empty key means the cell shows no
        ' entry.
        key = m_strYoso((Vscroll.Value - 1) * intYoko + Index, 0)
        If key = "" Then Exit Sub
        M = skWinConTV.getNodePosition(TV.Nodes(0), key)
        If M Is Nothing Then MsgBox("システム異常　PCheck2_Click")

        ' The PCheck2 tick is stored straight on the node's own Checked state.
        M.Checked = CtlHairetu("PCheck2", Index).checked
        str1 = M.FullPath

        ' Column 1 has the form base or base_caption. It is first cut back to the text before the
        ' first underscore, so an old caption is replaced and not appended to.
        If InStr(m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1), "_") <> 0 Then
            m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1) = Mid(strYoso((Vscroll.Value - 1) * intYoko + Index, 1), 1, InStr(m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1), "_") - 1)
        End If
        ' An empty caption box leaves just the base, so "A1_old" with an empty box becomes "A1"
        ' and with "new" becomes "A1_new".
        If CtlHairetu("PText1", Index).Text <> "" Then
            m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1) = m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1) & "_" & CtlHairetu("PText1", Index).Text
        End If

        Dim dic As New Dictionary(Of String, String)
        ' With Option Strict Off, the Boolean Checked values are turned into their string forms,
        ' "True" or "False", when stored.
        dic.Add("check", CtlHairetu("PCheck2", Index).checked)
        dic.Add("daihyo", CtlHairetu("PCheck1", Index).checked)
        dic.Add("label", CtlHairetu("PLabel1", Index).text)
        dic.Add("text", CtlHairetu("PText1", Index).text)
        ' The root node gets no parameter update, but its text is still set below.
        If M.Parent Is Nothing Then
        Else
            dic.Add("textnew", m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1))
            skTreeviewClass.NodePrmSet(M, dic)
        End If
        ' The node's visible text is always replaced with the rebuilt caption, matching the array
        ' entry.
        M.Text = m_strYoso((Vscroll.Value - 1) * intYoko + Index, 1)
    End Sub
#End Region
#Region "対象ゾーンの属性一覧取得済み場合はリストビューにセットする"

    ''' <summary>
    ''' 対象ゾーンの属性一覧取得済み場合はリストビューにセットする
    ''' </summary>
    ''' <param name="TV">                     該当コントロールを含むツリービュー</param>
    ''' <param name="strYoso">（キャプション）に現場区分を含ませる</param>
    ''' <param name="Vscroll">ノード選択状態を探る      チェック先スクロールバー</param>
    ''' <param name="ListV">                リストビュー</param>
    ''' <param name="Index">                要素配列の位置テキストの位置</param>
    ''' <param name="intYoko">             リストビュー</param>
    ''' <remarks></remarks>
    Public Sub setZokuseiItiran(ByVal TV As TreeView, _
                        ByRef strYoso(,) As String, _
                        ByVal Vscroll As VScrollBar, _
                        ByRef ListV As ListView, _
                        ByVal Index As Integer, _
                        ByVal intYoko As Integer)

        Dim wkDs As T_HanyoDataSet
        Dim wkItem As ListViewItem
        Dim key As String

        Dim M As TreeNode
        Dim str1 As String
        Dim strMenuCap As String = ""
        Dim strSpl() As String

        key = m_strYoso((Vscroll.Value - 1) * intYoko + Index, 0)
        If key = "" Then Exit Sub
        M = skWinConTV.getNodePosition(TV.Nodes(0), key)
        If M Is Nothing Then MsgBox("システム異常　setZokuseiItiran")

        ' The list is cleared before the node is read, so the previous item's attributes never
        ' stay on display.
        ListV.Items.Clear()

        Dim wkTableAdapterT_Hanyo As New T_HanyoDataSetTableAdapters.T_HanyoTableAdapter
        wkDs = New T_HanyoDataSet
        strMenuCap = M.Tag
        ' The node's Tag holds key/value parameters. Its データ区分 value picks which attribute
        ' definitions in T_Hanyo apply.
        str1 = skTreeviewClass.PrmGet(strMenuCap, "データ区分")
        If str1 = "" Then MessageBox.Show("タグにデータ区分が正しく設定されていない")


        ' Loads the definition rows filtered by the form key "frmTreeviewCals" and the node's data
        ' kind.
        wkTableAdapterT_Hanyo.FillBy_Kubun(wkDs.T_Hanyo, "frmTreeviewCals", str1)

        ReDim strSpl(1)
        For i As Integer = 0 To wkDs.T_Hanyo.Count - 1

            ' Each definition row gives a display name (Name) and the tag key (Name2) whose value
            ' is looked up in the node's Tag.
            strSpl(0) = wkDs.T_Hanyo(i).Name.Trim
            strSpl(1) = skTreeviewClass.PrmGet(strMenuCap, wkDs.T_Hanyo(i).Name2.Trim)

            ' ListViewItem builds its subitems from the array when it is constructed, so strSpl
            ' can be overwritten on the next pass.
            wkItem = New ListViewItem(strSpl)
            ListV.Items.Add(wkItem)
        Next

    End Sub
#End Region

    ''' <summary>拡大用</summary>
    ''' <remarks></remarks>
    Private Sub PImageKakudai_DblClick()

    End Sub
    ''' <summary>探査区分指定のチェックボックにチェックされているノードを探し新しいデータテーブルに写す</summary>
    Public Sub TVChktodataTabl(nodX As TreeNode, ByRef ads As DataSet_FI)
        Dim aclsC As New DataManager_FI
        ' intID1 is passed by reference through the whole walk, so any change made by
        ' NewPhotoDataRowAdd carries across all levels of the recursion.
        Dim intID1 As Integer = 1
        ' Adds the top row, "選択データ", with parent 0, before the node rows.
        aclsC.NewPhotoDataRowAdd(ads.Table_Photo, intID1, 0, 1, 0, 0, "選択データ", "", "", "")
        TVChktodataTablMake(nodX, ads.Table_Photo, intID1)
    End Sub
    ''' <summary>探査区分指定のチェックボックにチェックされているノードを探し新しいデータテーブルに写す</summary>
    Public Sub TVChktodataTabl(nodX As TreeNode, ByRef ads As DataSet_FJ)
        Dim aclsC As New DataManager_FJ
        Dim intID1 As Integer = 1
        aclsC.NewPhotoDataRowAdd(ads.Table_Photo, intID1, 0, 1, 0, 0, "選択データ", "", "", "")
        TVChktodataTablMake(nodX, ads.Table_Photo, intID1)
    End Sub
    ''' <summary>探査区分指定のチェックボックにチェックされているノードを探し新しいデータテーブルに写す</summary>
    Private Sub TVChktodataTablMake(nodX As TreeNode, ByRef dt As DataSet_FI.Table_PhotoDataTable, ByRef intID1 As Integer)
        Dim aclsC As New DataManager_FJ
        Dim aclsD As New DataManager_FI
        Dim intParentId As Integer = 0
        Dim intDataID As Integer
        Dim intGyoID As Integer = 1
        Dim intYusenjyun As Integer = 0
        Dim intInndent As Integer = 0
        Dim strKaisya As String
        Dim strYakusyoku As String
        Dim strFItem As String
        Dim strFValuaJ As String
        Dim strFolderName As String = ""
        Dim strFAll As String = ""
        Dim dic As New Dictionary(Of String, String)

        '現ノードの子供を全部みる
        For Each node As Object In nodX.Nodes
            '探査区分指定のチェックボックスにチェックされている場合
            If skStringData.PrmGet(node.Tag, "check") = "1" _
            AndAlso skStringData.PrmGet(node.Tag, "filepath") <> "" Then
                ' The indent and parent values are reset for each selected node, so each file
                ' starts its own group.
                intParentId = 0
                intGyoID = 1
                intInndent = 0

                '写真データのみを対象に実施
                If skStringData.PrmGet(node.tag, "参考図") <> "1" Then
                    intYusenjyun = 1
                    intDataID = 2
                    ' Builds the folder from the drive letter and its colon, when there is a drive,
                    ' and the parent of filepath with slashes turned to backslashes. For example,
                    ' drive "D" and parent "a/b" give "D:a\b", no drive gives "a\b".
                    strFolderName = If(skStringData.PrmGet(node.Tag, "fileDrive").Trim <> "", skStringData.PrmGet(node.Tag, "fileDrive") & ":", "") & Replace(skWinConTV.ParentPath(skStringData.PrmGet(node.Tag, "filepath")), "/", "\")
                    strFAll = skStringData.PrmGet(node.tag, "orgFileName")
                    dic.Clear()
                    dic.Add("filenameJ_cal", "写真ファイル日本語名")
                Else '参考図
                    intYusenjyun = 3
                    intDataID = 4
                    strFolderName = If(skStringData.PrmGet(node.Tag, "fileDrive").Trim <> "", skStringData.PrmGet(node.Tag, "fileDrive") & ":", "") & Replace(skWinConTV.ParentPath(skStringData.PrmGet(node.Tag, "filepath")), "/", "\")
                    strFAll = skStringData.PrmGet(node.tag, "FukaFName")
                    dic.Clear()
                    dic.Add("FukaFnameJ", "参考図ファイル日本語名")
                End If

                'ひとつのノードに写真数や参考図数が複数ある場合でもループが１回なのでテーブル追加の必要なし
                aclsD.NewPhotoDataRowAdd(dt, intID1, intParentId, 1, intInndent, intYusenjyun, strFAll, strFolderName, "", "")
                ' The ID after the file row is kept as intGyoID, so the attribute rows below point
                ' back to it.
                intGyoID = intID1

                ' Each dic entry maps a tag key to its Japanese caption. The caption becomes the
                ' label and the tag value becomes the value of an attribute row, and intInndent
                ' rises by one per row.
                For Each str As String In dic.Keys
                    strKaisya = dic(str)
                    strYakusyoku = skStringData.PrmGet(node.tag, str)
                    aclsD.NewPhotoDataRowAdd(dt, intID1, intParentId, intGyoID, intInndent, intDataID, "", "", strKaisya, strYakusyoku)
                    intInndent = intInndent + 1
                Next

            End If
            ' Recursion runs for any node with children, whether or not the node itself was
            ' selected, so ticked items at any depth are collected.
            If node.nodes.count Then
                TVChktodataTablMake(node, dt, intID1)
            End If

        Next
    End Sub

End Class
End Namespace
