Option Strict Off
Option Explicit On

Imports System.Math 
Imports System.Text '文字コード判定に必要 
Imports SkClasses.Common


Namespace FX
Partial Public Class skTreeviewClaClass



#Region "FI生成 写真メインノード"
    ''' <summary>
    ''' Builds one photo record, plus one record per 参考図 child, into strElement and advances
    ''' intRecCnt by one per record. For example, ID 7 with two figures gives IDs 7, 8 and 9, and
    ''' the counter returns as 10. Pairs are appended to whatever strElement already holds, so that
    ''' text ends up inside the key=value field. Nothing is built when the node has no children.
    ''' </summary>
    Private Sub Photo_FX_Node(nodx As Xml.XmlNode,
                         ByRef strElement As String,
                         ByRef intRecCnt As Integer)
        '前提条件：従って必ずファイルパスとファイル名の要素を持つことになる。
        Dim FXPhotoKeys As String() = {"写真-大分類", "写真区分", "工種", "種別", "細別"} '継承すべき要素
        ' Hierarchy values, in the same order as FXPhotoKeys. A level whose element is absent
        ' stays "", which the path loop below fills in from the level above.
        Dim FXPhotoValues As String() = {"", "", "", "", ""}
        ' Always keeps one spare empty slot at the end. Each 参考図 fills the last slot and then
        ' grows the array by one, so two figures give length 3, and the emit loop stops at Count -
        ' 2.
        Dim Photo_Zumen_elements(0) As String
        Dim strFileDrive As String = ""
        Dim strFilePath As String = ""
        Dim strOrgFileName As String = ""

        '前段　ファイルパスとドライブとファイル名に分割
        FX_FilePathBunkatu(nodx, strFileDrive, strFilePath, strOrgFileName)




        '写真ノードのFX形式生成
        If nodx.HasChildNodes Then
            ' nodx is passed ByVal, so moving it to the children does not change the caller's
            ' node.
            nodx = nodx.FirstChild
            Dim nod As Xml.XmlElement
            Dim atr As String
            Dim prm As String
            While Not IsNothing(nodx)
                ' Every child must be an element, because this assignment is an implicit cast
                ' under Option Strict Off.
                nod = nodx
                atr = skWinConXml.GetXmlAttrbute(nod, "name")
                prm = atr.Trim.ToLower
                '各サブノードによる処理分岐
                Select Case prm
                    ' Cases are tested in order and the first match wins. Every value is read from
                    ' the child's "value" attribute.
                    Case Is = ("シリアル番号")
                        strElement = strElement & "シリアル番号=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("写真ファイル名")
                        strElement = strElement & "FileName_Cal=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("写真ファイル日本語名")
                        strElement = strElement & "FileNameJ_Cal=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("メディア番号")
                        strElement = strElement & "PhotoMedia=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    ' The five hierarchy keys are written as pairs and also remembered in
                    ' FXPhotoValues, which the tree path built after the loop needs.
                    Case Is = (FXPhotoKeys(0))
                        strElement = strElement & FXPhotoKeys(0) & "=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                        FXPhotoValues(0) = skWinConXml.GetXmlAttrbute(nod, "value")
                    Case Is = (FXPhotoKeys(1))
                        strElement = strElement & FXPhotoKeys(1) & "=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                        FXPhotoValues(1) = skWinConXml.GetXmlAttrbute(nod, "value")
                    Case Is = (FXPhotoKeys(2))
                        strElement = strElement & FXPhotoKeys(2) & "=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                        FXPhotoValues(2) = skWinConXml.GetXmlAttrbute(nod, "value")
                    Case Is = (FXPhotoKeys(3))
                        strElement = strElement & FXPhotoKeys(3) & "=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                        FXPhotoValues(3) = skWinConXml.GetXmlAttrbute(nod, "value")
                    Case Is = (FXPhotoKeys(4))
                        strElement = strElement & FXPhotoKeys(4) & "=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                        FXPhotoValues(4) = skWinConXml.GetXmlAttrbute(nod, "value")
                    Case Is = ("写真タイトル")
                        strElement = strElement & "PhotoTitle=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("工種区分予備")
                        strElement = strElement & "工種区分予備=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("撮影箇所")
                        strElement = strElement & "撮影箇所=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("撮影年月日")
                        strElement = strElement & "撮影年月日=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("代表写真")
                        strElement = strElement & "daihyo=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("提出頻度写真")
                        strElement = strElement & "提出頻度写真=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("施工管理値")
                        strElement = strElement & "施工管理値=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("請負者説明文")
                        strElement = strElement & "請負者説明文=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("写真ファイルサイズ")
                        strElement = strElement & "filesize=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("参考図")
                        Dim FukaElement As String = ""
                        ' The figure's pairs go into their own string and are held back, so they
                        ' are emitted only after the photo record has its ID.
                        Photo_FX_Fuka(nodx, FukaElement)
                        Photo_Zumen_elements(Photo_Zumen_elements.Count - 1) = FukaElement
                        ReDim Preserve Photo_Zumen_elements(Photo_Zumen_elements.Count)
                    Case Is = ("写真ファイルパス") '文字列型の場合は空白なので、何も取得する値がない
                    Case Else
                        ' An unrecognised name shows one message box per child, and the walk then
                        ' continues with the next sibling.
                        MessageBox.Show("予期しないノード" & atr.Trim.ToLower & "があります")
                End Select
                nodx = nodx.NextSibling
            End While
            '配列化工種の工種発注者指定が連続するとnull参照になるため以下で空白に置き換え
            For i As Integer = 0 To FXPhotoValues.Count - 1
                skStringMath.XmlKinshiMojiChikan(FXPhotoValues(i))
            Next
            Dim Elementpath As String = "写真/" & FXPhotoValues(0)
            ' Index 0 never inherits. Each later empty level copies the one before it, so
            ' {"A","B","","D",""} gives the path 写真/A/B/B/D/D.
            For i As Integer = 1 To FXPhotoValues.Count - 1
                If FXPhotoValues(i) = "" Then
                    FXPhotoValues(i) = FXPhotoValues(i - 1)
                End If
                Elementpath = Elementpath & "/" & FXPhotoValues(i)
            Next
            ' The record is ID, a "FileName(JapaneseName)" label, a "FileName(Title)" label, the
            ' tree path, and then all collected pairs plus fixed keys. The right side is evaluated
            ' before the assignment, so PrmGet still reads the pairs collected above. Example: ID
            ' 7, P1.JPG and title T give "7,P1.JPG(…):P1.JPG(T):写真/A/…:…;データ区分=FI写真".
            strElement = intRecCnt & "," & skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "FileNameJ_Cal") & "):" &
                skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "PhotoTitle") & "):" & Elementpath &
                ":" & strElement & "filepath=" & strFilePath & ";fileDrive=" & strFileDrive & ";ID=" & intRecCnt & ";check=false;OrgFileName=" & strOrgFileName & ";データ区分=FI写真"
            ' Counting on here means the attachment records take the IDs directly after the
            ' photo's.
            intRecCnt = intRecCnt + 1
            ' Attachments go under a path ending in the photo's own "FileName(Title)" node, so
            ' they sit below the photo in the tree. The rebuilt strElement still contains the
            ' pairs, so PrmGet works here too.
            Dim strZumenElementPath As String = Elementpath & "/" & skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "PhotoTitle") & ")"
            For i As Integer = 0 To Photo_Zumen_elements.Count - 2
                Dim strFukaPath As String = skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "filepath")
                ' The string from Photo_FX_Fuka ends without a semicolon, which is why the
                ' appended ";参考図=1" begins with one.
                Dim strFukaElement As String = skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaFname") & "(" & skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaFnameJ") & "):" &
                               skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaFname") & "(" & skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaTitle") & "):" & strZumenElementPath & ":" & Photo_Zumen_elements(i) & ";参考図=1;daihyo=0;ID=" & intRecCnt & ";check=false;データ区分=FI写真_参考図"
                ' This separator must match exactly the one dt_FX_toStr splits on.
                strElement = strElement & "[改行]" & vbCr & "[改行]" & intRecCnt & "," & strFukaElement
                intRecCnt = intRecCnt + 1
            Next
        End If
    End Sub
