Namespace FX
Public Class DataManager_FJ
    Inherits DataManager


    ''' <summary>
    ''' Names of the four reference-drawing properties, in the order that maps them onto draft
    ''' columns DCol2 to DCol5 in DataRead, where each name becomes the DataName of a Kubun 4 row.
    ''' </summary>
    Protected _DraftPropertyList As List(Of String)
    Protected ads_DataSet_FJ As DataSet_FJ



    ''' <summary>
    ''' Sets the system ID to "FJ", creates the dataset that DataRead fills and returns, and builds
    ''' the fixed draft property name list.
    ''' </summary>
    Sub New()

        MyBase.New()
        str_SystemID = "FJ"
        ads_DataSet_FJ = New DataSet_FJ
        _DraftPropertyList = New List(Of String)
        With _DraftPropertyList
            .Add("参考図ファイル名")
            .Add("参考図ファイル日本語名")
            .Add("参考図タイトル")
            .Add("付加情報予備")
        End With

    End Sub

    ''' <summary>
    ''' Reads the album path from the "データベースパス" entry of the dictionary, defaulting to an empty
    ''' string, and passes it to the path-based overload.
    ''' </summary>
    Public Overrides Function DataRead(ByRef ds As DataSet, ByRef dic As Dictionary(Of String, Object)) As Boolean

        Try
            Dim strFilePath As String = cls_DicSyori.ValueGet(dic, "データベースパス", "")
            Return DataRead(ds, strFilePath)
        Catch ex As Exception
            Throw
        End Try


    End Function


    ''' <summary>
    ''' Flattens the album's photos and their reference drawings into Table_Photo as a tree: Kubun 1
    ''' is a photo, 2 is a photo property, 3 is a drawing, and 4 is a drawing property. Each child
    ''' row's ParentID is the ID1 of its photo or drawing row.
    ''' </summary>
    Protected Overloads Function DataRead(ByRef ds As DataSet, strFilePath As String) As Boolean

        ' The empty namespace means the element names below only match elements that have no
        ' namespace.
        Dim nsDocument As XNamespace = XNamespace.Get("")
        Dim nameAlbumPropertyList As XName = nsDocument.GetName("AlbumPropertyList")
        Dim nameCalStudioAlbum As XName = nsDocument.GetName("CalStudioAlbum")
        Dim namePhotoPropertyList As XName = nsDocument.GetName("PhotoPropertyList")

        Dim xDoc As New XDocument
        Dim ls_PhotoPropertyKey As New List(Of String)
        Dim ls_DraftPropertyKey As New List(Of String)
        ' Offset from a photo property's position to its PCol column number; the version check
        ' below overwrites it.
        Dim i_ShotPropertify As Integer = 5
        ' Offset from a draft property's position to its DCol column number, so the first name
        ' reads DCol2.
        Dim i_DraftPropertify As Integer = 1

        Dim intID1 As Integer       '大項目
        Dim shtColIndex As Integer
        Dim intPhotoNo As Integer


        'プログレスバー用　テストコード
        Dim intProgressNo As Long = 0
        Dim intProgressNext As Long = 1000

        Dim dtStart As Date = Now
        'テストコード　ここまで

        Try

            xDoc = XDocumentGet(strFilePath)

            Dim strPhotoFolder As String = System.IO.Path.GetDirectoryName(strFilePath) & "\"
            Dim strFileTitlle As String = System.IO.Path.GetFileNameWithoutExtension(strFilePath)
            Dim strKoji As String = PropertyElementValueGet(xDoc.Descendants(nameAlbumPropertyList).First, "工事名称")
            Dim strCalStudioVersion As String = xDoc.Descendants(nameCalStudioAlbum).First.Attribute("TemplateName").Value
            ' The first attribute of the album element holds the version; only its part before the
            ' first dot is checked. For example, "11.2" gives 11, so the offset stays 5 and the
            ' first key reads PCol6; version 10 gives offset 4, so it reads PCol5.
            Dim strOrder As String = xDoc.Descendants(nameCalStudioAlbum).Attributes.First.Value

            If IsNumeric(strOrder.Split(New Char() {"."c})(0)) Then
                Select Case CInt(strOrder.Split(New Char() {"."c})(0))
                    Case 10
                        i_ShotPropertify = 4
                    Case 11
                        i_ShotPropertify = 5
                    Case Else
                        Throw New ApplicationException(String.Format("キャルスタジオVersion.{0}には対応していません。", strOrder))
                End Select
            Else
                Throw New ApplicationException(String.Format("キャルスタジオVersionの記述（{0}）が不正です。", strOrder))
            End If

            '値の一覧を作成
            Dim psosList As IEnumerable(Of XElement) = xDoc.Descendants(namePhotoPropertyList).Descendants("Property")

            ' When the album lists no photo property keys, the keys come from the template named
            ' by TemplateName, skipping its first five Property elements.
            If psosList.Count > 0 Then

                For Each elProperty As XElement In psosList
                    ls_PhotoPropertyKey.Add(elProperty.Attribute("Key").Value)
                Next elProperty

            Else
                ls_PhotoPropertyKey = YoryoListGet(strCalStudioVersion, 5)
            End If

            Dim ad_Table_Photo As New DataSet_FJTableAdapters.Table_PhotoTableAdapter
            ' Fill loads the rows already in Table_Photo, so new ID1 values continue after the
            ' last existing row.
            ad_Table_Photo.Fill(ads_DataSet_FJ.Table_Photo)

            Dim ad_Photot As New DataSet_FJTableAdapters.PHOTOTTableAdapter
            Dim dt_Photot As New DataSet_FJ.PHOTOTDataTable
            dt_Photot = ad_Photot.GetData

            Dim ad_DRAFTT As New DataSet_FJTableAdapters.DRAFTTTableAdapter
            Dim dt_DRAFTT As DataSet_FJ.DRAFTTDataTable = ad_DRAFTT.GetData
            Dim cls_SkDB As New SkClasses.Common.SkDB.SkDB

            ' The query is deferred, so it filters on whatever intPhotoNo holds each time it is
            ' enumerated; intPhotoNo must therefore be set to the current photo before this query
            ' is used.
            Dim rows_DraftR As EnumerableRowCollection(Of DataSet_FJ.DRAFTTRow) = From drPsos In dt_DRAFTT Where drPsos.PhotoNo = intPhotoNo

            For i As Integer = 0 To dt_Photot.Rows.Count - 1
                Dim rw_Photo As DataSet_FJ.PHOTOTRow
                rw_Photo = dt_Photot(i)

                ' Photo row: ParentID carries FolderNo and Line carries PListNo, and Path is the
                ' Photo subfolder beside the album (album.csa gives album.Files\Photo\). The call
                ' writes the new row's ID1 back into intID1.
                NewPhotoDataRowAdd(ads_DataSet_FJ.Table_Photo, intID1, 0, rw_Photo("FolderNo"), rw_Photo("PListNo"), 1, _
                                   rw_Photo("PhotoFileName"), strPhotoFolder & strFileTitlle & ".Files\Photo\", , )

                ' Keeps the photo's ID1 as the parent for its property rows, because each later
                ' add overwrites intID1.
                shtColIndex = intID1

                For j As Integer = 1 To ls_PhotoPropertyKey.Count
                    Dim strKey As String = ls_PhotoPropertyKey(j - 1)
                    Dim ColName As String = "PCol" & (j + i_ShotPropertify).ToString
                    Dim value As String

                    ' Both a missing column and a DBNull value give an empty string, so every key
                    ' still gets a row.
                    If dt_Photot.Columns.Contains(ColName) Then
                        If rw_Photo.IsNull(ColName) Then
                            value = ""
                        Else
                            value = rw_Photo(ColName).ToString()
                        End If
                    Else
                        value = ""
                    End If


                    NewPhotoDataRowAdd(ads_DataSet_FJ.Table_Photo, intID1, 0, shtColIndex, j, 2, _
                                       "", "", strKey, value)
                Next


                intPhotoNo = rw_Photo.PhotoNo

                ' Count re-runs the query with the photo number just assigned, and each
                ' rows_DraftR(j) below enumerates it again to reach position j.
                Dim intCount As Integer = rows_DraftR.Count

                For j As Integer = 0 To intCount - 1

                    ' Drawing row under the photo, numbered from 1, with the path pointing at the
                    ' Draft subfolder.
                    NewPhotoDataRowAdd(ads_DataSet_FJ.Table_Photo, intID1, 0, shtColIndex, j + 1, 3, _
                                       rows_DraftR(j)("DraftFileName"), strPhotoFolder & strFileTitlle & ".Files\Draft\", , )

                    ' The drawing's own ID1 becomes the parent of its four property rows.
                    Dim shtColumnIndex As Integer = intID1


                    For i2 As Integer = 1 To DraftPropertyList.Count
                        Dim strKey As String

                        strKey = DraftPropertyList(i2 - 1)

                        Dim ColName As String = "DCol" & (i2 + i_DraftPropertify).ToString
                        Dim value As String

                        If dt_DRAFTT.Columns.Contains(ColName) Then
                            If rows_DraftR(j).IsNull(ColName) Then
                                value = ""
                            Else
                                value = rows_DraftR(j)(ColName).ToString()
                            End If
                        Else
                            value = ""
                        End If

                        NewPhotoDataRowAdd(ads_DataSet_FJ.Table_Photo, intID1, 0, shtColumnIndex, i2, 4, _
                                           "", "", strKey, value)
                    Next

                    intProgressNo += 1

                Next

                intProgressNo += 1

                If intProgressNo > intProgressNext Then
                    intProgressNext += 1000
                End If


            Next


            ' ds is handed the class's own dataset, the one that holds the Table_Photo filled
            ' above.
            ds = ads_DataSet_FJ

            Return True

        Catch ex As Exception
            ' Every failure, including the version ApplicationException, reaches the caller
            ' wrapped under one generic read-error message.
            Throw New Exception("データ読み込みエラー", ex)
        End Try

    End Function

    Protected ReadOnly Property DraftPropertyList As List(Of String)
        Get
            Return _DraftPropertyList
        End Get
    End Property

    ''' <summary>
    ''' Returns the Value attribute of the first Property element under el whose Key equals strKey,
    ''' or an empty string when none matches.
    ''' </summary>
    Protected Function PropertyElementValueGet(el As XElement, strKey As String) As String
        ' Property is looked up in the root element's namespace, so the search matches however the
        ' document declares it.
        Dim nameproperty As XName = el.Document.Root.Name.Namespace.GetName("Property")

        Dim strValue As String = ""
        Dim els = From el1 In el.Descendants(nameproperty) _
            Where el1.Attribute("Key").Value = strKey

        Try
            If els.Count > 0 Then
                strValue = els(0).Attribute("Value").Value
            End If
        Catch ex As Exception
            Throw
        End Try

        Return strValue

    End Function


    ''' <summary>
    ''' Appends one Table_Photo row and returns its new ID1 through the ByRef intID1, which is how
    ''' DataRead learns the parent IDs for child rows.
    ''' </summary>
    Friend Sub NewPhotoDataRowAdd(ByRef tbl As DataSet_FJ.Table_PhotoDataTable, _
                                  ByRef intID1 As Integer, _
                                  intID2 As Integer, _
                                  intParentID As Integer, _
                                  intLine As Integer, _
                                  intKubun As Integer, _
                                  strMeisyo As String, _
                                  strPath As String, _
                                  Optional strDataName As String = "", _
                                  Optional strDataValue As String = "")


        Dim row As DataSet_FJ.Table_PhotoRow
        Try
            '新しい行の追加
            If tbl.Rows.Count = 0 Then
                intID1 = 1
            Else
                ' The next ID is the last row's ID1 plus one, which relies on rows being added in
                ' ascending ID order; an empty table starts at 1.
                intID1 = tbl(tbl.Rows.Count - 1).ID1 + 1
            End If

            row = tbl.NewRow()
            With row
                .Item("ID1") = intID1
                .Item("ID2") = intID2
                .Item("ParentID") = intParentID
                .Item("Line") = intLine
                .Item("Kubun") = intKubun
                .Item("Meisyo") = strMeisyo
                .Item("Path") = strPath
                .Item("DataName") = strDataName
                .Item("DataValue") = strDataValue
            End With
            tbl.Rows.Add(row)

        Catch ex As Exception
            Throw
        End Try

    End Sub


    ''' <summary>
    ''' Checks the album before reading, in this order: the file exists, it has the .csa extension
    ''' and it contains the album element; then the .Files folder, its Photo and Draft subfolders,
    ''' and the .mdb inside it. A missing album file only clears the flag, so the folder and mdb
    ''' checks still run and can show a second message.
    ''' </summary>
    Public Overrides Function DataReadCheck(ByRef dic As Dictionary(Of String, Object)) As Boolean
        Dim ls_strNashiFolder As New List(Of String)
        Dim flag As Boolean = True
        Dim mes As String = ""
        Dim strPhotoDBFilePath As String   '----(2016/03/24)追加
        Dim strPhotoDBFolder As String
        Dim strPhotoDBName As String
        Dim strFolder As String
        Dim doc As New XDocument

        Try

            strPhotoDBFilePath = cls_DicSyori.ValueGet(dic, "データベースパス", "")
            strPhotoDBFolder = System.IO.Path.GetDirectoryName(strPhotoDBFilePath)
            strPhotoDBName = System.IO.Path.GetFileNameWithoutExtension(strPhotoDBFilePath)

            strFolder = strPhotoDBFolder & "\" & strPhotoDBName & ".Files\"

            If Not System.IO.File.Exists(strPhotoDBFilePath) Then
                flag = False
                MsgBox("csaファイルが存在しません。パスが正しいか確認して下さい", MsgBoxStyle.Exclamation, "確認")
            ElseIf String.Equals(System.IO.Path.GetExtension(strPhotoDBFilePath), ".csa", StringComparison.OrdinalIgnoreCase) Then
                doc = XDocumentGet(strPhotoDBFilePath)
                If doc.Descendants("CalStudioAlbum").Count = 0 Then
                    Throw New ApplicationException(String.Format("ファイル:{0}はキャルスタジオのcsaファイルではありません。", strPhotoDBFilePath))
                End If
            Else
                Throw New ApplicationException(String.Format("ファイル:{0}はcsaファイルではありません", strPhotoDBFilePath))
            End If

            If Not System.IO.Directory.Exists(strFolder) Then
                flag = False
                ls_strNashiFolder.Add(strFolder)
            End If
            If Not System.IO.Directory.Exists(strFolder & "Photo\") Then
                flag = False
                ls_strNashiFolder.Add(strFolder & "Photo\")
            End If
            If Not System.IO.Directory.Exists(strFolder & "Draft\") Then
                flag = False
                ls_strNashiFolder.Add(strFolder & "Draft\")
            End If
            ' The missing-subfolder lines are collected first, and the mdb line is appended after
            ' them so that one message lists everything absent.
            If ls_strNashiFolder.Count > 0 Then

                mes = "サブフォルダ："
                For Each s As String In ls_strNashiFolder
                    mes = mes & s & ";" & vbCrLf
                Next
            End If

            ' The database is expected inside the .Files folder and named after the album, so
            ' album.csa needs album.Files\album.mdb.
            If Not System.IO.File.Exists(strFolder & strPhotoDBName & ".mdb") Then
                flag = False
                mes = mes & "mdbファイル：" & strFolder & strPhotoDBName & ".mdb" & vbCrLf
            End If

            If mes.Length > 0 Then
                MsgBox(mes & "がありません。確認して下さい", MsgBoxStyle.Exclamation, "確認")
            End If

        Catch ex As ApplicationException
            ' Format problems are shown to the user and reported as False; any other exception
            ' propagates.
            MsgBox(ex.Message)
            Return False
        Catch ex As Exception
            Throw
        End Try

        Return flag

    End Function

    ''' <summary>
    ''' Always reports success without reading anything.
    ''' </summary>
    Public Overrides Function DataSelectRead(ByRef ds As DataSet) As Boolean

        Return True

    End Function

    ''' <summary>
    ''' Reads property keys from a template file in the templates folder, skipping the first
    ''' intStart Property elements and the excluded keys. It returns an empty list when no templates
    ''' folder is found or when the template file is missing; a missing file is also logged as a
    ''' warning.
    ''' </summary>
    Public Function YoryoListGet(strYoryoName As String, intStart As Integer) As List(Of String)
        Dim ns = XNamespace.Get("")
        Dim namePhotoPropertyList As XName = ns.GetName("PhotoPropertyList")
        Dim ls As New List(Of String)

        Dim strKomoku As String
        Dim strTemplatesFolder As String
        Dim strTemplatePath As String
        Dim doc As XDocument
        Dim els As IEnumerable(Of XElement)
        Dim strExcept As String

        ' The semicolon-separated keys that are never returned, which are the recording-format and
        ' drawing-related items.
        strExcept = "記録形式001;参考図ファイル名001;参考図ファイル日本語名001;" & _
              "参考図タイトル001;参考図-MIME001;付加情報予備001;"

        Try

            strTemplatesFolder = FJ_YoryoPathGet()

            If strTemplatesFolder.Length > 0 Then
                strTemplatePath = System.IO.Path.Combine(strTemplatesFolder, strYoryoName)

                If System.IO.File.Exists(strTemplatePath) Then

                    doc = XDocumentGet(strTemplatePath)
                    els = doc.Descendants(namePhotoPropertyList).Descendants(ns.GetName("Property"))

                    ' With intStart 5, elements at positions 0 to 4 are skipped.
                    For i As Integer = intStart To els.Count - 1
                        Dim el As XElement = els(i)
                        strKomoku = el.Attribute("Key").Value
                        ' Contains does a substring test on the whole string, so a key is also
                        ' dropped when it is only part of an excluded entry.
                        If strExcept.Contains(strKomoku) Then
                            Continue For
                        Else
                            ls.Add(strKomoku)
                        End If
                    Next
                Else
                    myFilelog.Append("必要な要領テンプレート(" & strTemplatePath & ")がありません。", _
                                     EventLogEntryType.Warning, 1)
                End If
            End If

        Catch ex As Exception
            Throw
        End Try

        Return ls

    End Function

    ''' <summary>
    ''' Gets the install path from the registry Path value, trying the version 11 key and then the
    ''' version 10 key. It returns the Templates folder beside that path, or an empty string when
    ''' neither value is set or the folder does not exist.
    ''' </summary>
    Public Function FJ_YoryoPathGet() As String
        Dim value As String = ""
        value = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\CEC\CALPAC\Calstudio11", "Path", "")
        ' GetValue returns Nothing when the key is absent and "" when only the value is absent;
        ' both cases move on to the older key.
        If IsNothing(value) OrElse value.Length = 0 Then
            value = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\CEC\CALPAC\Calstudio10", "Path", "")
        End If
        If Not IsNothing(value) AndAlso value.Length > 0 Then
            ' The registry value is treated as a file path, so its directory is where Templates is
            ' looked up.
            value = System.IO.Path.GetDirectoryName(value)
            value = System.IO.Path.Combine(value, "Templates")
            If Not System.IO.Directory.Exists(value) Then
                value = ""
            End If
        Else
            value = ""
        End If

        Return value
    End Function

End Class
End Namespace
