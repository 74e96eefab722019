Option Strict Off
Option Explicit On

Namespace FX
Partial Public Class skTreeviewClaClass

    'LabelP ------------------------------------
    Private Sub newLabel1Set(ByRef control As Label, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        ' Keys in m_dicPointSize are the index followed by the lower-cased name, so intSoeji 3
        ' with "LabelP" looks up "3labelp" whatever case the caller used.
        strName = LCase(strName)

        control.Visible = True
        control.BackColor = Color.Brown

        control.Left = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "left", ","))
        ' Only the vertical offset is applied to labels; left, width and height come straight from
        ' the stored record.
        control.Top = CInt(CDbl(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "top", ",")) + intYOff)
        control.Width = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "width", ","))
        control.Height = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "height", ","))
        control.Text = skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "text", ",")
    End Sub

    'LabelP2 ------------------------------------
    Private Sub newLabel2Set(ByRef control As Label, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        strName = LCase(strName)

        control.Visible = True
        control.BackColor = Color.DarkGreen

        control.Left = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "left", ","))
        ' Same layout record as newLabel1Set; only the back colour differs, which tells LabelP2
        ' cells apart from LabelP cells.
        control.Top = CInt(CDbl(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "top", ",")) + intYOff)
        control.Width = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "width", ","))
        control.Height = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "height", ","))
        control.Text = skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "text", ",")
    End Sub

    'CheckBox1 ------------------------------------
    Private Sub newCheckBox1Set(ByRef control As CheckBox, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        strName = LCase(strName)

        control.Visible = True

        control.Left = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "left", ","))
        ' As with the labels, the stored top is shifted down by intYOff, while the other values
        ' are taken as stored.
        control.Top = CInt(CDbl(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "top", ",")) + intYOff)
        control.Width = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "width", ","))
        control.Height = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "height", ","))
        control.Text = skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "text", ",")


    End Sub

    'CheckBox2 ------------------------------------
    Private Sub newCheckBox2Set(ByRef control As CheckBox, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        strName = LCase(strName)

        control.Visible = True

        control.Left = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "left", ","))
        control.Top = CInt(CDbl(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "top", ",")) + intYOff)
        control.Width = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "width", ","))
        control.Height = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "height", ","))
        control.Text = skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "text", ",")
        ' The enabled state also comes from the record, so a value CBool cannot convert raises an
        ' exception here after the control is already made visible and placed.
        control.Enabled = CBool(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "Enabled", ","))
    End Sub


    'Picturebox ------------------------------------
    Private Sub newPictureBoxSet(ByRef control As PictureBox, intXOff As Integer, intYOff As Integer, intSoeji As Integer, strName As String)

        strName = LCase(strName)

        control.Visible = True

        control.Left = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "left", ","))
        ' Unlike labels and checkboxes, the picture box keeps its stored position, and the offsets
        ' are added to its width and height instead.
        control.Top = CInt(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "top", ","))
        control.Width = CInt(CDbl(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "width", ",")) + intXOff)
        control.Height = CInt(CDbl(skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "height", ",")) + intYOff)
        control.Text = skStringData.PrmGet(m_dicPointSize(CStr(intSoeji) & strName), "text", ",")
    End Sub


    Public Function CtlHairetu(strName As String, index As Integer) As Object
        ' Format pads the index to six digits, so ("PImage1", 7) searches for "PImage1000007" and
        ' ("PImage1", 1234) for "PImage1001234".
        strName = strName & Format(index, "00000#")

        ' 配列から指定コントロール名のコントロールを返す

        Dim allc() As Control
        Dim ctl As Control
        Dim intCnt As Integer

        ' Indices of 1000 and above belong to the selected-photos browse, so they are searched in
        ' allControl_selected; lower indices search allControl.
        If index >= 1000 Then
            allc = allControl_selected
        Else
            allc = allControl

        End If

        ' A linear scan over every control on the form, so with duplicate names the first one in
        ' GetAllControls order wins.
        For intCnt = 0 To allc.Length - 1
            ctl = allc(intCnt)


            ' Names are compared case-insensitively, so callers may pass "Pcheck1" or "PCheck1".
            If LCase(ctl.Name) = LCase(strName) Then

                Return ctl
            End If


        Next

        ' After the message Nothing is returned, and callers that use the result late-bound then
        ' fail on the member access.
        MsgBox("指定のコントロール" & strName & "が見つかりません。事前に GetAllControls(Me)を使用して　allControlにフォーム上の全てのコントロールを追加しておく必要があります。　")
        Return Nothing

    End Function

    '-----------------------------------------------------------------------
    '　　フォーム上のすべてのコントロールを列挙する
    '
    '　引数
    '　　Control top	:列挙対象のコントロールを含んでいる親コントロール
    '
    '　戻り値
    '　　Control()	:列挙されたコントロール。なければ空の配列を返す
    '
    '-----------------------------------------------------------------------
    Public Function GetAllControls(top As Control) As Control()
        ' Builds a depth-first, parent-before-children list; a control with no children yields an
        ' empty array.
        Dim controlArr As New ArrayList

        For Each control As Control In top.Controls
            'コントロールを追加
            controlArr.Add(control)
            '子コントロールを追加
            controlArr.AddRange(GetAllControls(control))
        Next

        Return DirectCast(controlArr.ToArray(GetType(Control)), Control())
    End Function



    '---------------------------------------------------------------------
    '　概　要　：　指定のコントロールをクリアする

    Private Sub CtlClrAll(ByRef flp As FlowLayoutPanel, intYoko As Integer, intTate As Integer, ByRef intKaishi As Integer)
        Dim intCnt As Integer

        ' Clears a full page of intYoko × intTate cells starting at intKaishi, so 4 × 3 starting
        ' at 1000 clears indices 1000 to 1011.
        For intCnt = 0 To (intYoko * intTate) - 1
            CtlClr1(flp, intCnt + intKaishi)
        Next


    End Sub

    Private Sub CtlClr1(ByRef flp As FlowLayoutPanel, intCnt As Integer)

        ' CtlHairetu returns Object, so these property accesses are late-bound, which Option
        ' Strict Off permits.
        CtlHairetu("PImage1", intCnt).Image = Nothing

        CtlHairetu("PImage1", intCnt).tag = ""
        CtlHairetu("PText1", intCnt).Text = ""
        CtlHairetu("PLabel1", intCnt).Text = ""
        CtlHairetu("PLabel2", intCnt).Text = ""
        CtlHairetu("PCheck1", intCnt).Checked = False
        CtlHairetu("PCheck2", intCnt).Checked = False

        ' Hiding the frame and removing its flow break keeps empty cells from forcing line wraps
        ' in the FlowLayoutPanel.
        CtlHairetu("PFrame1", intCnt).Visible = False

        flp.SetFlowBreak(CtlHairetu("PFrame1", intCnt), False)

        CtlHairetu("LabelP", intCnt).Visible = False


    End Sub


    Public Sub getContoRol(index As Integer, ByRef intYoko As Integer, ByRef intTate As Integer, ByRef intKaishi As Integer)
        ' Both strBunkatu values are read before the branch, so m_SNwind and m_SNwind_Selected
        ' must both be set even when only one is used.
        Dim strb As String = m_SNwind.strBunkatu
        Dim strb_Selected As String = m_SNwind_Selected.strBunkatu

        ' The same below-1000 split as CtlHairetu picks whether page sizes come from the main
        ' browse record or the selected-browse one.
        If index < 1000 Then
            '通常ブラウズの場合
            intYoko = CInt(skStringData.PrmGet(m_dicPointSize(strb), "intYoko", ","))
            intTate = CInt(skStringData.PrmGet(m_dicPointSize(strb), "inttate", ","))
            intKaishi = CInt(skStringData.PrmGet(m_dicPointSize(strb), "intkaishi", ","))
        Else

            intYoko = CInt(skStringData.PrmGet(m_dicPointSize(strb_Selected) & "s", "intYoko", ","))
            intTate = CInt(skStringData.PrmGet(m_dicPointSize(strb_Selected) & "s", "inttate", ","))
            intKaishi = CInt(skStringData.PrmGet(m_dicPointSize(strb_Selected) & "s", "intkaishi", ","))

        End If
    End Sub


    Sub TreeView1AfterCheck(ByRef Vscroll As VScrollBar, intYoko As Integer, intTate As Integer _
                            , nodX As TreeNode, strRootPath As String, dicFlag_Check As Dictionary(Of String, String))
        ' Setting Checked on nodes below raises AfterCheck again; this flag marks the cascade so
        ' handlers can ignore those events, and it is reset even when an exception occurs.
        m_intEventF = 1
        Try

            Dim dicFlag As New Dictionary(Of String, String)
            ' The requested state comes from the node as the user just left it.
            dicFlag.Add("check", IIf(nodX.Checked, "1", "0"))
            NodeCheckAll(Vscroll, intYoko, intTate, nodX, dicFlag, strRootPath, dicFlag_Check)

            ' NodeCheckAll may add a "filesize" entry to the shared dictionary; clearing it means only
            ' the check flag is written into ancestors.
            dicFlag.Clear()
            dicFlag.Add("check", "0")
            ' Unchecking walks up and clears every ancestor, while checking only turns on ancestors
            ' whose children are all checked.
            If nodX.Checked = False Then
                PNodeChckOff(Vscroll, intYoko, intTate, nodX, dicFlag)
            End If

            dicFlag.Clear()
            dicFlag.Add("check", "1")
            If nodX.Checked = True Then
                PNodeChckOn(Vscroll, intYoko, intTate, nodX, dicFlag)
            End If

        Finally
            m_intEventF = 0
        End Try

    End Sub

    Private Sub NodeCheckAll(ByRef Vscroll As VScrollBar, intYoko As Integer, intTate As Integer _
                             , nodX As TreeNode, dicFlag As Dictionary(Of String, String), strRootPath As String _
                             , dicFlag_Check As Dictionary(Of String, String))
        Dim lngFileSize As Long
        Dim objFileSize As Object

        ' This copy keeps the originally requested state, so every child starts from the parent's
        ' request even when the filter below forced the parent itself off.
        Dim dicFlag_Dummy As New Dictionary(Of String, String)(dicFlag) 'node.Tag に書き込まないころ用のバックアップ

        'Tag データ書く（子供ノードにも適用）----------
        'dicFlag_Checkの必須項目を確認
        If dicFlag_Check.ContainsKey("全写真にチェック") = False _
            Or dicFlag_Check.ContainsKey("代表写真にチェック") = False _
            Or dicFlag_Check.ContainsKey("提出頻度写真にチェック") = False Then

            ' Execution continues after the message, so a missing key then raises
            ' KeyNotFoundException at the lookup below.
            MessageBox.Show("dicFlag_check の設定が不正です")
        End If

        'チェックが入りうるノードかを調べる

        If dicFlag_Check("全写真にチェック") = "true" Then
            '全写真にチェックが入る場合
            nodX.Checked = (dicFlag("check") = "1")
        Else
            ' With "全写真" off, both rules run in turn: representative-only passes just daihyo
            ' nodes, frequency-only passes just 提出頻度 nodes, and with both off a node is forced off
            ' unless it carries both marks, in which case it keeps its current state.
            If dicFlag_Check("代表写真にチェック") = "true" Then
                If skStringData.PrmGet(nodX.Tag, "daihyo").Trim = "1" Then
                    '代表写真にチェックが入る場合
                    nodX.Checked = (dicFlag("check") = "1")
                End If
            ElseIf skStringData.PrmGet(nodX.Tag, "提出頻度写真").Trim <> "1" Then
                'チェックが入らない
                nodX.Checked = False
            End If

            If dicFlag_Check("提出頻度写真にチェック") = "true" Then
                If skStringData.PrmGet(nodX.Tag, "提出頻度写真").Trim = "1" Then
                    '提出頻度写真にチェックが入る場合
                    nodX.Checked = (dicFlag("check") = "1")
                End If
            ElseIf skStringData.PrmGet(nodX.Tag, "daihyo").Trim <> "1" Then
                'チェックが入らない
                nodX.Checked = False
            End If
        End If

        '判定後チェックが入ったままであればdicFlagを更新
        If nodX.Checked Then
            ' From here dicFlag carries the node's actual resulting state, which is written to the
            ' Tag and shown in the grid.
            dicFlag("check") = "1"
        Else
            dicFlag("check") = "0"
        End If

        ' Stores the entries of dicFlag into the node's Tag parameter string.
        nodX.Tag = skStringData.PrmSet(nodX.Tag, dicFlag)

        ' Only nodes naming a file are counted toward the selection; folder nodes skip size
        ' accounting.
        If skStringData.PrmGet(nodX.Tag, "FileName_Cal") <> "" _
        Or skStringData.PrmGet(nodX.Tag, "fukafname") <> "" Then
            objFileSize = skTreeviewClass.NodePrmGet(nodX, "filesize")
            ' The "未取得" marker means the size has not been read yet; it is read from disk once and
            ' cached in the node, and a non-numeric cached value counts as 0.
            If objFileSize = "未取得" Then
                lngFileSize = FileLen(strRootPath & sankozuPath(skStringData.PrmGet(nodX.Tag, "filepath")))
                If dicFlag.ContainsKey("filesize") = False Then
                    dicFlag.Add("filesize", CStr(lngFileSize))
                Else
                    dicFlag("filesize") = CStr(lngFileSize)
                End If
                skTreeviewClass.NodePrmSet(nodX, dicFlag)
                dicFlag.Remove("filesize")
            ElseIf IsNumeric(objFileSize) = True Then
                lngFileSize = CLng(objFileSize)
            Else
                lngFileSize = 0
            End If


            'チェックが入った
            If nodX.Checked = True Then
                ' Keying by FullPath keeps repeated checks from double counting, and the total
                ' moves only when an entry is added or removed: checking files of 100 and 250
                ' gives 350, and unchecking the first leaves 250.
                If m_dicPhtoSel.ContainsKey(nodX.FullPath) = False Then
                    m_dicPhtoSel.Add(nodX.FullPath, CStr(lngFileSize))
                    m_lngFileSizeAll = m_lngFileSizeAll + lngFileSize

                End If

            Else
                If m_dicPhtoSel.ContainsKey(nodX.FullPath) = True Then
                    m_dicPhtoSel.Remove(nodX.FullPath)
                    m_lngFileSizeAll = m_lngFileSizeAll - lngFileSize
                End If
            End If

        End If

        ' Mirrors the node's state onto its grid checkboxes if that cell is on the current page.
        NodeChckDisp(Vscroll, intYoko, intTate, nodX, dicFlag)


        '---------------------------------
        If nodX.GetNodeCount(False) = 0 Then Exit Sub


        ' Recurses depth-first through all descendants, resetting the flag each time so a
        ' filtered-off child does not pass "0" to its siblings.
        For Each nodE As TreeNode In nodX.Nodes
            'node.Tag に書き込まないので反映されない
            dicFlag("check") = dicFlag_Dummy("check")

            NodeCheckAll(Vscroll, intYoko, intTate, nodE, dicFlag, strRootPath, dicFlag_Check)

        Next

    End Sub

    '---------------------------------------------------------ノードチェックボックスの表示
    Private Sub NodeChckDisp(ByRef Vscroll As VScrollBar, intYoko As Integer, intTate As Integer _
                                , nodX As TreeNode, dicFlag As Dictionary(Of String, String))
        Dim intCnt As Integer


        ' Nodes without a Tag or an ID have no grid cell, so there is nothing to update.
        If nodX.Tag Is Nothing = True Then Exit Sub

        If skStringData.PrmGet(nodX.Tag, "ID") = "" Then Exit Sub

        ' Rebuilds the key in the same form as m_dicYosoKey; an ID that CInt cannot convert raises
        ' an exception here.
        Dim strYosoID As String = CInt(skStringData.PrmGet(nodX.Tag, "ID")).ToString("0000000000") & nodX.FullPath

        If m_dicYosoKey.ContainsKey(strYosoID) Then
            intCnt = CInt(m_dicYosoKey(strYosoID))


            ' The scrollbar value is a 1-based row, so with Value 3, intYoko 4 and intTate 3 the
            ' page holds elements 8 to 19, and element 10 lands in cell 2.
            If (Vscroll.Value - 1) * intYoko <= intCnt And (Vscroll.Value - 1) * intYoko + intYoko * intTate > intCnt Then

                ' The "1"/"0" string is converted to Boolean late-bound; the cell index is never
                ' offset by 1000, so only the main grid is touched.
                CtlHairetu("Pcheck1", intCnt - (Vscroll.Value - 1) * intYoko).Checked = dicFlag("check")
                CtlHairetu("Pcheck2", intCnt - (Vscroll.Value - 1) * intYoko).Checked = dicFlag("check")

            End If
        End If
    End Sub


    Private Sub PNodeChckOff(Vscroll As VScrollBar, intYoko As Integer, intTate As Integer _
                             , nodX As TreeNode, dicFlag As Dictionary(Of String, String))
        ' The walk stops at the root.
        If nodX.Parent Is Nothing = True Then Exit Sub

        nodX.Parent.Checked = False

        NodeChckDisp(Vscroll, intYoko, intTate, nodX.Parent, dicFlag)

        ' Each non-root ancestor also gets the "0" flag written into its Tag; the topmost node has
        ' only its Checked property cleared.
        nodX = nodX.Parent

        If nodX.Parent Is Nothing = False Then
            '次に親に移る場合、親のデータ書きに行く
            skTreeviewClass.NodePrmSet(nodX, dicFlag)
        End If

        PNodeChckOff(Vscroll, intYoko, intTate, nodX, dicFlag)
    End Sub

    ''' <summary>
    ''' Each step first checks that all children of the current node's parent are checked before moving up,
    ''' and the walk ends as soon as the current node has no parent.
    ''' </summary>
    Private Sub PNodeChckOn(ByRef Vscroll As VScrollBar, intYoko As Integer, intTate As Integer _
                            , nodX As TreeNode, dicFlag As Dictionary(Of String, String))
        If nodX.Parent Is Nothing = True Then Exit Sub
        Dim nodY As TreeNode

        For Each nodY In nodX.Parent.Nodes
            If nodY.Checked = False Then
                ' A sibling left unchecked keeps the parent as it is.
                Exit Sub
            End If
        Next

        nodX = nodX.Parent
        ' On the next call this parent's siblings are examined before its own parent is checked.
        nodX.Checked = True

        NodeChckDisp(Vscroll, intYoko, intTate, nodX, dicFlag)

        If nodX.Parent Is Nothing = False Then
            '次に親に移る場合、親のデータ書きに行く
            skTreeviewClass.NodePrmSet(nodX, dicFlag)
        End If

        PNodeChckOn(Vscroll, intYoko, intTate, nodX, dicFlag)
    End Sub

    ''' <summary>
    ''' Recomputes each inner node's state bottom-up from its leaves, with blnCheck carrying a
    ''' child's result back through ByRef; a node with no children is set checked because k starts
    ''' True.
    ''' </summary>
    Private Sub PNodeCheckAll(ByRef nodX As TreeNode, ByRef blnCheck As Boolean)

        Dim k As Boolean
        Dim nodY As TreeNode

        k = True
        For Each nodY In nodX.Nodes
            If nodY.Nodes.Count > 0 Then
                PNodeCheckAll(nodY, blnCheck)
            Else
                blnCheck = nodY.Checked
            End If

            If blnCheck = False Then k = False
        Next

        blnCheck = k
        nodX.Checked = blnCheck

    End Sub



    Public Sub TreeView1AfterSelect(ByRef TV As TreeView, nodX As TreeNode, dicPrm As Dictionary(Of String, String) _
                             , ByRef flp As FlowLayoutPanel, ByRef stryoso(,) As String, ByRef dicYosokey As Dictionary(Of String, String) _
                             , snw As SNwind, ByRef Vscroll As ScrollBar, strRootPath As String)

        ' The grid is rebuilt first, then the flow panel is positioned at snw.intKaishi.
        Me.TreeView1AfterSelectSub(TV, nodX, dicPrm, flp, stryoso, dicYosokey, snw, Vscroll, strRootPath)
        SetflpIndex(flp, snw.intKaishi)
    End Sub

    Private Sub TreeView1AfterSelectSub(ByRef tv As TreeView, nodX As TreeNode, dicPrm As Dictionary(Of String, String) _
                                , ByRef flp As FlowLayoutPanel, ByRef strYoso(,) As String, ByRef dicYosoKey As Dictionary(Of String, String) _
                                , snw As SNwind, ByRef Vscroll As VScrollBar, strRootPath As String)

        'nodX;選択Node
        'strYoso(,) ':表示用の配列－あらかじめRedimしておく
        'strYoso(,0) = node ※表示用（一覧表示時）
        'strYoso(,1) = 横要素数（一覧表示時）
        'strYoso(,2) = 縦要素数（一覧表示時）
        'strYoso(,3) = (mode=1) 空白行数
        'strYoso(,4) =  左の番号 または故ID（一覧表示で使用）

        Dim intCntX As Integer = 0
        Dim intPX As Integer
        Dim strInd As String = ""
        ' The element count that DataListAll produces; it is compared with m_intYosoMax and sizes
        ' the scrollbar once the call returns.
        Dim intMemi As Integer = 0
        intPX = 0


        '---------------------------------


        'コントロールをクリアする
        CtlClrAll(flp, snw.intYoko, snw.intTate, snw.intKaishi)

        ' Cleared so indices from the previous selection cannot route check updates to the wrong
        ' cells.
        dicYosoKey.Clear()
        '要素を入れる配列
        ReDim strYoso(m_intYosoMax - 1, 5)
        'データ収集--------------------------
        DataListAll(tv, nodX, strInd, intCntX, intMemi, intPX, "", 0, dicPrm, flp, strYoso, dicYosoKey, snw, Vscroll, strRootPath)

        ' Only a warning: the elements are not trimmed, and the full count still goes to the
        ' scrollbar.
        If intMemi > m_intYosoMax Then
            '要素数が多すぎる場合

            MsgBox("選択された階層に含まれる写真などの要素数が[" & m_intYosoMax & "]を超えています。より下位の階層を選択して分割して表示してください。")


        End If

        ' Sizes the scrollbar from the number of collected elements.
        Scrollver_int(Vscroll, snw, intMemi)

    End Sub



End Class
End Namespace