#End Region

#Region "FI生成 写真ノード　付加情報処理"
    ''' <summary>
    ''' Collects one 参考図 element's pairs into strElement and ends with FilePath and FileDrive from
    ''' FX_FilePathBunkatu. If the node has no children, strElement is returned as it was passed.
    ''' </summary>
    Private Sub Photo_FX_Fuka(nodx As Xml.XmlNode,
                         ByRef strElement As String)
        '前段　ファイルパスとドライブとファイル名に分割
        Dim strFileDrive As String = ""
        Dim strFilePath As String = ""
        Dim strOrgFileName As String = ""
        FX_FilePathBunkatu(nodx, strFileDrive, strFilePath, strOrgFileName)


        '尤も、後継すべき要素はないので以下で対応できる。
        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Dim nod As Xml.XmlElement
            Dim atr As String
            Dim prm As String
            While Not IsNothing(nodx)
                nod = nodx
                atr = skWinConXml.GetXmlAttrbute(nod, "name")
                prm = atr.Trim.ToLower
                '各サブノードによる処理分岐
                Select Case prm
                    Case Is = ("参考図ファイル名")
                        strElement = strElement & "FukaFname=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("参考図ファイル日本語名")
                        strElement = strElement & "FukaFnameJ=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("参考図タイトル")
                        strElement = strElement & "FukaTitle=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("付加情報予備")
                        strElement = strElement & "付加情報予備=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("参考図サイズ")
                        strElement = strElement & "filesize=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("参考図パス") '文字列型の場合は空白なので、何も取得する値がない
                    Case Is = ("対応写真") '文字列型の場合は空白なので、何も取得する値がない
                    Case Else
                        MessageBox.Show("予期しないノード" & atr.Trim.ToLower & "があります")
                End Select
                nodx = nodx.NextSibling
            End While
            ' No trailing semicolon is added, because the caller appends its own ";"-led keys.
            strElement = strElement & "FilePath=" & strFilePath & ";FileDrive=" & strFileDrive

        End If

    End Sub

