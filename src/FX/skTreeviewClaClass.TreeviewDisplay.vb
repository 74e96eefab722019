Option Strict Off
Option Explicit On
Imports System.IO
Imports SkClasses.Common.SkStringMath
Imports SkClasses.Win.SkWinControls
Imports System.Collections.Generic
Imports FX.Treeview
Imports System.Windows.Forms

Namespace FX
Partial Public Class skTreeviewClaClass

    '＊treeview関連

    '-----【画像】


#Region "*********treeview関連**********"

    ''' <summary>
    ''' Walks the tree depth-first and fills strYoso with one row per displayable node. All
    ''' recursive calls share the ByRef counters. intImage is the tile slot on screen, intYososu is
    ''' the next row in strYoso, and strParentOld holds the previous element's parent folder so a
    ''' folder change can be detected even across recursion levels.
    ''' </summary>
    Private Sub DataListAll(ByRef tv As TreeView, ByVal nodX As TreeNode, ByVal strSFullpath As String, ByRef intImage As Integer, ByRef intYososu As Integer, ByRef intChildren As Integer, ByRef strParentOld As String, ByRef intKaisoNo As Integer, ByVal dicPrm As Dictionary(Of String, String), ByRef flp As FlowLayoutPanel, ByRef strYoso(,) As String, ByRef dicYosoKey As Dictionary(Of String, String), ByVal snw As SNwind, ByRef Vscroll As VScrollBar, ByVal strRootPath As String)

        ' When the "all lower levels" flag is "false", nodes deeper than depth 1 are dropped.
        ' Because the exit comes before the recursion, their whole subtree is dropped too.
        If DicPrmGet("下位階層すべて", dicPrm) = "false" And intKaisoNo > 1 Then
            Exit Sub
        End If
        ' Reference-drawing nodes are excluded when that flag is "false". This also skips their
        ' children.
        If DicPrmGet("参考図も表示", dicPrm) = "false" And Val(skTreeviewClass.NodePrmGet(nodX, "参考図")) = 1 Then
            Exit Sub
        End If

        ' The three empty branches reject only this node; the walk still recurses into its
        ' children. The first filter that matches wins.
        If DicPrmGet("選択写真のみ表示", dicPrm) = "true" And nodX.Checked = False Then

        ElseIf (DicPrmGet("代表写真のみ表示", dicPrm) = "true" And (skTreeviewClass.NodePrmGet(nodX, "daihyo") <> "true" And skTreeviewClass.NodePrmGet(nodX, "daihyo") <> "1")) Then

        ElseIf (DicPrmGet("提出頻度写真のみ表示", dicPrm) = "true" And (skTreeviewClass.NodePrmGet(nodX, "提出頻度写真") <> "true" And skTreeviewClass.NodePrmGet(nodX, "提出頻度写真") <> "1")) Then

        Else
            Dim a, b As Integer

            ' Once the element array is full, return without visiting any children.
            If intYososu > m_intYosoMax Then
                Exit Sub
            End If

            Dim strP As String = Replace(sankozuPath(skStringData.PrmGet(nodX.Tag, "filepath")), "/", "\")

            ' Only nodes whose Tag carries a FilePath become elements. Folder nodes without one
            ' are only recursed into.
            If skStringData.PrmGet(nodX.Tag, "FilePath", ";") <> "" Then
                ' The first element seeds strParentOld, so the first tile never causes a break.
                If strParentOld = "" Then strParentOld = nodX.Parent.FullPath

                '**************強制改行処理
                If nodX.Parent.FullPath <> strParentOld And Val(skTreeviewClass.NodePrmGet(nodX, "参考図")) = 0 Then
                    ' The break goes on the previous tile, and only if that tile lies within the
                    ' visible grid of intTate*intYoko slots. Control indexes are offset by
                    ' intKaishi.
                    If intImage < snw.intTate * snw.intYoko Then
                        flp.SetFlowBreak(CtlHairetu("PFrame1", intImage - 1 + snw.intKaishi), True) 'フレームは写真ボックス判断で行う
                    End If
                    ' Pads the rest of the row with blank rows so the new folder starts a fresh
                    ' row. For example, with intYoko=4 and intYososu=6, 6 Mod 4 = 2, rows 6 to 8
                    ' are blanked, and both counters jump to 8.
                    If intYososu Mod snw.intYoko > 0 Then
                        For a = intYososu To intYososu + (snw.intYoko - intYososu Mod snw.intYoko)
                            For b = 0 To 5
                                strYoso(a, b) = ""
                            Next
                        Next
                        ' intImage advances by the same amount, keeping screen slots aligned with
                        ' element rows.
                        intImage = intImage + (snw.intYoko - intYososu Mod snw.intYoko)
                        intYososu = intYososu + (snw.intYoko - intYososu Mod snw.intYoko)
                    End If
                End If
                ' Updated for every element, including reference drawings, which themselves never
                ' start a new row.
                strParentOld = nodX.Parent.FullPath
                ' The key is the full path plus the ID padded to six digits, e.g. ID 42 gives
                ' "…000042". CInt fails on a non-numeric ID, and dicYosoKey.Add throws on a
                ' duplicate key.
                strYoso(intYososu, 0) = nodX.FullPath & CInt(skStringData.PrmGet(nodX.Tag, "ID")).ToString("000000")
                '1.1.8.5①　TVノード削除指令時、FullPath=""をキーとするDictionaryエラー
                strYoso(intYososu, 1) = nodX.Text
                '1.1.8.5①削除用
                strYoso(intYososu, 4) = nodX.Name

                '1.1.8.5①削除確認用　TVノード削除指令時、FullPath=""をキーとするDictionaryエラー
                dicYosoKey.Add(strYoso(intYososu, 0), intYososu)
                ' Only elements that fit the visible grid are drawn now. The rest stay in strYoso
                ' and are drawn when the view scrolls.
                If intImage < snw.intTate * snw.intYoko Then
                    YosoDisp(tv, flp, intImage, strYoso, Vscroll, snw, strRootPath) 'FlowLayoutのみDisp
                    intImage = intImage + 1
                End If
                intYososu = intYososu + 1
            End If
        End If

        If nodX.Nodes.Count = 0 Then Exit Sub

        Dim nod As TreeNode
        For Each nod In nodX.Nodes
            ' Depth goes up around each child call and is restored afterwards, so siblings see the
            ' same depth.
            intKaisoNo = intKaisoNo + 1
            DataListAll(tv, nod, nod.FullPath, intImage, intYososu, intChildren, strParentOld, intKaisoNo, dicPrm, flp, strYoso, dicYosoKey, snw, Vscroll, strRootPath)
            intKaisoNo = intKaisoNo - 1
        Next

    End Sub
    ''' <summary>
    ''' Returns "" for a missing key. A "false" check then does not exclude anything, and a "true"
    ''' check does not restrict anything.
    ''' </summary>
    Private Function DicPrmGet(ByVal strKey As String, ByVal dicPrm As Dictionary(Of String, String)) As String
        'dic Key存在チェック(含Null)
        If dicPrm.ContainsKey(strKey) Then
            Return dicPrm(strKey).ToString 'キーが存在すればValueを返す
        End If
        Return ""
    End Function
    'tv--->flp
    Private Sub YosoDisp(ByRef tv As TreeView, ByRef flp As FlowLayoutPanel, ByRef intImage As Integer, ByRef strYoso(,) As String, ByRef VScroll As VScrollBar, ByVal snw As SNwind, ByVal strRootPath As String)

        Dim a, c As Integer
        Dim b As String

        Dim nodP, nodC As TreeNode
        Dim strArray() As String
        Dim strButu As String
        Dim strVariable As String

        '表示範囲
        Dim index As Integer = intImage + snw.intKaishi  ' 写真ボックス{0,0}

        ' Element row = (VScroll.Value - 1) * intYoko + intImage, so scroll value 1 is the top.
        ' For example, Value 3, intYoko 4 and intImage 2 give row 10. A blank padding row clears
        ' the tile and stops.
        If strYoso(((VScroll.Value - 1) * snw.intYoko) + intImage, 0) = "" Then
            CtlClr1(flp, index)
            Exit Sub
        Else

            ' Finds the tree node again from the element key.
            nodP = skWinConTV.getNodePosition(tv.Nodes(0), strYoso(((VScroll.Value - 1) * snw.intYoko) + intImage, 0))
            KomokuVisible(index, True)  'Plabel1,labelP Visible True
        End If

        '***************強制改行
        If ((VScroll.Value - 1) * snw.intYoko) + intImage > 0 Then
            ' Compares this node's parent, with separators swapped, against the parent of the
            ' previous element. If the folder changed on a non-reference node, a break is set
            ' after the previous tile. intImage > 0 keeps index - 1 on a displayed tile.
            If Replace(nodP.Parent.FullPath, "\", "/") <> skWinConTV.ParentPath(strYoso((VScroll.Value - 1) * snw.intYoko + intImage - 1, 0)) And Val(skTreeviewClass.NodePrmGet(nodP, "参考図")) = 0 Then
                If intImage < snw.intTate * snw.intYoko Then
                    If intImage > 0 Then
                        flp.SetFlowBreak(CtlHairetu("PFrame1", index - 1), True)
                    End If
                End If
            End If
        End If

        '--------labelP------------

        If intImage Mod snw.intYoko = 0 Then
            ' A caption is shown only on a row's first tile and is stretched to the panel width.
            CtlHairetu("labelP", index).text = nodP.Parent.FullPath
            CtlHairetu("LabelP", index).width = flp.Width
            ' When intImage \ intTate is 0, the caption always shows. Otherwise it shows only if
            ' it differs from the caption intYoko tiles earlier.
            If intImage \ snw.intTate = 0 Then
                CtlHairetu("labelP", index).Visible = True
            Else
                If CtlHairetu("labelP", index).text <> CtlHairetu("labelP", index - snw.intYoko).text Then
                    CtlHairetu("labelP", index).Visible = True
                Else
                    CtlHairetu("labelP", index).Visible = False
                End If
            End If
        End If

        '---------Plabel1-----------
        nodC = nodP.Parent
        skTreeviewClass.nodeExpand(nodP)
        CtlHairetu("Plabel1", index).text = nodP.Text

        ' The Tag holds "key=value" pairs separated by ";", and each pair is handled in turn.
        strArray = Split(nodP.Tag, ";")


        ' Tiles are reused, so the background is reset to gray before "参考図" may turn it yellow.
        CtlHairetu("Plabel1", index).BackColor = Color.DarkGray

        ' strButu collects the " 代" and " 頻" badges into the Plabel2 text.
        strButu = ""
        For a = 0 To UBound(strArray)
            If InStr(strArray(a), "=") > 0 Then
                ' strVariable is the text before the first "=", and b is the text after it. c is
                ' the position of "true" in the trimmed, lower-cased value; a non-zero position
                ' converts to True because Option Strict is Off.
                strVariable = strArray(a).Substring(0, InStr(strArray(a), "=") - 1)
                b = Mid(strArray(a), InStr(strArray(a), "=") + 1)

                c = InStr(Trim(LCase(Mid(strArray(a), InStr(strArray(a), "=") + 1))), "true")
                Select Case Trim(strVariable)
                    Case "daihyo"
                        ' A numeric value is converted to Boolean for visibility (non-zero shows)
                        ' and adds the badge.
                        If IsNumeric(Mid(strArray(a), InStr(strArray(a), "=") + 1)) Then  'value=1,2
                            CtlHairetu("Plabel2", index).Visible = b
                            strButu = strButu & " 代"
                            CtlHairetu("Plabel2", index).text = strButu
                        Else
                            If strButu.Length = 0 Then
                                CtlHairetu("Plabel2", index).Visible = False
                            End If
                        End If

                    Case "check"
                        If IsNumeric(Mid(strArray(a), InStr(strArray(a), "=") + 1)) Then 'value=1,2
                            ' A numeric value sets the check state directly; otherwise the check
                            ' follows whether the value contains "true".
                            CtlHairetu("PCheck2", index).checked = b
                        Else
                            CtlHairetu("PCheck2", index).checked = c
                        End If

                    Case "text"
                        CtlHairetu("PText1", index).Visible = c

                    Case "label"
                        CtlHairetu("PLabel1", index).Visible = c

                    Case "提出頻度写真"
                        ' Adds the frequency badge only when the value is exactly 1.
                        If Val(b) = 1 Then
                            CtlHairetu("Plabel2", index).Visible = b
                            strButu = strButu & " 頻"
                            CtlHairetu("Plabel2", index).text = strButu

                        Else
                            If strButu.Length = 0 Then
                                CtlHairetu("Plabel2", index).Visible = False
                            End If
                        End If

                    Case "参考図"
                        If Val(b) = 1 Then
                            CtlHairetu("PLabel1", index).BackColor = Color.Yellow
                        Else
                            CtlHairetu("PLabel1", index).BackColor = Color.DarkGray
                        End If

                End Select
            End If
        Next

        '------イメージ---------
        CtlHairetu("PImage1", index).SizeMode = PictureBoxSizeMode.Zoom
        ' The image box stays hidden while the image is being loaded.
        CtlHairetu("PImage1", index).Visible = False
        CtlHairetu("PImage1", index).SizeMode = PictureBoxSizeMode.Zoom

        Dim strFpath As String
        ' The file path comes from the Tag after sankozuPath rewrites it. If a fileDrive parameter
        ' is present, "X:" is put in front.
        strFpath = sankozuPath(skStringData.PrmGet(nodP.Tag, "filepath"))

        If skStringData.PrmGet(nodP.Tag, "fileDrive") <> "" Then
            strFpath = skStringData.PrmGet(nodP.Tag, "fileDrive") & ":" & strFpath
        End If


        If strRootPath.Length > 0 Then
            ' Makes sure the root ends with a backslash so concatenation yields a proper path.
            If Replace(strRootPath, "/", "\").Substring(strRootPath.Length - 1, 1) <> "\" Then strRootPath = strRootPath & "\"
        End If

        ' Strips a single leading separator so the path joins under the root, when there is one; a
        ' rooted path without a drive stays rooted. A UNC "\\" prefix is kept.
        If strRootPath.Length > 0 AndAlso Replace(strFpath, "/", "\").Substring(0, 1) = "\" And Not Replace(strFpath, "/", "\").Substring(0, 2) = "\\" Then
            strFpath = strFpath.Substring(1)
        End If

        If System.IO.File.Exists(strRootPath & strFpath) = True Then

            CtlHairetu("PImage1", index).ErrorImage = My.Resources.GrayFolderClosed

            If InStr(".bmp .tiff .jpeg .jpg .ico .gif .png".ToLower, System.IO.Path.GetExtension(strRootPath & strFpath).ToLower) <> 0 Then
                'イメージ処理
                If m_dicImage.ContainsKey(strRootPath & strFpath) Then
                    CtlHairetu("PImage1", index).image = m_dicImage(strRootPath & strFpath)
                    CtlHairetu("PImage1", index).tag = strRootPath & strFpath

                Else
                    ' Image.FromFile keeps the file open for as long as the image exists. The native image
                    ' loader under Mono reads "\" as part of a file name, so the path is given in the
                    ' platform's separators (unchanged on Windows).
                    CtlHairetu("PImage1", index).Image = Image.FromFile(Replace(strRootPath & strFpath, "\", IO.Path.DirectorySeparatorChar))
                    CtlHairetu("PImage1", index).tag = strRootPath & strFpath
                    If CtlHairetu("PImage1", index).tag <> "" And IsNothing(CtlHairetu("PImage1", index).image) = False Then
                        If Not m_dicImage.ContainsKey(CtlHairetu("PImage1", index).tag) Then
                            ' The image is cached only if its extension is listed in
                            ' m_dicImage_syurui and the cache has not passed m_dicImage_Max.
                            If InStr(m_dicImage_syurui.ToLower, System.IO.Path.GetExtension(CtlHairetu("PImage1", index).tag).ToLower.Substring(1)) And m_dicImage_Max >= m_dicImage.Count Then
                                m_dicImage.Add(CtlHairetu("PImage1", index).tag, CtlHairetu("PImage1", index).image)
                            End If
                        End If
                    End If
                End If
            Else
                ' For a non-image file, a folder icon is used as the error image, and the tag gets
                ' a trailing "_" so it differs from any image key.
                CtlHairetu("PImage1", index).ErrorImage = My.Resources.FolderOpen
                CtlHairetu("PImage1", index).tag = strRootPath & strFpath & "_"
            End If


        Else
            ' A missing file shows the cached "nofile" image. If that key is absent, this throws.
            CtlHairetu("PImage1", index).Image = m_dicImage("nofile")
        End If
        CtlHairetu("PImage1", index).Visible = True


    End Sub
    '---------
    Private Function sankozuPath(ByRef strFilePath As String) As String

        ' When a path holds both "/DRA/" and "/PIC/", the part from "/PIC/" up to "/DRA/" is cut
        ' out. Then a trailing digit, if any, is removed, e.g. "a/PIC/x/DRA/y1" becomes "a/DRA/y".
        If InStr(strFilePath, "/DRA/") > 0 And InStr(strFilePath, "/PIC/") > 0 Then
            strFilePath = Mid(strFilePath, 1, InStr(strFilePath, "/PIC/") - 1) & Mid(strFilePath, InStr(strFilePath, "/DRA/"))
            If IsNumeric(strFilePath.Substring(Len(strFilePath) - 1, 1)) Then
                strFilePath = Mid(strFilePath, 1, Len(strFilePath) - 1)
            End If
        End If

        Return strFilePath

    End Function

    '------選択写真のみ表示のTreeviewの選択色反転時、Vscroll VscrollTopキー1(VScroll.minimum) 検索エラー
    Public Sub TreeviewSelectColorChange(ByVal Vscroll As ScrollBar, ByVal TV As TreeView, ByVal strYoso(,) As String)
        'キー1(VScroll.minimum) 検索エラー
        Dim nodP As TreeNode
        ' Nothing to do when the top scroll position has not changed.
        If g_intVscrollTopOld = Vscroll.Value Then Exit Sub

        If m_strYoso(g_intVscrollTopOld, 0) <> "" Then nodP = skWinConTV.getNodePosition(TV.Nodes(0), strYoso(g_intVscrollTopOld, 0))
        If strYoso(Vscroll.Value, 0) <> "" Then nodP = skWinConTV.getNodePosition(TV.Nodes(0), strYoso(Vscroll.Value, 0))

        ' Records the new top position for the next call to compare against.
        g_intVscrollTopOld = Vscroll.Value

    End Sub


#End Region

End Class
End Namespace
