Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Imports SkClasses.Common

Namespace FX
Partial Public Class skTreeviewClaClass

    ''' <summary>
    ''' Walks a drawing hierarchy recursively. kubun 0 rows act as folders whose Meisyo is appended
    ''' to the node path, and kubun 1 rows are full entries built by Zumen_FX_dtAnalysis. Every
    ''' entry is appended to strElements, and intRecCnt is shared by reference so numbering
    ''' continues across the whole walk.
    ''' </summary>
    Private Sub Zumen_FX_dt_Meisai_Analysis(ByVal dtOrg As System.Data.DataTable _
                                            , ByRef strElements As String _
                                            , ByRef dt As System.Data.DataTable _
                                            , ByRef intRecCnt As Integer _
                                            , ByVal strNodePath As String)
        For rCnt As Integer = 0 To (dt.Rows.Count - 1)
            Dim id1 As Integer = dt.Rows(rCnt)("ID1")
            Select Case dt.Rows(rCnt)("kubun")
                Case 0
                    ' Collects every row in the full table whose ParentID is this folder's ID1,
                    ' other than the folder itself, which can be its own parent (the top row "選択データ"),
                    ' with kubun ascending, and makes them the next level of the recursion.
                    Dim wd = From d In dtOrg _
                                Where d("ParentID") = id1 And d("ID1") <> id1 _
                                Order By d("kubun")
                    If wd.Count > 0 Then
                        Dim dtNew As DataTable = wd.CopyToDataTable
                        Me.Zumen_FX_dt_Meisai_Analysis(dtOrg, strElements, dtNew, intRecCnt, strNodePath & "/" & dt.Rows(rCnt)("Meisyo"))
                    End If
                Case 1
                    Dim strMeisaiElement As String
                    strMeisaiElement = ""
                    Call Me.Zumen_FX_dtAnalysis(dtOrg, strMeisaiElement, dt.Rows(rCnt), intRecCnt, strNodePath)
                    If strElements.Length = 0 Then
                        strElements = strMeisaiElement
                    Else
                        ' Entries are joined with "[改行]", a carriage return, then "[改行]". The same
                        ' separator is used for photo and reference-drawing entries.
                        strElements += "[改行]" & vbCr & "[改行]" & strMeisaiElement
                    End If
                Case 2
                    ' The kubun values 2, 3 and any others are not expected at this level, so the
                    ' code stops in an attached debugger.
                    System.Diagnostics.Debugger.Break()
                Case 3
                    System.Diagnostics.Debugger.Break()
                Case Else
                    System.Diagnostics.Debugger.Break()
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Turns one photo record into tree entries. All rows whose ParentID is the photo's ID1 are read. kubun 2
    ''' rows become key=value; pairs and fill the classification values. kubun 3 rows each yield a
    ''' reference-drawing fragment. The result is the photo entry followed by one leaf entry per
    ''' drawing, and intRecCnt advances once for each. Returns Abort after a message if no rows
    ''' match, otherwise OK.
    ''' </summary>
    Protected Function Photo_FX_dtAnalysis(ByVal dt As System.Data.DataTable _
                , ByRef strElement As String _
                , ByVal dtProw As DataRow _
                , ByRef intRecCnt As Integer _
                , ByVal strNodePath As String) As System.Windows.Forms.DialogResult

        Dim id1 As Integer = dtProw("ID1")

        Dim dic As System.Collections.Generic.Dictionary(Of String, String)
        ' Photo_FX_dt matches these dataName values and stores each one's DataValue at the same
        ' index in strBunruiAtai; that order is the node path's level order.
        Dim strBunrui() As String = {"写真-大分類", "写真区分", "工種", "種別", "細別"}
        Dim strBunruiAtai() As String = {"", "", "", "", ""}
        ' Grows by one after each drawing is stored, so its last slot is always empty. The leaf
        ' loop therefore stops at Count - 2.
        Dim strFukasenHenkou(0) As String

        Dim gcnt1, gcnt2, gcnt3 As Integer
        Dim strFileDrive As String = ""
        Dim filePath As String = ""
        Dim OrgFileName As String = ""

        ' The drive, path and original file name written into the photo entry come from this call
        ' on the photo row.
        Call FX_FilePathBunkatu(dtProw, strFileDrive, filePath, OrgFileName)

        Dim wd = From d In dt _
                Where d("ParentID") = id1 _
                Order By d("kubun")
        If wd.Count = 0 Then
            MessageBox.Show("要素が見つかりません。" & vbCrLf & _
                            "指定したデータに要素が1つもないかまたは、データが破損している可能性があります。" & vbCrLf & _
                            "処理を中止します。")
            Return DialogResult.Abort
        End If

        Me.m_time(6, 0) = System.DateTime.Now

        For Each row As DataRow In wd
            Select Case row("kubun")
                Case 2  '写真管理
                    Me.m_time(1, 0) = System.DateTime.Now

                    Me.Photo_FX_dt(row, strElement, intRecCnt, strBunrui, strBunruiAtai)

                    Me.m_time(1, 1) = System.DateTime.Now
                    Me.m_timeSpan(1) = Me.m_timeSpan(1) + (m_time(1, 1) - m_time(1, 0)).TotalMilliseconds

                Case 3
                    Dim strFukaWork As String = ""
                    Me.Photo_FX_dtFuka(row, strFukaWork, dt)
                    ' Example: two drawings leave this array at length 3, with indices 0 and 1
                    ' filled.
                    strFukasenHenkou(strFukasenHenkou.Count - 1) = strFukaWork
                    ReDim Preserve strFukasenHenkou(strFukasenHenkou.Count)

                Case 4
                    MessageBox.Show("読込データセット不正" & _
                                    " ID1=" & row("ID1") & _
                                    row("kubun"))
                Case Else
                    MessageBox.Show("読込データセット不正" & _
                                    " ID1=" & row("ID1"))
            End Select

        Next


        For gcnt1 = 0 To strBunruiAtai.Count - 1
            Call Me.skStringMath.XmlKinshiMojiChikan(strBunruiAtai(gcnt1))
        Next

        ' Empty levels inherit the level above. For example, {"A","B","","D",""} gives
        ' "/A/B/B/D/D".
        strNodePath += "/" & strBunruiAtai(0)
        For gcnt2 = 1 To strBunruiAtai.Count - 1
            If strBunruiAtai(gcnt2) = "" Then strBunruiAtai(gcnt2) = strBunruiAtai(gcnt2 - 1)
            strNodePath += "/" & strBunruiAtai(gcnt2)
        Next

        dic = New System.Collections.Generic.Dictionary(Of String, String)
        dic.Add("FileName_Cal", OrgFileName)

        ' Substring needs strElement to be non-empty here. That means at least one kubun 2 row
        ' must have added text; otherwise the start index of -1 throws.
        If strElement.Substring(Len(strElement) - 1, 1) = ";" Then
            strElement = strElement.Substring(0, Len(strElement) - 1)
        End If

        'スプレッドタグ
        strElement = Me.skStringData.PrmSet(strElement, dic) & ";"

        ' Entry layout: "count,name(Japanese name):name(title):node path:" followed by the
        ' key=value; pairs and file metadata. For example, with a count of 5 the entry starts
        ' "5,P0001.JPG(...):P0001.JPG(...):/A/B/B/D/D:".
        strElement = intRecCnt & "," & _
        skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "FileNameJ_Cal") & "):" & _
        skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "PhotoTitle") & "):" & _
        strNodePath & ":" & _
        strElement & _
        "filepath=" & filePath & ";" & _
        "fileDrive=" & strFileDrive & ";" & _
        "ID=" & intRecCnt & ";" & _
        "check=false;" & _
        "OrgFileName=" & OrgFileName & ";" & _
        "データ区分=FI写真"

        ' The count is incremented after the photo entry so each drawing leaf gets the next
        ' number.
        intRecCnt += 1

        Dim strFuka As String
        Dim strTitle As String

        ' The photo's own node becomes the parent path for its reference-drawing leaves.
        strTitle = strNodePath & "/" & _
                    skTreeviewClass.PrmGet(strElement, "FileName_Cal") & "(" & skTreeviewClass.PrmGet(strElement, "PhotoTitle") & ")"

        'リーフノード
        For gcnt3 = 0 To strFukasenHenkou.Count - 2
            filePath = skTreeviewClass.PrmGet(strFukasenHenkou(gcnt3), "filepath")
            ' Each leaf uses the same "name(Japanese name):name(title):path:" layout, tagged 参考図=1
            ' and daihyo=0. The fragment has no trailing semicolon, so the fixed pairs start with
            ' ";".
            strFuka = skTreeviewClass.PrmGet(strFukasenHenkou(gcnt3), "FukaFname") & "(" & skTreeviewClass.PrmGet(strFukasenHenkou(gcnt3), "FukaFnameJ") & "):" & _
                        skTreeviewClass.PrmGet(strFukasenHenkou(gcnt3), "FukaFname") & "(" & skTreeviewClass.PrmGet(strFukasenHenkou(gcnt3), "FukaTitle") & "):" & _
                        strTitle & ":" & _
                        strFukasenHenkou(gcnt3) & _
                            ";参考図=1" & _
                            ";daihyo=0" & _
                            ";ID=" & intRecCnt & _
                            ";check=false" & _
                            ";データ区分=FI写真_参考図"

            strElement += "[改行]" & vbCr & "[改行]" & intRecCnt & "," & strFuka
            intRecCnt += 1
        Next


        Return DialogResult.OK
    End Function

    ''' <summary>
    ''' Maps one attribute row to a parameter key and appends "key=value;" to strElement. The value
    ''' is passed through XmlKinshiMojiChikan first. Classification rows also store their raw
    ''' DataValue in strBunruiAtai.
    ''' </summary>
    Private Sub Photo_FX_dt(ByVal row As DataRow _
                    , ByRef strElement As String _
                    , ByRef intRecCnt As Integer _
                    , ByVal strBunrui() As String _
                    , ByRef strBunruiAtai() As String)


        Select Case row("dataName").Trim.ToLower
            Case "シリアル番号"
                strElement &= "シリアル番号"
            Case "写真ファイル名"
                strElement &= "FileName_Cal"
            Case "写真ファイル日本語名"
                strElement &= "FileNameJ_Cal"
            Case "メディア番号"
                strElement &= "PhotoMedia"

            ' Cases are tested in order and the first match wins, so these variable cases compare
            ' against the strBunrui names.
            Case strBunrui(0)
                strElement &= strBunrui(0)
                strBunruiAtai(0) = row("DataValue")
            Case strBunrui(1)
                strElement = strElement & strBunrui(1)
                strBunruiAtai(1) = row("DataValue")
            Case strBunrui(2)
                strElement = strElement & strBunrui(2)
                strBunruiAtai(2) = row("DataValue")
            Case strBunrui(3)
                strElement = strElement & strBunrui(3)
                strBunruiAtai(3) = row("DataValue")
            Case strBunrui(4)
                strElement = strElement & strBunrui(4)
                strBunruiAtai(4) = row("DataValue")

            Case "写真タイトル"
                strElement = strElement & "PhotoTitle"
            Case "工種区分予備"
                strElement = strElement & "工種区分予備"
            Case "撮影箇所"
                strElement = strElement & "撮影箇所"
            Case "撮影年月日"
                strElement = strElement & "撮影年月日"
            Case "代表写真"
                strElement = strElement & "daihyo"
            Case "提出頻度写真"
                strElement = strElement & "提出頻度写真"
            Case "施工管理値"
                strElement = strElement & "施工管理値"
            Case "請負者説明文"
                strElement = strElement & "請負者説明文"
            Case "写真ファイルサイズ"
                strElement = strElement & "filesize"

            Case "参考図"
                MessageBox.Show("予期しないノード" & row("dataName").Trim.ToLower & "があります")
            ' The path row adds nothing here; the file location comes from FX_FilePathBunkatu
            ' instead.
            Case "写真ファイルパス"
            Case Else
                '工種区分予備のバグ対応
                If Left(row("dataName").ToString, 6).Trim.ToLower = "工種区分予備".Trim.ToLower Then
                    strElement &= row("dataName").Trim.ToLower
                Else
                    MessageBox.Show("予期しないノード" & row("dataName").Trim.ToLower & "があります")
                End If

        End Select
        ' InStr returns 0 only when dataName is not a substring of this list. So "参考図" and
        ' "写真ファイルパス" get no "=value;", and neither do shorter substrings such as "図" or an empty
        ' name.
        If InStr("参考図 写真ファイルパス", row("dataName").Trim.ToLower) = 0 Then _
                strElement &= "=" & Me.skStringMath.XmlKinshiMojiChikan(row("DataValue")) & ";"

    End Sub

    ''' <summary>
    ''' Builds one reference drawing's fragment from every row in dt whose ParentID is the drawing's ID1. It
    ''' appends key=value; pairs, then FilePath and FileDrive, and the fragment ends without a
    ''' semicolon.
    ''' </summary>
    Private Sub Photo_FX_dtFuka(ByVal dtProw As DataRow _
                , ByRef strElement As String _
                , ByVal dt As System.Data.DataTable)
        Dim id1 As Integer = dtProw("ID1")

        Dim strFileName As String = ""
        Dim strFileDrive As String = ""
        Dim OrgFileName As String = ""
        Call FX_FilePathBunkatu(dtProw, strFileDrive, strFileName, OrgFileName)


        Dim wd = From d In dt _
                Where d("ParentID") = id1 _
                Order By d("kubun")

        For Each row As DataRow In wd
            Select Case row("dataName").Trim.ToLower
                Case "参考図ファイル名"
                    strElement &= "FukaFname"
                Case "参考図ファイル日本語名"
                    strElement &= "FukaFnameJ"
                Case "参考図タイトル"
                    strElement &= "FukaTitle"
                Case "付加情報予備"
                    strElement &= "付加情報予備"
                Case "参考図サイズ"
                    strElement &= "filesize"
                Case "参考図パス"
                Case "対応写真"
                Case Else
                    MessageBox.Show("予期しないノード" & row("dataName").Trim.ToLower & "があります")
            End Select
            ' The path and matching-photo rows add no value, just as in Photo_FX_dt.
            If InStr("参考図パス 対応写真", row("dataName").Trim.ToLower) = 0 Then _
                    strElement &= "=" & Me.skStringMath.XmlKinshiMojiChikan(row("DataValue")) & ";"

        Next
        strElement &= "FilePath=" & strFileName & _
                        ";FileDrive=" & strFileDrive

    End Sub

End Class
End Namespace