#End Region

#Region "FI生成　図面ノード再帰処理"
    ''' <summary>
    ''' Walks the children of nodx. Each 図面データ becomes records appended to strElements, while a 図面階層
    ''' adds its name to strNodePath and is recursed into. intRecCnt is local, so IDs start at 0 in
    ''' every call and continue across the 図面データ siblings handled in that call.
    ''' </summary>
    Private Sub Zumen_FX_XmlAnalysis(ByRef strElements As String,
                                     nodx As Xml.XmlNode, ByRef strNodePath As String)
        Dim intRecCnt As Integer
        Dim strElement As String
        'mainルーチン　再帰処理　ノードの叩き
        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            While Not IsNothing(nodx)
                ' The first space-separated token of the element name chooses the branch.
                Dim atr As String() = Split(nodx.Name.Trim, " ")
                Dim nod As Xml.XmlElement
                Dim prm As String = atr(0).Trim
                '各ノードによる処理分岐
                '該当ノードによる処理分岐
                Select Case prm
                    Case Is = "図面データ"
                        strElement = ""
                        Zumen_FX_Node(nodx, strElement, intRecCnt, strNodePath) '工種管内の必要な処理と、再帰呼び出しの準備処理。
                        ' The first record is stored bare, so the joined text never begins with
                        ' the separator.
                        If strElements.Length = 0 Then
                            strElements = strElement
                        Else
                            strElements = strElements & "[改行]" & vbCr & "[改行]" & strElement
                        End If
                        nodx = nodx.NextSibling
                    Case Is = "図面階層"
                        nod = nodx
                        ' For example, a path "/A" and a hierarchy named B become "/A/B" for
                        ' everything inside that element.
                        strNodePath = strNodePath & "/" & skWinConXml.GetXmlAttrbute(nod, "name")
                        Zumen_FX_XmlAnalysis(strElements, nodx, strNodePath)
                        ' strNodePath is shared ByRef with the recursive call, so the path is cut
                        ' back with ParentPath before returning to the level above.
                        strNodePath = skWinConTV.ParentPath(strNodePath)
                        ' The walk then continues with the siblings after this 図面階層 element.
                        nodx = nodx.NextSibling
                    Case Else
                        nodx = nodx.NextSibling
                End Select
            End While

        End If
    End Sub
#End Region

#Region "FI生成 図面メインノード　"
    ''' <summary>
    ''' Works like the photo node, but the tree path is strNodePath as given, the title slot comes
    ''' from 対象工種-数値, and attachments come from ラスター children. Records are tagged FI図面 and FI図面_ラスタ,
    ''' and raster records carry no daihyo key.
    ''' </summary>
    Private Sub Zumen_FX_Node(nodx As Xml.XmlNode,
                         ByRef strElement As String,
                         ByRef intRecCnt As Integer,
                         ByRef strNodePath As String)
        '前提条件：従って必ずファイルパスとファイル名の要素を持つことになる。
        Dim Photo_Zumen_elements(0) As String
        Dim strFileDrive As String = ""
        Dim strFilePath As String = ""
        Dim strOrgFileName As String = ""

        '前段　ファイルパスとドライブとファイル名に分割
        FX_FilePathBunkatu(nodx, strFileDrive, strFilePath, strOrgFileName)

        '尤も、後継すべき要素はないので以下で対応できる。
        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Dim nod As Xml.XmlElement
            Dim atr As String
            Dim prm As String
            While Not IsNothing(nodx)
                nod = nodx
                atr = skWinConXml.GetXmlAttrbute(nod, "name")
                prm = atr.Trim.ToLower
                '各サブノードによる処理分岐
                Select Case prm
                    Case Is = ("図面名")
                        strElement = strElement & "FileNameJ_Cal=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("図面ファイル名")
                        strElement = strElement & "FileName_Cal=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("作成者名")
                        strElement = strElement & "作成者名=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("図面ファイル作成ソフトウェア名")
                        strElement = strElement & "図面ファイル作成ソフトウェア名=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("縮尺")
                        strElement = strElement & "縮尺=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("図面番号")
                        strElement = strElement & "図面番号=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("対象工種-数値")
                        ' Stored under PhotoTitle so the shared label code below uses it as the
                        ' title.
                        strElement = strElement & "PhotoTitle=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("格納サブフォルダ")
                        strElement = strElement & "格納サブフォルダ=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("測地系")
                        strElement = strElement & "測地系=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("基準点情報緯度")
                        strElement = strElement & "基準点情報緯度=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("基準点情報経度")
                        strElement = strElement & "基準点情報経度=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("ファイルサイズ")
                        strElement = strElement & "filesize=" & skWinConXml.GetXmlAttrbute(nod, "value") & ";"
                    Case Is = ("ラスター")
                        Dim FukaElement As String = ""
                        Zumen_FX_Fuka(nodx, FukaElement)
                        ' Same spare-slot growth as in the photo node: n rasters leave an array of
                        ' length n + 1.
                        Photo_Zumen_elements(Photo_Zumen_elements.Count - 1) = FukaElement
                        ReDim Preserve Photo_Zumen_elements(Photo_Zumen_elements.Count)
                    Case Is = ("パス") '文字列型の場合は空白なので、何も取得する値がない
                    Case Else
                        MessageBox.Show("予期しないノード" & atr.Trim.ToLower & "があります")
                End Select
                nodx = nodx.NextSibling
            End While
            ' Example: ID 0, file D1.P21, 図面名 N, 対象工種-数値 V and path "/A" give
            ' "0,D1.P21(N):D1.P21(V):/A:…;データ区分=FI図面".
            strElement = intRecCnt & "," & skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "FileNameJ_Cal") & "):" &
                skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "PhotoTitle") & "):" & strNodePath &
                ":" & strElement & "filepath=" & strFilePath & ";fileDrive=" & strFileDrive & ";ID=" & intRecCnt & ";check=false;OrgFileName=" & strOrgFileName & ";データ区分=FI図面"
            intRecCnt = intRecCnt + 1
            ' Rasters are placed under the drawing's own "FileName(Title)" node.
            Dim strZumenElementPath As String = strNodePath & "/" & skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "PhotoTitle") & ")"
            For i As Integer = 0 To Photo_Zumen_elements.Count - 2
                Dim strFukaPath As String = skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "filepath")
                Dim strFukaElement As String = skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaFname") & "(" & skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaFnameJ") & "):" &
                               skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaFname") & "(" & skTreeviewClass.PrmGet(Photo_Zumen_elements(i), "FukaTitle") & "):" & strZumenElementPath & ":" & Photo_Zumen_elements(i) & ";参考図=1;ID=" & intRecCnt & ";check=false;データ区分=FI図面_ラスタ"
                strElement = strElement & "[改行]" & vbCr & "[改行]" & intRecCnt & "," & strFukaElement
                intRecCnt = intRecCnt + 1
            Next
            'fx形式文字列生成
        End If
    End Sub
