Imports SK.Utility.XML

Namespace FX
''' <summary>
''' Loads a cdt delivery file into the two tables of DataSet_FI, building a tree in each. Every row
''' carries a running ID1, a ParentID that points at another row's ID1 (0 means top level), a Line
''' that numbers the row among its parent's children, and a Kubun that marks the row's kind. Kubun 0
''' is a folder level, 1 is a photo or drawing, 2 and 4 are attribute rows, and 3 is a reference
''' sketch or attached file.
''' </summary>
Public Class DataManager_FI
    Inherits DataManager
    ''' <summary>
    ''' Created once in the constructor and reused on every read. DataRead clears and refills its
    ''' tables, so callers receive this same instance each time.
    ''' </summary>
    Protected ads_DataSet_FI As DataSet_FI

    Public Sub New()
        ' str_SystemID is inherited from DataManager; this class sets it to "FI".
        str_SystemID = "FI"
        ads_DataSet_FI = New DataSet_FI()
        ' The two property names 業務名称 and 工事名称 become the top folder levels. They are read from
        ' the Index element of both the photo tree and the drawing tree.
        _KoujiMeiKomokuList = New List(Of String)
        With _KoujiMeiKomokuList
            .Add("業務名称")
            .Add("工事名称")
        End With
    End Sub

    ''' <summary>
    ''' Takes the file path from the "データベースパス" entry, with "" if it is absent, and hands it to the
    ''' protected overload. Exceptions pass up unchanged.
    ''' </summary>
    Public Overrides Function DataRead(ByRef ds As System.Data.DataSet, ByRef dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Try
            Dim strCDTFilePath As String = CStr(cls_DicSyori.ValueGet(dic, "データベースパス", ""))
            Return DataRead(ds, strCDTFilePath)
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Loads the document and fills the photo table, then the drawing table. Each builder clears
    ''' its own table and keeps its own ID counter, so ID1 values restart at 1 in each table. On
    ''' success ds is pointed at the shared dataset. Any failure, including one from the builders,
    ''' is rethrown wrapped as "データ読み込みエラー" with the original as inner exception.
    ''' </summary>
    Protected Overloads Function DataRead(ByRef ds As System.Data.DataSet, strCDTFilePath As String) As Boolean
        Dim xmldoc_FI As New XDocument
        Try
            xmldoc_FI = XDocumentGet(strCDTFilePath)
            '写真データテーブル作成
            Call PhotoTable(xmldoc_FI, ads_DataSet_FI.Table_Photo)

            '完成図面データテーブル作成
            Call DrawingTable(xmldoc_FI, ads_DataSet_FI.Table_Drawing)
            'データセット変換
            ds = ads_DataSet_FI
            Return True
        Catch ex As Exception
            Throw New Exception("データ読み込みエラー", ex)
        End Try
    End Function

    ''' <summary>
    ''' Validates the file before a read. Problems the user can correct return False after a message
    ''' box. These are a missing file and a creation-date mismatch, plus the ApplicationException
    ''' cases: empty path, wrong extension, and no Version element or CALSMODE attribute. All other
    ''' exceptions propagate to the caller.
    ''' </summary>
    Public Overrides Function DataReadCheck(ByRef dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Dim xmldoc_FI As New XDocument
        Try
            Dim strCDTFilePath As String = CStr(cls_DicSyori.ValueGet(dic, "データベースパス", ""))
            ' #1/1/1900# is the default when no "作成日" entry is given, and it turns the
            ' creation-date comparison off.
            Dim dateFuruiFileDate As Date = CDate(cls_DicSyori.ValueGet(dic, "作成日", #1/1/1900#))

            If strCDTFilePath.Length > 0 Then
                If System.IO.File.Exists(strCDTFilePath) Then
                    If String.Equals(System.IO.Path.GetExtension(strCDTFilePath), ".cdt", StringComparison.OrdinalIgnoreCase) Then
                        xmldoc_FI = XDocumentGet(strCDTFilePath)
                        ' Only an existing file with the .cdt extension is parsed. It counts as
                        ' valid only when some Version element exists.
                        If xmldoc_FI.Descendants("Version").Count = 0 Then
                            Throw New ApplicationException(String.Format("ファイル:{0}はキャルシストのcdtファイルではありません。", strCDTFilePath))
                        End If
                        ' The first Version element in document order must also carry a CALSMODE
                        ' attribute.
                        If (xmldoc_FI.Descendants("Version"))(0).Attribute("CALSMODE") Is Nothing Then
                            Throw New ApplicationException(String.Format("ファイル:{0}はキャルシストのcdtファイルではありません。", strCDTFilePath))
                        End If
                    Else
                        Throw New ApplicationException(String.Format("ファイル:{0}はcdtファイルではありません", strCDTFilePath))
                    End If
                    '古いファイルの必要な時間と比較する場合
                    If dateFuruiFileDate = #1/1/1900# OrElse dateFuruiFileDate = IO.File.GetCreationTime(strCDTFilePath) Then
                        'OK
                    Else
                        ' The equality above compares the full creation time down to the time of
                        ' day. The message, however, prints only the date part, with the time
                        ' written as zeros.
                        MsgBox(String.Format("ファイル：{0}は作成日：{1:yyyy/MM/dd 00:00:00}が異なります。", strCDTFilePath, IO.File.GetCreationTime(strCDTFilePath)), MsgBoxStyle.Information, "確認")
                        Return False
                    End If
                Else
                    MsgBox(String.Format("ファイル：{0}はありません。ファイルを確認して下さい", strCDTFilePath), MsgBoxStyle.Information, "確認")
                    Return False
                End If
            Else
                ' An empty path is raised as an ApplicationException so that the handler below
                ' shows its text and returns False.
                Throw New ApplicationException("CDTファイルが設定されていません")
            End If
        Catch ex As ApplicationException
            ' Every ApplicationException thrown above ends here. Its message is shown and the
            ' check fails without propagating.
            MsgBox(ex.Message)
            Return False
        Catch ex As Exception
            Throw
        End Try

        ' Reached only when the file exists, has the .cdt extension, carries Version with
        ' CALSMODE, and passes or skips the date test.
        Return True
    End Function

    Public Overrides Function DataSelectRead(ByRef ds As System.Data.DataSet) As Boolean
        ' Leaves ds untouched and reports success.
        Return True
    End Function

    Protected ReadOnly Property KoujiMeiKomokuList() As List(Of String)
        Get
            Return _KoujiMeiKomokuList
        End Get
    End Property
    ''' <summary>
    ''' Backing list for KoujiMeiKomokuList, filled in the constructor.
    ''' </summary>
    Protected _KoujiMeiKomokuList As List(Of String)
    ''' <summary>写真テーブル作成</summary>
    Protected Sub PhotoTable(ByVal xmldoc_FI As XDocument, ByRef tbl_photo As DataTable)
        ' The empty namespace makes GetName produce unqualified names that match the document's
        ' unprefixed elements.
        Dim c As XNamespace = XNamespace.Get("")
        Dim n_tbl_photo As XName = c.GetName("Photo")
        Dim ls_ElementID As New List(Of String)
        Dim ls_ConstElementID As New List(Of String)
        ' This holds the parent for the next folder level or photo. PhotoKaisouFolderData updates
        ' it through ByRef, and after each call it holds the deepest level row's ID1.
        Dim int_ParentID As Integer = 0
        ' Running ID1 for every row added to this table, attribute rows included. It is passed
        ' ByRef so helper methods advance it too.
        Dim int_ID1 As Integer = 0
        Dim int_Line As Integer = 0
        ' Maps an accumulated level path such as "_A_B" to the ID1 of that folder row, so a
        ' repeated path reuses the existing row.
        Dim dic_kaisou As New Dictionary(Of String, Integer)   '階層①,②,③,④,⑤,・・・（全て）、ID1
        ' Maps a parent ID1 to the last Line number handed out under it. MeisaiNewLineNoGet reads
        ' and updates it.
        Dim dic_kaisouLine As New Dictionary(Of Integer, Integer)  '親IDでの明細行 ID1
        ' Maps a label "N行目" to the ID1 of the photo row built from the N-th picture item.
        ' Reference sketches use it to find their photo.
        Dim dic_Camera_ID1 As New Dictionary(Of String, Integer)
        Dim lsComemnt As List(Of String)
        lsComemnt = New List(Of String)
        ' 元のファイル名 is excluded from attribute rows because it already becomes the photo's Meisyo.
        lsComemnt.Add("元のファイル名")
        Try
            'データ削除　全件
            tbl_photo.Clear()
            ' The Index element supplies the 業務名称 and 工事名称 values that form the first folder
            ' levels.
            Dim element_Index As XElement = xmldoc_FI.Descendants("Index")(0) '工事名称
            '写真レベル枝番号
            'INDEX項目まで追加
            Call PhotoKaisouFolderData(element_Index, tbl_photo, int_ID1, int_ParentID, dic_kaisou, dic_kaisouLine, KoujiMeiKomokuList())
            Dim int_IndexParentID As Integer = int_ParentID


            ' Matches item elements whose direct parent is a group named "picture", anywhere below
            ' the Photo children of the root element.
            Dim q_photo = From el In xmldoc_FI.Elements().Elements(n_tbl_photo).Descendants("item")
                Where _
                    el.Parent.Name = "group" AndAlso el.Parent.Attribute("name").Value = "picture"


            ' i counts every picture item, including those skipped for an empty name. Labels
            ' therefore follow the item's position in the document, not the number of rows added.
            For i As Integer = 0 To q_photo.Count - 1
                Dim el_photo As XElement = q_photo.ElementAtOrDefault(i)
                ' ItemValueGet returns "" rather than Nothing when the property is missing, so a
                ' nameless item is skipped by the test below.
                Dim strMeisyo As String = ItemValueGet(el_photo, "元のファイル名")
                '名称があるものだけ追加
                If strMeisyo IsNot Nothing AndAlso strMeisyo.Length > 0 Then
                    '階層までを作成()
                    int_ParentID = int_IndexParentID
                    Call PhotoKaisouFolderData(el_photo, tbl_photo, int_ID1, int_ParentID, dic_kaisou, dic_kaisouLine, KaisouZokuseiKomokuGet(tbl_photo.TableName))
                    '項目追加
                    int_ID1 += 1
                    ' The folder call above builds the levels named by the table name (写真区分, 工種,
                    ' 種別, 細別 for Table_Photo). It leaves int_ParentID at the deepest non-empty
                    ' level, and the photo row hangs under that level.
                    Dim tbl_row As DataRow = tbl_photo.NewRow()
                    With tbl_row
                        .Item("ID1") = int_ID1  'ID1
                        .Item("ID2") = 0        'ID2
                        .Item("ParentID") = int_ParentID     'ParentID
                        .Item("Line") = MeisaiNewLineNoGet(int_ParentID, dic_kaisouLine)
                        .Item("Kubun") = 1
                        .Item("Meisyo") = strMeisyo
                        .Item("Path") = ItemValueGet(el_photo, "写真ファイルパス")
                    End With
                    tbl_photo.Rows.Add(tbl_row)
                    ' For i = 2 the key is "3行目", because the format writes the number before the
                    ' literal text. The following call adds one Kubun 2 row per property under
                    ' this photo and advances int_ID1 past them.
                    dic_Camera_ID1.Add((i + 1).ToString("0行目"), int_ID1)
                    '属性追加
                    Call KomokuDataAdd(tbl_photo, el_photo, int_ID1, int_ID1, 2, lsComemnt) 'この写真から新しく管理項目名　値の属性を作成していく
                End If
            Next

            '参考図　追加　親は写真オブジェクト
            Dim q_sankou = From el In xmldoc_FI.Elements().Elements(n_tbl_photo).Descendants("item")
                Where _
                    el.Parent.Name = "group" AndAlso el.Parent.Attribute("name").Value = "draft"


            ' Unlike photos, every draft item gets a row even when its name is empty. int_ID1 is
            ' advanced before anything is read.
            For i As Integer = 0 To q_sankou.Count - 1
                Dim el_sankou As XElement = q_sankou.ElementAtOrDefault(i)
                int_ID1 += 1
                Dim strMeisyo As String = ItemValueGet(el_sankou, "元のファイル名")
                Dim strText As String = ItemValueGet(el_sankou, "対応写真")
                ' Only the text before the first ";" is used, trimmed. For "2行目; 5行目" the label
                ' "2行目" links the sketch to the photo from the second picture item.
                strText = strText.Split(";")(0).Trim
                If dic_Camera_ID1.ContainsKey(strText) Then
                    int_ParentID = dic_Camera_ID1(strText)
                Else
                    ' A label that matches no photo puts the sketch at top level.
                    int_ParentID = 0
                End If

                Dim tbl_row As DataRow = tbl_photo.NewRow()
                With tbl_row
                    .Item("ID1") = int_ID1  'ID1
                    .Item("ID2") = 0        'ID2
                    .Item("ParentID") = int_ParentID     'ParentID
                    .Item("Line") = MeisaiNewLineNoGet(int_ParentID, dic_kaisouLine)
                    ' Kubun 3 marks a sketch row. Its attribute rows use Kubun 4 so they can be
                    ' told apart from photo attributes.
                    .Item("Kubun") = 3
                    .Item("Meisyo") = strMeisyo     '元のファイル名
                    .Item("Path") = ItemValueGet(el_sankou, "参考図パス")
                End With
                tbl_photo.Rows.Add(tbl_row)
                '属性追加
                Call KomokuDataAdd(tbl_photo, el_sankou, int_ID1, int_ID1, 4, lsComemnt) 'この参考図から新しく管理項目名　値の属性を作成していく
            Next


        Catch ex As Exception
            ' Wraps any failure in this build, keeping the original as the inner exception.
            Throw New Exception("写真テーブル作成エラー", ex)
        End Try

    End Sub

    ''' <summary>完成図面テーブル作成</summary>
    Protected Sub DrawingTable(ByVal xmldoc_FI As XDocument, ByRef tbl_Drawing As DataTable)
        Dim c As XNamespace = XNamespace.Get("")
        ' CAD is a child of the root. Under it, SFolder defines the storage subfolders and
        ' AddLaster lists files attached to drawings.
        Dim n_tbl_DrawingCAD As XName = c.GetName("CAD")
        Dim n_tbl_DrawingZumen As XName = c.GetName("SFolder")
        Dim n_tbl_DrawingAddLaster As XName = c.GetName("AddLaster")
        Dim ls_ElementID As New List(Of String)
        Dim ls_ConstElementID As New List(Of String)
        Dim int_ParentID As Integer = 0
        Dim int_ID1 As Integer = 0
        Dim int_Line As Integer = 0
        Dim dic_kaisou As New Dictionary(Of String, Integer)
        Dim dic_kaisouLine As New Dictionary(Of Integer, Integer)
        ' A separate Line counter for attached-file rows, so their numbering under each drawing
        ' starts at 1 independently of dic_kaisouLine.
        Dim dic_LineID1 As New Dictionary(Of Integer, Integer)
        ' Maps the 1-based position of a zumen item, as a string, to its drawing row's ID1. It is
        ' matched against the RowNumber attribute of AddLaster entries.
        Dim dic_Drawing As New Dictionary(Of String, Integer)
        Dim lsComemnt As List(Of String)

        Try
            'データ削除　全件
            tbl_Drawing.Clear()
            ' As in the photo tree, the Index values form the first levels, and int_ParentID is
            ' left at the deepest one (or 0 if both are empty).
            Dim element_Index As XElement = xmldoc_FI.Descendants("Index")(0) '工事名称
            '写真レベル枝番号
            '工事名称
            Call PhotoKaisouFolderData(element_Index, tbl_Drawing, int_ID1, int_ParentID, dic_kaisou, dic_kaisouLine, KoujiMeiKomokuList())

            ' Each item under CAD/SFolder defines a subfolder, keyed by 追加サブフォルダ名称 and shown under
            ' its 追加サブフォルダ名称の概要.
            Dim q_DrawingZumen = From el In xmldoc_FI.Elements().Elements(n_tbl_DrawingCAD). _
                                   Elements(n_tbl_DrawingZumen).Descendants("item") _
                                   Select el

            For Each el_Zumen In q_DrawingZumen
                ' Subfolder names are stored in dic_kaisou without the "_" prefix used for level
                ' paths. The first definition of a name wins and later duplicates are ignored.
                Dim strMeisyo As String = ItemValueGet(el_Zumen, "追加サブフォルダ名称")
                '新しい格納サブフォルダなら追加
                If dic_kaisou.ContainsKey(strMeisyo) Then
                    '追加しない
                Else
                    int_ID1 += 1
                    Dim tbl_row As DataRow = tbl_Drawing.NewRow()
                    With tbl_row
                        .Item("ID1") = int_ID1  'ID1
                        .Item("ID2") = 0        'ID2
                        ' Every subfolder hangs under the same parent, the deepest Index level,
                        ' because int_ParentID has not changed since the Index call.
                        .Item("ParentID") = int_ParentID     'ParentID
                        .Item("Line") = MeisaiNewLineNoGet(int_ParentID, dic_kaisouLine)
                        .Item("Kubun") = 0
                        .Item("Meisyo") = ItemValueGet(el_Zumen, "追加サブフォルダ名称の概要")
                    End With
                    dic_kaisou.Add(strMeisyo, int_ID1)
                    tbl_Drawing.Rows.Add(tbl_row)
                End If
            Next

            '完成図面
            Dim q_Drawing = From el In xmldoc_FI.Elements().Elements(n_tbl_DrawingCAD). _
            Descendants("item")
                Where _
                     el.Parent.Name = "group" AndAlso el.Parent.Attribute("name").Value = "zumen"

            Dim el_photo As XElement
            ' A 1-based index, so the first zumen item is keyed "1". Skipped nameless items still
            ' use up their number.
            For i As Integer = 1 To q_Drawing.Count
                el_photo = q_Drawing.ElementAtOrDefault(i - 1)
                Dim strMeisyo As String = ItemValueGet(el_photo, "元のファイル名")
                '名称があるものだけ追加
                If strMeisyo IsNot Nothing AndAlso strMeisyo.Length > 0 Then

                    int_ID1 += 1
                    ' A drawing's 格納サブフォルダ must name a subfolder defined above. Otherwise the
                    ' lookup throws and the whole build fails as "完成図面テーブル作成エラー".
                    int_ParentID = dic_kaisou(ItemValueGet(el_photo, "格納サブフォルダ"))
                    Dim tbl_row As DataRow = tbl_Drawing.NewRow()
                    With tbl_row
                        .Item("ID1") = int_ID1  'ID1
                        .Item("ID2") = 0        'ID2
                        .Item("ParentID") = int_ParentID     'ParentID
                        .Item("Line") = MeisaiNewLineNoGet(int_ParentID, dic_kaisouLine)
                        .Item("Kubun") = 1
                        .Item("Meisyo") = strMeisyo '元のファイル名
                        .Item("Path") = ItemValueGet(el_photo, "パス")
                    End With
                    ' The key records the item's position so that AddLaster entries with RowNumber
                    ' "1", "2", and so on reach the right drawing.
                    dic_Drawing.Add(i.ToString(), int_ID1)
                    tbl_Drawing.Rows.Add(tbl_row)
                    '属性追加(元のファイル名のみ)
                    int_ParentID = int_ID1
                    'この図面データの属性に追加
                    lsComemnt = New List(Of String)
                    lsComemnt.Add("元のファイル名")
                    ' int_ParentID was just set to the drawing's ID1, so the Kubun 2 attribute
                    ' rows hang under this drawing. int_ID1 advances past them.
                    Call KomokuDataAdd(tbl_Drawing, el_photo, int_ID1, int_ParentID, 2, lsComemnt) 'この写真から新しく管理項目名　値の属性を作成していく
                End If
            Next

            Dim q_DrawingAddLaster = From el In xmldoc_FI.Elements().Elements(n_tbl_DrawingCAD). _
                                   Elements(n_tbl_DrawingAddLaster).Descendants("TData") _
                                   Select el

            ' Each TData entry attaches one file to a drawing. Its RowNumber must match a key in
            ' dic_Drawing, or the lookup throws.
            For Each el_addlaster In q_DrawingAddLaster
                Dim strRowNum As String = el_addlaster.Attribute("RowNumber").Value
                int_ParentID = dic_Drawing(strRowNum)
                ' Only the first item inside a TData entry is read.
                Dim el_Element As XElement = el_addlaster.Descendants("item").First
                Dim strFilePath As String = ItemValueGet(el_Element, "ファイルパス")
                int_ID1 += 1
                Dim tbl_row As DataRow = tbl_Drawing.NewRow()
                With tbl_row
                    .Item("ID1") = int_ID1  'ID1
                    .Item("ID2") = 0        'ID2
                    .Item("ParentID") = int_ParentID     'ParentID
                    .Item("Line") = MeisaiNewLineNoGet(int_ParentID, dic_LineID1)
                    .Item("Kubun") = 3
                    ' Splits at the last backslash. "C:\a\b.tif" gives Meisyo "b.tif" and Path
                    ' "C:\a\", keeping the trailing backslash. Without a backslash, Meisyo is the
                    ' whole string and Path is "".
                    .Item("Meisyo") = strFilePath.Substring(strFilePath.LastIndexOf("\") + 1)
                    .Item("Path") = strFilePath.Substring(0, strFilePath.LastIndexOf("\") + 1)
                End With
                tbl_Drawing.Rows.Add(tbl_row)

            Next

        Catch ex As Exception
            ' Wraps any failure in this build, keeping the original as the inner exception.
            Throw New Exception("完成図面テーブル作成エラー", ex)
        End Try

    End Sub

    ''' <summary>属性作成</summary>
    ''' <param name="tbl">属性追加先のテーブル</param>
    ''' <param name="el_item">属性追加元の値</param>
    ''' <param name="intID1">追加クラス番号</param>
    ''' <param name="intParentID">追加するテーブル上の位置(階層番号)</param>
    ''' <param name="intKubun">追加する項目一覧(ZokuseiType)</param>
    ''' <param name="lstJogaiKomoku">除外属性項目番号一覧</param>
    ''' <remarks></remarks>
    Protected Sub KomokuDataAdd(ByRef tbl As DataTable, ByVal el_item As XElement, ByRef intID1 As Integer, ByVal intParentID As Integer, intKubun As Integer, lstJogaiKomoku As List(Of String))
        ' Line restarts at 1 on every call, so attribute rows are numbered per owner and not
        ' through the shared line dictionaries.
        Dim int_Line As Integer = 0
        ' Descendants also reaches nested property elements. Each one not excluded by komoku
        ' becomes one row, in document order.
        For Each el As XElement In el_item.Descendants("property")
            Dim strKomoku As String = CStr(el.Attribute("komoku").Value)
            '項目行に存在する
            If lstJogaiKomoku.Contains(strKomoku) Then
                ' Excluded properties consume neither a Line number nor an ID1.
                Continue For
            End If
            int_Line += 1
            ' intID1 is ByRef, so the caller's counter ends after the last attribute row.
            ' intParentID is ByVal and stays the owner's ID1 throughout.
            intID1 += 1
            Dim tbl_row As DataRow = tbl.NewRow()
            With tbl_row
                .Item("ID1") = intID1  'ID1
                .Item("ID2") = 0        'ID2
                .Item("ParentID") = intParentID     'ParentID
                .Item("Line") = int_Line
                .Item("Kubun") = intKubun
                .Item("DataName") = CStr(el.Attribute("komoku").Value)
                ' Every property element reached here must carry both a komoku and a Value
                ' attribute.
                .Item("DataValue") = CStr(el.Attribute("Value").Value)
            End With
            tbl.Rows.Add(tbl_row)
        Next
    End Sub

    ''' <summary>XElement item 内の 指定された項目名の値を取り出す</summary>
    ''' <param name="el_item"></param>
    ''' <param name="strKomoku"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function ItemValueGet(ByVal el_item As XElement, ByVal strKomoku As String) As String
        ' The result stays "" when no property has the requested komoku.
        Dim strValue As String = ""
        Try
            Dim q = From el In el_item.Descendants("property") Where _
                el.Attribute("komoku") = strKomoku
            If q.Count > 0 Then
                ' When several properties share the komoku, the first in document order supplies
                ' the value.
                strValue = q.First.Attribute("Value").Value
            End If
        Catch ex As Exception
            Throw
        End Try
        Return strValue
    End Function

    ''' <summary>明細行連番（通番）（親オブジェクト別）</summary>
    ''' <param name="intParentID">対象データの親ID</param>
    ''' <param name="dicLine">親ID別の作成済みDataRowの最も大きいLine番号保持(次に追加する場合このLine番号をインクリメントする)</param>
    ''' <remarks>追加後の値で置き換え(Line番号をDataRowで使うので)</remarks>
    Protected Function MeisaiNewLineNoGet(ByVal intParentID As Integer, ByRef dicLine As Dictionary(Of Integer, Integer)) As Integer
        ' Example: the first call for parent 5 returns 1 and stores {5:1}. The next call returns 2
        ' and stores {5:2}.
        Dim intLine As Integer
        Try
            If dicLine.ContainsKey(intParentID) Then
                intLine = dicLine(intParentID) + 1
                dicLine.Item(intParentID) = intLine
            Else
                intLine = 1
                dicLine.Add(intParentID, intLine)
            End If
        Catch ex As Exception
            Throw
        End Try

        Return intLine
    End Function

    ''' <summary>
    ''' 各階層の作成
    ''' </summary>
    ''' <param name="el">occument要素</param>
    ''' <param name="dicKaisou">階層のID1</param>
    ''' <param name="dicKaisouLine">親IDの最新Line</param>
    ''' <remarks></remarks>
    Protected Sub PhotoKaisouFolderData(ByVal el As XElement, ByRef tbl As DataTable, ByRef intID1 As Integer, ByRef intParentID As Integer, ByRef dicKaisou As Dictionary(Of String, Integer), ByRef dicKaisouLine As Dictionary(Of Integer, Integer), lstKaisoukomoku As List(Of String))
        ' strKaisou accumulates the path of non-empty level values. Empty values are skipped
        ' without breaking the chain, so the values "A", "", "C" give the keys "_A" and "_A_C".
        Dim strKaisou As String = ""
        Dim strMojiretsu As String = ""
        Dim strName As String = ""
        Try
            strKaisou = ""
            For Each varMojiretsu As String In lstKaisoukomoku
                strName = varMojiretsu
                strMojiretsu = ItemValueGet(el, strName)
                If strMojiretsu.Length > 0 Then
                    strKaisou += "_" & strMojiretsu
                    ' An existing path is reused and becomes the parent for the next level.
                    If dicKaisou.ContainsKey(strKaisou) Then
                        intParentID = dicKaisou(strKaisou)
                    Else
                        Dim tbl_row As DataRow = tbl.NewRow()
                        intID1 += 1
                        With tbl_row
                            .Item("ID1") = intID1  'ID1
                            .Item("ID2") = 0        'ID2
                            ' A new level row is attached under the current intParentID and then
                            ' becomes the parent for the next level. After the loop, the caller's
                            ' intParentID is the deepest level's ID1.
                            .Item("ParentID") = intParentID     'ParentID
                            .Item("Line") = MeisaiNewLineNoGet(intParentID, dicKaisouLine)
                            .Item("Kubun") = 0
                            .Item("Meisyo") = strMojiretsu
                        End With
                        tbl.Rows.Add(tbl_row)
                        dicKaisou.Add(strKaisou, intID1)
                        intParentID = intID1
                    End If
                End If
            Next
        Catch ex As Exception
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' 各階層で作成する値　テーブル名と加工項目はべつのところでもっていて変わる
    ''' </summary>
    ''' <param name="strTableName">DataTable名</param>
    ''' <remarks></remarks>
    Protected Function KaisouZokuseiKomokuGet(ByVal strTableName As String) As Collections.Generic.List(Of String)
        Dim strKomoku As String
        Dim lstKomoku As New List(Of String)
        Try
            ' The table name chooses which properties form folder levels. For Table_Drawing these
            ' are 格納サブフォルダ and 対象工種-数値.
            Select Case strTableName
                Case "Table_Photo"
                    strKomoku = "写真区分" & ";" & "工種" & ";" & "種別" & ";" & "細別"
                Case "Table_Drawing"
                    strKomoku = "格納サブフォルダ" & ";" & "対象工種-数値"
                Case Else
                    strKomoku = ""
            End Select
            ' For an unknown table the split of "" yields a list with one empty string, so
            ' normally no level rows are created.
            lstKomoku = CType(strKomoku.Split(";"), System.Collections.Generic.IEnumerable(Of System.String)).ToList
        Catch ex As Exception
            Throw
        End Try
        Return lstKomoku
    End Function

    ''' <summary>各テーブル新規行追加</summary>
    ''' <param name="tbl"></param>
    ''' <param name="intID1">追加する行ID1</param>
    ''' <param name="intID2">追加する行ID2</param>
    ''' <param name="intParentID">追加する行のParentID</param>
    ''' <param name="intLine">追加する行のLine</param>
    ''' <param name="intKubun">0:カテゴリ/1:メイン/2:属性</param>
    ''' <param name="strMeisyo">対象物名称</param>
    ''' <remarks></remarks>
    Friend Sub NewPhotoDataRowAdd(ByRef tbl As DataSet_FI.Table_PhotoDataTable, ByRef intID1 As Integer, ByVal intID2 As Integer, ByVal intParentID As Integer, ByVal intLine As Integer, ByVal intKubun As Integer, ByVal strMeisyo As String, ByVal strPath As String, Optional ByVal strDataName As String = "", Optional ByVal strDataValue As String = "")
        ' ID1 is taken as the table's largest ID1 plus one, not from a running counter. It is
        ' returned to the caller through the ByRef intID1.
        Dim tbl_row As DataSet_FI.Table_PhotoRow
        Try
            ' An empty table starts numbering at 1.
            If tbl.Rows.Count = 0 Then
                intID1 = 1
            Else
                intID1 = tbl.Max(Function(a) a.ID1) + 1
            End If
            tbl_row = tbl.NewRow()
            With tbl_row
                .Item("ID1") = intID1
                .Item("ID2") = intID2
                .Item("ParentID") = intParentID
                .Item("Line") = intLine
                .Item("Kubun") = intKubun
                .Item("Meisyo") = strMeisyo
                .Item("Path") = strPath
                .Item("DataName") = strDataName  'key値　台帳管理項目名
                .Item("DataValue") = strDataValue    '値
            End With
            tbl.Rows.Add(tbl_row)
        Catch ex As Exception
            Throw
        End Try

    End Sub

    Public Enum ZokuseiType
        Photo_picture = 0
        Photo_Draft = 1
        CAD_zumen = 2
    End Enum
End Class
End Namespace