#End Region

#Region "FI生成 図面ノード　ラスタ付加情報処理"
    ''' <summary>
    ''' Reads no child elements. The three name keys are all set to the original file name, so a
    ''' raster R1.TIF is labelled "R1.TIF(R1.TIF):R1.TIF(R1.TIF)".
    ''' </summary>
    Private Sub Zumen_FX_Fuka(nodx As Xml.XmlNode,
                         ByRef strElement As String)
        '前段　ファイルパスとドライブとファイル名に分割
        Dim strFileDrive As String = ""
        Dim strFilePath As String = ""
        Dim strOrgFileName As String = ""
        FX_FilePathBunkatu(nodx, strFileDrive, strFilePath, strOrgFileName)


        'fx形式文字列生成
        strElement = strElement & "FilePath=" & strFilePath & ";FileDrive=" & strFileDrive & ";FukaFname=" & strOrgFileName & ";FukaFnameJ=" & strOrgFileName & ";FukaTitle=" & strOrgFileName
    End Sub

#End Region

#Region "FI生成　DataTableからfx形式文字列への変換　写真"
    ''' <summary>
    ''' Converts photo rows and then drawing rows. One count variable is passed to both analyses,
    ''' progress is shown only for photos, and the dialog is closed at the end.
    ''' </summary>
    Public Function dt_FX_toStr(ds As DataSet_FI, ByRef strDic As String()) As DialogResult
        Dim count As Integer
        Dim strAllElement As String = ""
        Dim strBetsuElement As String = "写真/写真"
        Dim dt As System.Data.DataTable
        Dim drs As System.Data.OrderedEnumerableRowCollection(Of DataRow)
        dt = ds.Table_Photo
        ' Keeps the photo rows (Kubun 1) in ID1 order; each one's attribute and drawing rows are
        ' read under it by Photo_FX_dtAnalysis.
        drs = From dr In dt
            Where dr.Item("Kubun") = 1
        Order By dr.Item("ID1")
        '進行ダイアログ表示
        fxFrmPrg.ProgressMax = drs.Count
        fxFrmPrg.ProgressMin = 0
        fxFrmPrg.Visible = True
        fxFrmPrg.TopMost = True
        Dim i As Integer = 0
        For Each row As DataRow In drs
            i += 1
            ' Abort is checked before each row, so records built before the abort are kept. The
            ' drawing pass below still runs afterwards.
            If fxFrmPrg.IsAborting Then
                Exit For
            End If
            fxFrmPrg.ProgressValue = i
            ' The first five columns are joined as the progress text.
            fxFrmPrg.ProgressMsg = row.Item(0) & row.Item(1) & row.Item(2) & row.Item(3) & row.Item(4)
            ' DoEvents lets the dialog repaint and register an abort while this loop holds the UI
            ' thread.
            Application.DoEvents()
            Dim strElement As String = ""
            Photo_FX_dtAnalysis(dt, strElement, row, count, strBetsuElement)
            If strAllElement.Length = 0 Then
                strAllElement = strElement
            Else
                strAllElement = strAllElement & "[改行]" & vbCr & "[改行]" & strElement
            End If
        Next
        strBetsuElement = "図面/図面"
        dt = ds.Table_Drawing
        ' The top level rows; Zumen_FX_dt_Meisai_Analysis walks down from them.
        drs = From dr In dt
            Where dr.Item("ParentID") = 0
        Order By dr.Item("ID1")
        ' When no drawing row passes the filter, an empty table with the same columns is used.
        Dim dt_zumen As System.Data.DataTable = If(drs.Any(), drs.CopyToDataTable, dt.Clone)
        ' Hands over both the full drawing table and the filtered, sorted copy, together with the
        ' shared count and the 図面/図面 prefix.
        Zumen_FX_dt_Meisai_Analysis(dt, strAllElement, dt_zumen, count, strBetsuElement)
        ' Splitting on the separator gives one array entry per record. An empty accumulation
        ' yields a single empty entry.
        Dim strPicElements() As String = Split(strAllElement, "[改行]" & vbCr & "[改行]")
        strDic = strPicElements
        fxFrmPrg.Close()
        fxFrmPrg.Dispose()
        ' Returns Abort when the run was stopped; otherwise whatever result the dialog holds.
        Return fxFrmPrg.DialogResult

End Function

#End Region

#Region "FI生成　DataTableからfx形式文字列への変換　複数選択"
    ''' <summary>
    ''' Converts only the photo table. Progress updates every 10 rows, the loop stops on a user
    ''' abort or when the per-row analysis returns Abort, and the dialog is closed and disposed at
    ''' the end.
    ''' </summary>
    Public Function dt_FX_toStr(ds As DataSet_FJ, ByRef strDic As String()) As DialogResult
        Dim strAllElement As String = ""
        Dim strBetsuElement As String = "写真/写真"
        Dim dt As System.Data.DataTable
        Dim drs As System.Data.OrderedEnumerableRowCollection(Of DataRow)
        dt = ds.Table_Photo
        drs = From dr In dt
            Where dr.Item("Kubun") = 1
        Order By dr.Item("ID1")

        '進行ダイアログ表示
        fxFrmPrg.ProgressMax = drs.Count
        fxFrmPrg.ProgressMin = 0
        fxFrmPrg.MainMsg = "写真情報を読み込んでいます"
        fxFrmPrg.Visible = True
        fxFrmPrg.TopMost = True
        Dim i As Integer = 0
        For Each row As DataRow In drs
            i += 1
            If fxFrmPrg.IsAborting Then
                Exit For
            End If
            ' Updates every tenth row only, which limits repainting and DoEvents calls on large
            ' tables.
            If i Mod 10 = 0 Then
                fxFrmPrg.ProgressValue = i
                fxFrmPrg.SubMsg = row.Item(5)
                ' Example: row 30 of 120 gives Int(0.25 * 100), shown as "25%".
                fxFrmPrg.ProgressMsg = Int(i / drs.Count * 100) & "%"
                Application.DoEvents()
            End If
            Dim strElement As String = ""
            Dim count As Integer
            ' An abort from the analysis is copied onto the dialog, so the final message and the
            ' return value both report it.
            If Photo_FX_dtAnalysis(dt, strElement, row, count, strBetsuElement) = DialogResult.Abort Then
                fxFrmPrg.DialogResult = DialogResult.Abort
                Exit For
            End If
            If strAllElement.Length = 0 Then
                strAllElement = strElement
            Else
                strAllElement = strAllElement & "[改行]" & vbCr & "[改行]" & strElement
            End If

            '進行ダイアログ更新
            fxFrmPrg.PerformStep()
        Next
        Dim strPicElements() As String = Split(strAllElement, "[改行]" & vbCr & "[改行]")
        ' Only Abort shows the interrupted message; any other result counts as complete.
        If fxFrmPrg.DialogResult = DialogResult.Abort Then
            fxFrmPrg.MainMsg = "処理を中断しました。"
        Else
            fxFrmPrg.SubMsg = "処理を完了しました。"
            fxFrmPrg.ProgressMsg = "100%"
        End If
        Application.DoEvents()
        ' Pausing 100 ms keeps the final message visible before the form closes.
        System.Threading.Thread.Sleep(100)
        fxFrmPrg.Close()
        fxFrmPrg.Dispose()
        strDic = strPicElements
        ' Returns Abort when the run was stopped by the analysis; otherwise whatever result the
        ' dialog holds.
        Return fxFrmPrg.DialogResult
    End Function

#End Region
End Class
End Namespace
