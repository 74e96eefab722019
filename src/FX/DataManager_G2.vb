Imports SkClasses

Namespace FX
    Partial Public Class DataManager_G2
        Inherits DataManager

        ''' <summary>共通データセット型宣言</summary>
        Protected ads_DataSet_G2 As DataSet_G2

        ''' <summary>共通データアダプタ</summary>
        Protected ta_t0000 As New FX.DataSet_G2TableAdapters.t_0000TableAdapter,
            ta_t0020 As New FX.DataSet_G2TableAdapters.t_0020TableAdapter,
            ta_t0030 As New FX.DataSet_G2TableAdapters.t_0030TableAdapter,
            ta_t0031 As New FX.DataSet_G2TableAdapters.t_0031TableAdapter,
            ta_t0032 As New FX.DataSet_G2TableAdapters.t_0032TableAdapter,
            ta_t0033 As New FX.DataSet_G2TableAdapters.t_0033TableAdapter,
            ta_t0034 As New FX.DataSet_G2TableAdapters.t_0034TableAdapter,
            ta_t0035 As New FX.DataSet_G2TableAdapters.t_0035TableAdapter,
            ta_t0036 As New FX.DataSet_G2TableAdapters.t_0036TableAdapter,
            ta_t0037 As New FX.DataSet_G2TableAdapters.t_0037TableAdapter,
            ta_t0038 As New FX.DataSet_G2TableAdapters.t_0038TableAdapter,
            ta_t0040 As New FX.DataSet_G2TableAdapters.t_0040TableAdapter,
            ta_t0045 As New FX.DataSet_G2TableAdapters.t_0045TableAdapter,
            ta_t0050 As New FX.DataSet_G2TableAdapters.t_0050TableAdapter,
            ta_t0051 As New FX.DataSet_G2TableAdapters.t_0051TableAdapter,
            ta_t0055 As New FX.DataSet_G2TableAdapters.t_0055TableAdapter,
            ta_t0100 As New FX.DataSet_G2TableAdapters.t_0100TableAdapter,
            ta_t0101 As New FX.DataSet_G2TableAdapters.t_0101TableAdapter,
            ta_t0102 As New FX.DataSet_G2TableAdapters.t_0102TableAdapter,
            ta_t0103 As New FX.DataSet_G2TableAdapters.t_0103TableAdapter,
            ta_t0104 As New FX.DataSet_G2TableAdapters.t_0104TableAdapter,
            ta_t0105 As New FX.DataSet_G2TableAdapters.t_0105TableAdapter

        ''' <summary>
        ''' Backing field for XMLTeigi. While it is Nothing, TableCardData falls back to the fixed
        ''' list of card item names.
        ''' </summary>
        Protected xmlDocTeigi As Xml.Linq.XDocument

        ''' <summary>データマネージャー(G2)内共通DB操作クラス</summary>
        Protected sk_DB As New SkClasses.Common.SkDB.SkDB

        ''' <summary>
        ''' Sets the system ID and creates the shared dataset once per instance. Every later read
        ''' appends rows to this same dataset. The constructor also adds the extra typed columns
        ''' that the hierarchy rows need.
        ''' </summary>
        Public Sub New()
            str_SystemID = "G2"

            'Table_KaisouKihon テーブルの列構造を設定する
            ads_DataSet_G2 = New DataSet_G2

            ' Semicolon-separated column names. Each name ends in a three-letter type code
            ' followed by a three-digit output index, and TableFieldCreat uses both parts.
            Dim strAddFields As String

            ' Each name here passes TableFieldCreat's checks. For example, "t_0036_vch010" has the
            ' type code "vch" (String, max 255) and the index 10, and "t_0032_dat001" has "dat"
            ' (DateTime) and the index 1.
            strAddFields = "" _
                & "t_0036_vch001" _
                & ";t_0036_vch002" _
                & ";t_0036_vch003" _
                & ";t_0036_vch010" _
                & ";t_0036_vch018" _
                & ";t_0032_dat002" _
                & ";t_0032_dat003" _
                & ";t_0032_dat001" _
                & ""

            ' Columns that already exist in Table_KaisouKihon are skipped, so this call adds only
            ' the missing ones.
            TableFieldCreat(ads_DataSet_G2.Table_KaisouKihon, strAddFields)
        End Sub

        ''' <summary>
        ''' Builds the whole project hierarchy under root ID 0 for kubun 1. It then hands back the
        ''' shared dataset. Any exception is passed on unchanged.
        ''' </summary>
        Public Overrides Function DataSelectRead(ByRef ds As System.Data.DataSet) As Boolean
            Try
                '施工管理(G2)のテーブル作成
                KaisouKihon(1, 0)


                ' The caller receives the same instance that this class keeps filling, not a
                ' snapshot of it.
                ds = ads_DataSet_G2
            Catch ex As Exception
                Throw
            End Try
            ' The only result is True. A failure can only surface as an exception.
            Return True
        End Function

        ''' <summary>工事書類データ取得</summary>
        ''' <param name="ds">(参照渡し)取得したデータを返す</param>
        ''' <param name="dic">工事書類テンプレート出力パラメータを指定する</param>
        ''' <returns>ds取得可否</returns>
        ''' <remarks>
        ''' dicの内容
        ''' Dictionary(Of String, Object) dic_Syori
        ''' {
        '''     { "工事No", CInt() }
        '''   , { "作成日", CDate() }
        '''   , { "出力先", CStr() }
        ''' }
        ''' </remarks>
        Public Overrides Function DataRead(ByRef ds As System.Data.DataSet, ByRef dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
            ' Reads the project ID, creation date, output folder and selected template IDs from
            ' the dictionary. The overload then does the actual loading.
            Try
                ' int_DataID and dat_DataSakusei are fields from the base class. They are passed
                ' ByRef to the overload, so the values stay on the instance after the call.
                int_DataID = CInt(cls_DicSyori.ValueGet(dic, "工事No", GetType(Integer), 0))    'DB工事ID取得
                dat_DataSakusei = CDate(cls_DicSyori.ValueGet(dic, "作成日", GetType(DateTime), #1/1/1900#))

                Dim strFilePath As String = CStr(cls_DicSyori.ValueGet(dic, "出力先", GetType(String), ""))
                ' A semicolon-separated list of template IDs. Each one is parsed separately in
                ' TableTemplateData.
                Dim strSelectedID As String = CStr(cls_DicSyori.ValueGet(dic, "選択ID", GetType(String), ""))
                Return DataRead(ds, int_DataID, dat_DataSakusei, strFilePath, strSelectedID)
            Catch ex As Exception
                Throw
            End Try
        End Function

        ''' <summary>データ取得</summary>
        ''' <param name="ds">(参照渡し)取得したデータを返す</param>
        ''' <param name="intDataID">(参照渡し)データの工事ID</param>
        ''' <param name="datDataSakusei">データの作成日</param>
        ''' <param name="strFilePath">出力対象のファイルのパスを指定する(テンプレート出力パラメータ)</param>
        ''' <returns>ds取得可否</returns>
        ''' <remarks></remarks>
        Public Overloads Function DataRead(ByRef ds As System.Data.DataSet _
                                , ByRef intDataID As Integer _
                                , ByRef datDataSakusei As Date _
                                , ByVal strFilePath As String _
                                , ByVal strSelectedID As String _
                                ) As Boolean
            ' Runs three fills in a fixed order: hierarchy, then card, then template. If any step
            ' returns False, the method returns False at once, and ds is left unassigned.
            Try
                '施工管理(G2)のテーブル作成
                If Not KaisouKihonData(1, intDataID) Then
                    Return False
                End If

                ' Card fields are keyed by the same kubun 1 and project ID as the hierarchy.
                If Not TableCardData(ads_DataSet_G2.Table_card, 1, intDataID) Then
                    Return False
                End If

                ' strFilePath becomes the base folder for every file_path produced in the template
                ' table.
                If Not TableTemplateData(ads_DataSet_G2.Table_Template, 1, intDataID, strFilePath, strSelectedID) Then
                    Return False
                End If

                ds = ads_DataSet_G2
            Catch ex As Exception
                Throw
            End Try
            Return True
        End Function
#Region "t_0000,t_0020 KaisouKihonData()"

        ''' <summary>階層基本工事データの取得</summary>
        ''' <param name="BytKub">区分</param>
        ''' <param name="intID">工事ID(親のテーブルID)</param>
        ''' <returns>成否</returns>
        ''' <remarks></remarks>
        Private Function KaisouKihonData(BytKub As Byte, intID As Integer) As Boolean
            ' The row is created before the lookup, but it is added to the table only when exactly
            ' one attribute record exists.
            Dim dr_out As DataRow
            dr_out = ads_DataSet_G2.Table_KaisouKihon.NewRow      'データ出力用テーブルの定義

            Try
                Dim dt_t0020 As New DataTable '(工事属性)
                Dim dt_t0000 As DataTable '(工事)
                Dim intChildId As Integer '子のＩＤ

                '工事属性の取得
                dt_t0020 = ta_t0020.GetDataBy_int000(BytKub, intID)

                dt_t0000 = New DataTable
                ' Zero or several attribute records for the ID both leave the table unchanged, and
                ' the method still returns True.
                If dt_t0020.Rows.Count = 1 Then
                    '子のＩＤ=工事属性のint001
                    intChildId = CInt(dt_t0020.Rows(0)("int001"))
                    ' The attribute's int001 points to the project record in t_0000. That record's
                    ' own int001 supplies the ParentID of the output row.
                    dt_t0000 = ta_t0000.GetDataBy_int000(BytKub, intChildId)

                    ' データ出力用1行
                    dr_out("ID1") = intChildId             ' 親のID
                    dr_out("ID2") = 0                          '（子のID：ルートなので０）
                    ' Assumes t_0000 holds a record for the child ID. Rows(0) is read without a
                    ' count check.
                    dr_out("ParentID") = dt_t0000.Rows(0)("int001")
                    dr_out("Line") = 1                         '0:工事、1:属性
                    dr_out("kubun") = 1                         ' 工事区分（Case 0工事 Case 1属性）
                    dr_out("t_0000_vch010") = ""                     '出力用データ
                    ' Keeps the attribute ID in its own column. KaisouKihonRow receives the row
                    ' together with this same ID.
                    dr_out("t_0020_int000") = intID


                    ' (属性）データセットの追加（工事属性のみ）
                    KaisouKihonRow(dr_out, BytKub, intID)

                    ' The row is added only after KaisouKihonRow has worked on it. Columns filled
                    ' there are therefore present when the row enters the table.
                    ads_DataSet_G2.Table_KaisouKihon.Rows.Add(dr_out)
                End If

            Catch ex As Exception
                Throw
            End Try
            Return True
        End Function
#End Region

#Region "再帰呼び出し KaisouKihon()"
        ''' <summary>
        ''' Depth-first walk of the project tree. For each child of intID it adds a project row
        ''' (Kubun 0), then one row per attribute of that child (Kubun 1), then recurses into the
        ''' child before moving to the next sibling. For example, root 0 with children A and B,
        ''' where A has child C, yields A, A's attributes, C, C's attributes, B, B's attributes.
        ''' </summary>
        Private Function KaisouKihon(bytKub As Byte, intID As Integer) As Boolean
            Dim dr_out As DataRow '(出力用)
            Dim dt = New DataTable '(工事)
            ' Selects the t_0000 records whose int001 (parent) equals intID. Each level therefore
            ' queries the direct children of the previous level.
            dt = ta_t0000.GetDataBy_int001(bytKub, intID)

            Try
                For Each dr As DataRow In dt.Rows
                    Dim dt_t0020 = New DataTable '階層基本工事データの属性取得
                    Dim intKojiId As Integer    'DB工事XMLデータの工事id(0000)
                    Dim intIDkousei As Integer  'DB工事xmlデータの属性(0020)
                    intKojiId = CInt(dr("int000"))

                    ' データ出力用1行
                    dr_out = ads_DataSet_G2.Table_KaisouKihon.NewRow
                    ' ID1 is the child's own ID, and ParentID is its parent. Together they let
                    ' consumers rebuild the tree from the flat table.
                    dr_out("ID1") = dr("int000")               ' (工事の)子のID
                    dr_out("ID2") = 0                          '（属性のID：ルートなので０）
                    dr_out("ParentID") = dr("int001")          ' 親のID
                    ' Line is copied from the record's int002 rather than computed here.
                    dr_out("Line") = dr("int002")              '0:工事、1:属性
                    dr_out("Kubun") = 0                        ' 工事区分（Case 0工事 Case 1属性）
                    dr_out("t_0000_vch010") = dr("vch010")  '出力用データ
                    ' The project row is added before its attributes, so attributes always follow
                    ' their project in table order.
                    ads_DataSet_G2.Table_KaisouKihon.Rows.Add(dr_out)  ' データセットへ追加

                    ' 工事配下の属性取得
                    dt_t0020 = ta_t0020.GetDataBy_int001(bytKub, intKojiId)
                    For Each dr_t0020 As DataRow In dt_t0020.Rows
                        intIDkousei = CInt(dr_t0020("int000"))
                        ' データ出力用1行(項目言語名を一括で追加する)
                        Dim dr_t0000 As DataRow = ads_DataSet_G2.Table_KaisouKihon.NewRow
                        ' An attribute row uses the attribute ID as ID1 and the owning project's
                        ' ID as both ID2 and ParentID.
                        dr_t0000("ID1") = intIDkousei              ' 子のID
                        dr_t0000("ID2") = dr("int000")             '（親のID：親はｔ_0000のint000）
                        dr_t0000("ParentID") = dr("int000")        ' 親のID(工事の親は工事ID)
                        dr_t0000("Line") = dr("int002")            '0:工事、1:属性
                        dr_t0000("Kubun") = 1                      ' 工事区分（Case 0工事 Case 1属性）
                        dr_t0000("t_0000_vch010") = ""             '出力用データ
                        dr_t0000("t_0020_int000") = intIDkousei

                        ' (属性）データセットの追加（工事属性のみ）
                        KaisouKihonRow(dr_t0000, bytKub, intIDkousei)

                        ' データセットへ追加(属性は1件以上なのでデータセットへ追加する)
                        ads_DataSet_G2.Table_KaisouKihon.Rows.Add(dr_t0000)
                    Next 'For Each dr_t0020 As DataRow In dt_t0020.Rows

                    ' 孫の工事取得
                    If Not KaisouKihon(bytKub, intKojiId) Then
                        Return False
                    End If

                Next 'For Each dr As DataRow In dt.Rows
            Catch ex As Exception
                Throw
            End Try

            ' Every path through the method that does not throw ends here with True.
            Return True
        End Function
#End Region

        ''' <summary>データ存在チェック</summary>
        ''' <param name="dic">工事書類テンプレート出力パラメータを指定する</param>
        ''' <returns></returns>
        ''' <remarks>
        ''' dicの内容
        ''' Dictionary(Of String, Object) dic_Syori
        ''' {
        '''     { "工事No", CInt() }
        '''   , { "作成日", CDate() }
        ''' }
        ''' </remarks>
        Public Overrides Function DataReadCheck(ByRef dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
            ' Checks only that a t_0020 attribute record with kubun 1 exists for the project ID.
            ' The creation date is read but has no effect on the result.
            Dim dt As New DataTable
            Try
                Dim intDataID As Integer = CInt(cls_DicSyori.ValueGet(dic, "工事No", GetType(Integer), 0))    'DB工事ID取得
                Dim datDataSakusei As Date = CDate(cls_DicSyori.ValueGet(dic, "作成日", GetType(DateTime), #12:00:00 AM#))

                '工事情報(t_0020)データ存在チェック
                dt = ta_t0020.GetDataBy_int000(1, intDataID)
                ' False means no attribute record was found. DataRead would then add no hierarchy
                ' row for this ID.
                If dt.Rows.Count = 0 Then
                    Return False
                End If
            Catch ex As Exception
                Throw
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Same existence check with the values passed directly. datDataSakusei and intSekisanID do
        ''' not affect the result.
        ''' </summary>
        Public Overloads Function DataReadCheck(intDataID As Integer, datDataSakusei As Date, intSekisanID As Integer) As Boolean
            Try
                Dim dt As New DataTable
                '工事情報(t_0020)データ存在チェック
                dt = ta_t0020.GetDataBy_int000(1, intDataID)
                If dt.Rows.Count = 0 Then
                    Return False
                End If
            Catch ex As Exception
                Throw
            End Try
            Return True
        End Function

        ''' <summary>
        ''' Adds a typed column for each name in a semicolon-separated list. The type comes from the
        ''' three letters before the last three characters, and the last three characters must form
        ''' a positive index. Empty names, existing columns and names with a non-positive index are
        ''' skipped. An unknown type code throws.
        ''' </summary>
        Protected Overloads Sub TableFieldCreat(ByRef tbl As System.Data.DataTable, strAddFieldNames As String)
            Try
                Dim arrFields As String() = strAddFieldNames.Split(";"c)
                Dim strField As String
                Dim strFieldType As String '型指定文字列(3桁)
                Dim typ As Type
                For Each strField In arrFields
                    If strField.Length <= 0 Then
                        Continue For
                    End If
                    If tbl.Columns.Contains(strField) Then
                        Continue For
                    End If

                    ' RowIndexGet returns -1 for an unparseable suffix, so an invalid name never
                    ' reaches the type lookup.
                    Dim int_idx As Integer = RowIndexGet(strField)   '出力インデックス
                    ' An index of 0 is also rejected, so a name such as "t_0036_vch000" never
                    ' becomes a column.
                    If int_idx <= 0 Then
                        '項目が不正(インデックスが存在しない)場合、項目追加対象外
                        Continue For
                    End If

                    ' For "t_0032_dat002" (length 13), Substring(7, 3) gives "dat".
                    strFieldType = strField.Substring(strField.Length - 6, 3) '型指定文字列は追加項目名の末尾6文字目からの3文字
                    Select Case strFieldType
                        Case "tin" : typ = GetType(Byte)
                        Case "dat" : typ = GetType(System.DateTime)
                        Case "vch" : typ = GetType(String)
                        Case "tex" : typ = GetType(String)
                        Case "mon" : typ = GetType(System.Decimal)
                        Case "sin" : typ = GetType(System.Int16)
                        Case "int" : typ = GetType(System.Int32)
                        Case "rea" : typ = GetType(System.Single)
                        Case "ima" : typ = GetType(Byte())
                        Case Else
                            ' Any code outside the listed ones stops the whole column setup with
                            ' an exception. No further names in the list are processed.
                            Throw New Exception("データ型の指定が存在しません。フィールド名が正しくない可能性があります。")
                    End Select
                    ' TableNewColumnAdd is asked to add the column. The Contains checks below set
                    ' the length limit only when the column is actually present afterwards.
                    TableNewColumnAdd(tbl, strField, typ)

                    '追加文字列(Table_Kouji用)の場合、列サイズを設定する
                    Select Case strFieldType
                        Case "tex"
                            If tbl.Columns.Contains(strField) Then
                                ' Text columns ("tex") get a very large character limit, and "vch"
                                ' columns get 255. Other types keep the DataColumn default.
                                tbl.Columns(strField).MaxLength = 536870910 'Max 536,870,910 characters.
                            End If
                        Case "vch"
                            If tbl.Columns.Contains(strField) Then
                                tbl.Columns(strField).MaxLength = 255       'Max 255 characters
                            End If
                    End Select
                Next
            Catch ex As Exception
                Throw
            End Try
        End Sub

        ''' <summary>
        ''' 出力インデックスの取得
        ''' </summary>
        ''' <param name="strFieldName">出力インデックスを取得する項目名</param>
        ''' <returns>出力インデックス</returns>
        ''' <remarks>
        ''' 出力インデックスは項目名の末尾3文字を数字型に変換したもの(末尾の3文字が数字でない場合,-1を返す)
        ''' </remarks>
        Private Function RowIndexGet(strFieldName As String) As Integer
            ' Starts at -1 so that names of three characters or fewer, which skip the parse,
            ' return -1.
            Dim int_idx As Integer = -1                           '出力インデックス
            ' Integer.TryParse sets the output to 0 when it fails, so the value is reset to -1 to
            ' keep the "not a number" result distinct. For example, "t_0036_vch018" gives 18, and
            ' "t_0036_vchabc" gives -1.
            If strFieldName.Length > 3 AndAlso Not Integer.TryParse(strFieldName.Substring(strFieldName.Length - 3), int_idx) Then
                int_idx = -1
            End If
            Return int_idx
        End Function

        ''' <summary>工事書類テンプレート情報取得</summary>
        ''' <param name="tbl">(参照渡し)データを返すテーブル</param>
        ''' <param name="BytKub">区分</param>
        ''' <param name="intID">工事ID</param>
        ''' <param name="strCurrentPath">出力対象のファイルのパス</param>
        ''' <returns>成否</returns>
        ''' <remarks></remarks>
        Protected Function TableTemplateData(ByRef tbl As System.Data.DataTable, BytKub As Byte, intID As Integer, strCurrentPath As String, SelectedIDs As String) As Boolean
            ' Builds the template output rows from the selected template IDs. A selected tab
            ' expands into all of its groups and their files. A selected group expands into its
            ' files under its tab. A selected file is added on its own.
            Dim tbl_t0010 As DataSet_G2.t_0010DataTable
            Dim ta_t0010 As New FX.DataSet_G2TableAdapters.t_0010TableAdapter

            Dim rows_Paret As IEnumerable(Of DataRow)
            Dim strTabMei As String = ""    'タブ名
            Dim strGroupMei As String = ""  'グループ名
            ' The sin002 value that links group and file rows to a tab. It is reassigned for each
            ' selected row.
            Dim shoGroup2 As Short = -1     'sin002(キー)
            Dim intTab As Integer = -1      'ID1
            Dim intGroup As Integer = -1
            ' Stays -1, so files selected on their own get ParentID -1 and no group subfolder.
            Dim intFile As Integer = -1

            '工事書類テンプレートで選択状態のファイルID
            Dim _SelectedFileID As Integer = -1


            '親(工事)のIDの行
            rows_Paret = From ds In tbl
                         Where ds("ID1") = intTab

            Try

                ' Fills the dataset's own t_0010 table. The lookups below use the separate copy
                ' held in tbl_t0010.
                ta_t0010.FillBy_int000(ads_DataSet_G2.t_0010, BytKub, intID)
                tbl_t0010 = ta_t0010.GetDataBy_int000(BytKub, intID)
                ' For example, "12;abc" yields "12" and "abc". The second token becomes -1 and
                ' matches only a row whose int001 is -1.
                Dim strSelectedFileIDs As String() = SelectedIDs.Split(";"c)

                '選択状態のファイルIDの行
                Dim rows_Selected = tbl_t0010.Where(Function(ds As DataSet_G2.t_0010Row) ds.int001 = _SelectedFileID)

                '-----------------------------------------------------------------------------
                'ルートのタブごとにループ
                '   ルートのタブの第1階層グループのデータごとにループ
                '      第2階層のデータ読み込み

                For Each strFileID As String In strSelectedFileIDs
                    ' TryParse leaves 0 on failure, so the value is set back to -1.
                    If Not Integer.TryParse(strFileID, _SelectedFileID) Then
                        _SelectedFileID = -1
                    End If
                    ' Re-runs the deferred query for the current ID, so it yields the template
                    ' rows whose int001 equals that ID.
                    For Each dr_t0010 As DataSet_G2.t_0010Row In rows_Selected
                        '第2階層結果行(SELECTSTRING形式)が存在する場合
                        If dr_t0010.sin002 = -1 Then
                            '第2階層選択行なら
                            shoGroup2 = dr_t0010.sin020
                            strTabMei = dr_t0010.vch021
                            ' The tab's own int001 becomes the ParentID of the group rows added
                            ' below.
                            intTab = dr_t0010.int001   'IDをタブに使用する

                            ' Selects the group rows of this tab: sin003 = -1 and sin002 equal to
                            ' the tab key, with nulls excluded, ordered by sin021. Each group is
                            ' then expanded with its files.
                            For Each dr As DataSet_G2.t_0010Row In tbl_t0010.Where(
                                Function(ds As DataSet_G2.t_0010Row)
                                    Return Not (ds.IsNull("sin003") OrElse
                                                ds("sin003") <> -1 OrElse
                                                ds.IsNull("sin002") OrElse
                                                ds("sin002") <> shoGroup2)
                                End Function).OrderBy(Function(ds) ds("sin021"))

                                '第2階層の明細データ追加
                                TableTemplate_Group(tbl, dr, intTab, strTabMei, tbl_t0010, strCurrentPath)
                            Next
                        Else
                            '第1階層軸データ行(COMBSTRINNG形式)
                            If dr_t0010.sin003 = -1 Then
                                shoGroup2 = dr_t0010.sin002   'sin002に内容あり、sin003はあり Group=sin02
                                intTab = TableTemplate_TabIDGet(tbl_t0010, shoGroup2)             'ID1        rowPearntとする
                                strTabMei = TableTemplate_TabMeiGet(tbl_t0010, intTab)         'VarLine
                                'sin002,sin003ともにあり
                                TableTemplate_Group(tbl, dr_t0010, intTab, strTabMei, tbl_t0010, strCurrentPath)
                            Else
                                '特定の入力項目から選択された場合、2次元に追加(ファイルの直下に追加)
                                TableTemplate_FileMeisaiAdd(tbl, dr_t0010, intFile, strGroupMei, strCurrentPath)
                            End If
                        End If
                    Next 'For Each dr_t0010 As Data
                Next
            Catch ex As Exception
                ' Every failure in the template build is wrapped with a message, and the original
                ' exception is kept as the inner exception.
                Throw New Exception("工事書類テンプレート情報取得エラー", ex)
            End Try
            Return True 'tbl作成完了
        End Function
#Region "TableTemplate_Group()"

        ''' <summary> TableTemplate_Group()
        ''' ルートのタブとグループ1~3 ,明細の追加 を行う。
        ''' </summary> <param name="tbl"> データセットに行える </param> <param name="dr_t0010"> 選択ＩＤ用 </param> <param name="intParentID"> 親(工事)のID </param> <param name="strTabMei"> タブ名 </param> <param name="tbl_t0010"> タブ配下データ </param> <remarks>
        ''' </remarks>
        Protected Sub TableTemplate_Group(ByRef tbl As System.Data.DataTable, dr_t0010 As DataSet_G2.t_0010Row, intParentID As Integer, strTabMei As String, tbl_t0010 As DataSet_G2.t_0010DataTable, strCurrentPath As String)
            ' Adds one group row under the given parent, then adds every file row belonging to
            ' that group under the group's own ID.
            Dim strGroupMei As String = ""  'グループ名
            Dim shoGroup2 As Short = -1     'sin002
            Dim intGroup As Integer = -1    'ID1
            Try
                ' The group row goes in first, so its files follow it in table order.
                TableTemplate_GroupMeisaiAdd(tbl, dr_t0010, intParentID, strTabMei, tbl_t0010)  'グループ明細追加
                ' The group name serves two purposes. It matches files through their vch012, and
                ' it names the subfolder in their file_path.
                strGroupMei = sk_DB.DBStr(dr_t0010("vch010"))  'vch010のデータ(グループ名)
                shoGroup2 = dr_t0010.sin002  'sin002              'rowからindexキーをもらい
                intGroup = dr_t0010.int001 'ID1
                Dim groupMeisaiDr As OrderedEnumerableRowCollection(Of DataSet_G2.t_0010Row)
                ' A file belongs to the group when its sin002 matches, its sin003 is not -1 and
                ' its vch012 equals the group name. Rows with any of these fields null are
                ' excluded. Files are ordered by sin021.
                groupMeisaiDr = tbl_t0010.Where(Function(ds As DataSet_G2.t_0010Row)
                                                    Return Not (ds.Issin002Null OrElse
                                                                ds.sin002 <> shoGroup2 OrElse
                                                                ds.Issin003Null OrElse
                                                                ds.sin003 = -1 OrElse
                                                                ds.Isvch012Null OrElse
                                                                ds.vch012 <> strGroupMei)
                                                End Function).OrderBy(Function(ds) ds("sin021"))

                '第2階層の明細データ追加
                For Each drGroup As DataSet_G2.t_0010Row In groupMeisaiDr
                    ' intGroup, the group's int001, becomes each file row's ParentID.
                    TableTemplate_FileMeisaiAdd(tbl, drGroup, intGroup, strGroupMei, strCurrentPath)
                Next
            Catch ex As Exception
                Throw
            End Try
        End Sub
#End Region

#Region "TableTemplate_GroupMeisaiAdd()"

        ''' <summary>TableTemplate_GroupMeisaiAdd()
        ''' グループテーブル情報を出力用データセットに行追加(1階層目:タブ内の第1階層グループ)。
        ''' </summary> <param name="tbl"> データセットに行える </param> <param name="dr_t0010"> タブ行の情報で重複判定しながら選択する </param> <param name="intParentID"> 親のＩＤ </param> <param name="strTabName"> 行の値に入れるグループ名（) </param> <param name="tbl_t0010"> グループ内検索データテーブル </param> <remarks>
        ''' </remarks>
        Protected Sub TableTemplate_GroupMeisaiAdd(ByRef tbl As System.Data.DataTable, dr_t0010 As DataSet_G2.t_0010Row, intParentID As Integer, strTabName As String, tbl_t0010 As DataSet_G2.t_0010DataTable)
            ' Adds one Kubun 0 group row under the tab ID. Its Line is its position among rows
            ' that already share that ParentID.
            Dim intParentIDGroup As Integer     'グループの親はルートのタブ
            intParentIDGroup = intParentID

            Dim dr_dataSetRow As DataRow
            ' Stays -1 when sin021 is null. Both label lookups then return an empty string.
            Dim sin021 As Short = -1
            Dim GroupMeisaiCnt As Integer '明細行数&次の行用

            Try
                '配下ID一覧(内容は全て同じ)
                Dim tbl_GroupMeisai As DataTable
                tbl_GroupMeisai = dr_t0010.Table

                '重複チェックの2行目以降用に現在のデータ件数を取得
                GroupMeisaiCnt = tbl.AsEnumerable.Where(Function(ds As DataRow)
                                                            Return ds("ParentID") = intParentIDGroup
                                                        End Function).Count

                'sin021が設定されていればセット
                If Not dr_t0010.Issin021Null Then
                    sin021 = CShort(dr_t0010("sin021"))
                End If

                ' Tableに１行追加(重複しない行)
                dr_dataSetRow = tbl.NewRow
                With dr_dataSetRow
                    .Item("ID1") = dr_t0010("int001")           'ＩＤ
                    .Item("ID2") = 0                            '次行がないので０
                    .Item("ParentID") = intParentIDGroup        '第1階層グループ：親は該当タブ
                    .Item("Line") = GroupMeisaiCnt + 1          '同じ行の件数
                    .Item("Kubun") = 0                          '0:工事,1:属性
                    .Item("t_0010_vch010") = dr_t0010("vch010") 'vch010   ｸﾞﾙｰﾌﾟ名(出力対象のテンプレートファイル名)
                    ' The same sin021 value feeds two different label lookups: the document kind
                    ' here and the submitter below.
                    .Item("t_0010_Kubun") = TableTemplate_DataKubunGet(sin021)
                    .Item("t_0010_vch011") = dr_t0010("vch011") 'vch011   ｾﾙ区分
                    .Item("t_0010_vch012") = dr_t0010("vch012") 'vch012   ｾﾙ列
                    .Item("t_0010_vch021") = dr_t0010("vch021") 'vch021   ｾﾙ行
                    .Item("t_0010_sin021") = TableTemplate_DataTeisyutusakiGet(sin021) 'sin021:記入者
                    .Item("t_0010_dat010") = dr_t0010("dat010") 'dat010   ﾌｨｰﾙﾄﾞ
                End With
                tbl.Rows.Add(dr_dataSetRow)

            Catch ex As Exception
                Throw
            End Try

        End Sub
#End Region

        ''' <summary>
        ''' Maps sin021 to a submitter label: 0 gives the orderer, 1 gives the contractor, and any
        ''' other value gives an empty string.
        ''' </summary>
        Protected Function TableTemplate_DataTeisyutusakiGet(sin021 As Short) As String
            Dim _str As String = ""
            Select Case sin021
                Case 0 : _str = "発注者"
                Case 1 : _str = "受注者"
                Case Else : _str = ""
            End Select
            Return _str
        End Function

        ''' <summary>
        ''' Maps sin021 to a document kind label for codes 0 to 3. Any other value, including -1,
        ''' gives an empty string.
        ''' </summary>
        Protected Function TableTemplate_DataKubunGet(sin021 As Short) As String
            Dim _str As String = ""
            Select Case sin021
                Case 0 : _str = "未設定"
                Case 1 : _str = "打ち合わせ簿"
                Case 2 : _str = "施工計画書"
                Case 3 : _str = "その他"
                Case Else : _str = ""
            End Select
            Return _str
        End Function

#Region "TableTemplate_TabIDGet()"

        ''' <summary> TableTemplate_TabID()
        ''' 指定のSINデータの取得
        ''' </summary> <param name="tbl_t0010"> データテーブル </param> <param name="sin020"> sin020のデータ </param> <remarks> </remarks> <returns>
        ''' </returns>
        Protected Function TableTemplate_TabIDGet(tbl_t0010 As System.Data.DataTable, sin020 As Short) As Integer
            ' Finds the tab row for a sin020 key: sin000 = 1, sin002 = -1 and a matching sin020.
            ' Only one such row may exist.
            Dim rows As IEnumerable(Of DataRow)
            rows = tbl_t0010.AsEnumerable.Where(Function(ds As DataRow)
                                                    Return Not (ds("sin000") <> 1 OrElse
                                                                ds("sin002") <> -1 OrElse
                                                                ds("sin020") <> sin020)
                                                End Function)
            Try
                ' The query is deferred. Count runs it once, and rows(0) runs it again.
                Select Case rows.Count      'タブデータが存在すれば
                    Case 1
                        TableTemplate_TabIDGet = rows(0)("int001")
                    Case 0
                        ' The -1 is never returned, because the exception thrown on the next line
                        ' ends the call.
                        TableTemplate_TabIDGet = -1
                        Throw New ApplicationException("タブの明細データが存在しません")
                    Case Else
                        Throw New ApplicationException("タブの明細データが複数存在します")
                End Select
            Catch ex As Exception
                Throw
            End Try
        End Function
#End Region

#Region "TableTemplate_TabMeiGet()"

        ''' <summary> TableTemplate_TabMeiGet()
        ''' タブ名を取得する。
        ''' </summary> <param name="tbl_t0010"> データテーブル </param> <param name="int001"> int001のデータ </param> <remarks> </remarks> <returns>
        ''' </returns>
        Protected Function TableTemplate_TabMeiGet(tbl_t0010 As System.Data.DataTable, int001 As Integer) As String
            ' Returns the vch021 of the first row whose int001 equals the argument and whose
            ' sin002 is -1, or an empty string when there is none.
            Dim rows As IEnumerable(Of DataRow)
            rows = tbl_t0010.AsEnumerable.Where(Function(ds As DataRow)
                                                    ' And evaluates both comparisons on every row, not
                                                    ' just when the first one holds.
                                                    Return (ds("int001") = int001 And ds("sin002") = -1)
                                                End Function)
            Try
                Select Case rows.Count      'タブデータが存在すれば
                    Case Is > 0
                        TableTemplate_TabMeiGet = rows(0)("vch021")
                    Case Else
                        TableTemplate_TabMeiGet = ""
                End Select
            Catch ex As Exception
                Throw
            End Try
        End Function
#End Region

        ''' <summary>
        ''' Looks up a group by its sin002 key and vch010 name. It returns the group's int001 when
        ''' exactly one row matches and -1 when none do, and it throws when there are several.
        ''' </summary>
        Protected Function TableTemplate_GroupIDGet(tbl_t0010 As DataSet_G2.t_0010DataTable, _
                                                    sin020 As Short, _
                                                    strGroupMei As String) As Integer
            Dim rows As IEnumerable(Of DataSet_G2.t_0010Row)
            Dim retInt As Integer = -1

            rows = tbl_t0010.Where(Function(ds As DataSet_G2.t_0010Row)
                                       Return Not (ds.IsNull("sin002") OrElse
                                                   ds("sin002") <> sin020 OrElse
                                                   ds.IsNull("vch010") OrElse
                                                   ds("vch010") <> strGroupMei)
                                   End Function)
            Try
                Select Case rows.Count      'タブデータが存在すれば
                    Case 1
                        retInt = rows(0).int001
                    Case 0
                        retInt = -1

                    Case Else
                        retInt = -1
                        Throw New ApplicationException(
                                    String.Format("グループ:{0}の明細データが複数存在します", strGroupMei))
                End Select

                Return retInt
            Catch ex As Exception
                Throw
            End Try

        End Function


#Region "TableTemplate_FileMeisaiAdd()"

        ''' <summary>データ(１行)を出力用データセットに行追加(2階層目:タブ内の第1階層グループごとの第2階層データ単位)。
        ''' </summary> <param name="tbl"> データセットに行える </param> <param name="dr_t0010"> タブ行の情報で重複判定しながら選択する </param> <param name="ParentID"></param> <param name="GroupMei"></param> <param name="strCurrentPath"></param> <remarks></remarks> <returns></returns>
        Protected Sub TableTemplate_FileMeisaiAdd(ByRef tbl As System.Data.DataTable, dr_t0010 As DataSet_G2.t_0010Row, ParentID As Integer, GroupMei As String, strCurrentPath As String)
            ' Adds one Kubun 1 file row under the given group ID, with the output folder and file
            ' name built from the template row.
            Dim intParentID As Integer      'ファイル階層の親はグループ階層！
            intParentID = ParentID

            Dim dr_dataSet As DataSet_G2.Table_TemplateRow

            Dim strKoujiMei As String
            Dim intKoujiNo As Integer
            Dim dt_t0010 As DataSet_G2.t_0010DataTable
            Dim strValue As String
            Dim GroupMeisaiCnt_2 As Integer '明細行数&次の行用  (GroupMeisaiCntは、ルート分のグローバルに置き換え)

            Try
                '両階層Tableデータ
                dr_dataSet = tbl.NewRow

                'Gropu2階層データ
                strKoujiMei = sk_DB.DBStr(dr_t0010("vch010"))

                '配下ID一覧
                dt_t0010 = dr_t0010.Table

                intKoujiNo = dr_t0010.int000
                ' vch000 becomes the file extension.
                strValue = sk_DB.DBStr(dr_t0010("vch000"))

                ' Line counts earlier rows with the same ParentID plus one, so files under one
                ' group are numbered 1, 2, 3 in insertion order.
                GroupMeisaiCnt_2 = tbl.AsEnumerable.Where(Function(ds As DataRow)
                                                              Return ds("ParentID") = intParentID
                                                          End Function).Count

                'データテーブルの更新---------------------------------------------------------
                Dim dr As DataSet_G2.Table_TemplateRow = dr_dataSet

                'パスとファイル名の取得---------------------------------------------------------------
                With dr
                    .ID1 = dr_t0010.int001
                    .ID2 = 0
                    .ParentID = intParentID
                    .Line = GroupMeisaiCnt_2 + 1
                    .Kubun = 1
                    .t_0010_vch010 = strKoujiMei
                    ' The group name is cleaned of invalid file name characters before it is
                    ' combined. For example, folder "out" and group "A?B" give "out\A_B".
                    .file_path = IO.Path.Combine(strCurrentPath, _
                                                 ValidFileName(GroupMei))
                    ' For example, vch010 "plan?1" and vch000 "xlsx" give "plan_1.xlsx".
                    .file_name = ValidFileName(strKoujiMei) & "." & strValue
                End With

                tbl.Rows.Add(dr_dataSet)

            Catch ex As Exception
                Throw
            End Try

        End Sub
#End Region

#Region "TableCardData()"

        ''' <summary>TableCardData()
        ''' 概要:工事書類カードテーブル登録関数
        ''' </summary> <param name="tbl"> 参照渡し </param> <remarks>
        ''' </remarks> <returns>
        ''' </returns>
        Protected Function TableCardData(ByRef tbl As System.Data.DataTable, BytKub As Byte, intID As Integer) As Boolean
            ' For each card item name, looks up its definition in s_0001 (table number, item
            ' number and format key) and adds one card row through TableCardDataAdd.
            Dim intTableNo As Integer = -1
            Dim int001 As Integer = -1
            Dim strSetDataName As String
            Dim strDataName As String = ""
            Dim ta_s0001 As New FX.DataSet_G2TableAdapters.s_0001TableAdapter
            Dim tbl_s0001 As DataSet_G2.s_0001DataTable

            Try
                'データ項目名一覧の取得
                Dim strSetDataNames As List(Of String) = TableCardDataNameGet(XMLTeigi)

                '-----------------------------------------------------------
                'データ項目ごとにデータ取得して出力用データに追加する
                For Each strSetDataName In strSetDataNames
                    '一覧表示するアイテムのデータID取得
                    tbl_s0001 = ta_s0001.GetDataBy_vch010(strSetDataName)

                    'データ出力※一覧表示するアイテムがDBに存在する場合
                    If tbl_s0001.Rows.Count = 1 Then
                        intTableNo = tbl_s0001(0).int000                 'データテーブル番号
                        int001 = tbl_s0001(0).int001                     '項目番号
                        strDataName = tbl_s0001(0).vch020                '項目名
                        ' intTableNo is passed as a G2_CardTableNo. Numbers outside 30 to 38 are
                        ' logged in TableCardDataAdd but still add a row.
                        If Not TableCardDataAdd(tbl, strSetDataName, intTableNo, BytKub, intID, int001, strDataName) Then
                            Return False
                        End If
                    End If
                Next
                Return True
            Catch ex As Exception
                ' Failures are wrapped with a card-specific message, and the original exception is
                ' kept inside.
                Throw New Exception("工事書類カード情報取得エラー", ex)
            End Try
        End Function
#End Region

#Region "TableCardDataNameGet()"

        ''' <summary>TableCardDataNameGet()
        ''' 項目名一覧の取得(工事書類)
        ''' </summary> <remarks></remarks> <returns></returns>
        Protected Function TableCardDataNameGet() As List(Of String)
            ' Default card item names, used when no XML definition is set.
            Dim strNames As String
            TableCardDataNameGet = Nothing

            strNames = "工事名" _
                & ";路線名" _
                & ";工事場所" _
                & ";発注元名" _
                & ";入力者名" _
                & ";工期年月日(開始)" _
                & ";工期年月日(終了)" _
                & ";更新日" _
                & ";共同企業体名" _
                & ";会社名" _
                & ""
            ' The string has no trailing separator, so the split gives exactly ten names.
            TableCardDataNameGet = strNames.Split(";"c).ToList
        End Function
#End Region

#Region "TableCardDataNameGet(xmlDocTeigi)"

        ''' <summary>TableCardDataNameGet(xmlDocTeigi)
        ''' 項目名一覧の取得(工事書類)
        ''' </summary> <remarks></remarks> <returns></returns>
        Protected Function TableCardDataNameGet(xmlDoc As System.Xml.Linq.XDocument) As List(Of String)
            ' Collects the card item names from the XML definition, in document order, without
            ' empty strings or duplicates.
            Dim nodeSettingSrchItems As IEnumerable(Of System.Xml.Linq.XElement)
            Dim strDataName As String
            Dim List_DataNames As New List(Of String)

            '抽出項目定義をデータセットに追加
            Try
                ' A missing document means all default items. A document with no matching elements
                ' gives an empty list, and then no card rows are added.
                If xmlDoc Is Nothing Then
                    '抽出定義がない場合、全てのデータ項目
                    Return TableCardDataNameGet()
                End If

                'テーブル=Table_Cardの属性タグ＜比較文字列＞の値を取得
                nodeSettingSrchItems _
                                    = From element In xmlDoc.Descendants("テーブル") _
                                      Where element.Attribute("テーブル").Value = "Table_Card"

                'ノードに設定されている項目を取得
                For Each nodeItem As System.Xml.Linq.XElement In nodeSettingSrchItems.Descendants("比較文字列")
                    strDataName = nodeItem.Value
                    ' Duplicates are dropped with a linear Contains, so the first occurrence
                    ' decides the order.
                    If strDataName.Length > 0 AndAlso
                        Not List_DataNames.Contains(strDataName) Then
                        List_DataNames.Add(strDataName)
                    End If
                Next
            Catch ex As Exception
                Throw
            End Try
            Return List_DataNames
        End Function
#End Region

#Region "TableCardDataAdd()"

        ''' <summary>TableCardDataAdd()
        ''' </summary> <param name="tbl"></param> <param name="strDataName">データ項目名</param> <param name="tableNo">取得したSELECT結果の参照テーブル</param> <param name="int000">工事ID(t_0000.int000)</param> <param name="int001">参照してきた項目番号</param> <remarks></remarks> <returns></returns>
        Protected Function TableCardDataAdd(ByRef tbl As DataTable,
                                            strDataName As String,
                                            tableNo As G2_CardTableNo,
                                            BytKub As Byte,
                                            int000 As Integer,
                                            int001 As Integer,
                                            vch020 As String) As Boolean
            ' Reads one card value from the typed table chosen by tableNo and adds a row
            ' describing it. If no single value is found, the row still appears, with an empty
            ' DataValue.
            Dim dr As DataRow

            Dim dattim As Date
            Dim obj As Object
            Dim obj_DataName As String = ""
            Dim strValue As String = ""

            Dim dt_card As DataTable

            Try
                ' Each table number has its own adapter and value column. The query filters by
                ' kubun, project ID and item number.
                Select Case tableNo
                    Case G2_CardTableNo.t0030_Byte : dt_card = ta_t0030.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "tin010"
                    Case G2_CardTableNo.t0031_Money : dt_card = ta_t0031.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "mon010"
                    Case G2_CardTableNo.t0032_DataTime : dt_card = ta_t0032.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "dat010"
                    Case G2_CardTableNo.t0033_SmallInt : dt_card = ta_t0033.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "sin010"
                    Case G2_CardTableNo.t0034_Integer : dt_card = ta_t0034.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "int010"
                    Case G2_CardTableNo.t0035_OLEobject : dt_card = ta_t0035.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "ima010"
                    Case G2_CardTableNo.t0036_Text : dt_card = ta_t0036.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "vch010"
                    Case G2_CardTableNo.t0037_Memo : dt_card = ta_t0037.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "tex010"
                    Case G2_CardTableNo.t0038_Single : dt_card = ta_t0038.GetDataBy_int000int001(BytKub, int000, int001) : obj_DataName = "rea010"
                    Case Else
                        ' For example, table number 39 logs a warning naming "t_0039". An empty
                        ' table is then used, so the row is still added.
                        myFilelog.Append(
                            String.Format("該当のテーブルNo:{0}は対応していません。(テーブルt_{0:0000}はTable_Cardのデータではありません",
                                          CInt(tableNo)),
                            EventLogEntryType.Warning _
                            , 1)
                        dt_card = New DataTable
                End Select

                dr = tbl.NewRow
                With dr
                    .Item("ID1") = tableNo                      'Table1のテーブル名(出力時)
                    ' ID2 is a running number across the whole card table. For example, the third
                    ' row added to an empty table gets 3.
                    .Item("ID2") = tbl.Rows.Count + 1           'ID2  Rowごとのデータ明細
                    .Item("ParentID") = int000                  'ParentID
                    .Item("Line") = int001                      'Line
                    .Item("Kubun") = BytKub                     '工事区分
                    .Item("DataName") = strDataName             'vch020(一覧タイトル用)
                    .Item("DataValue") = ""                     '表示データ（行ごとに)

                    '一覧表示アイテム[obj_DataName]のデータ存在チェック
                    'データ単位にデータ内容を取得
                    If dt_card.Rows.Count = 1 Then
                        obj = dt_card.Rows(0)(obj_DataName)
                        If IsDBNull(obj) Then
                            .Item("DataValue") = ""
                        Else
                            ' Dates are formatted according to vch020, and every other type is
                            ' written with ToString.
                            If tableNo = G2_CardTableNo.t0032_DataTime Then
                                dattim = CDate(obj)

                                'データ項目ごとの編集
                                'vch020(一覧タイトル用)によって出力形式が異なる場合は、こちらで定義しなおす
                                'vch020(一覧タイトル用)が前提だが、数あれば(複数のアイテムを検索するのであれば)
                                'DataNameに編集対象(vch020(一覧タイトル用))を指定し、
                                'DataValueに編集したデータを設定すればよい
                                Select Case vch020
                                    ' "/" in a custom format is replaced by the current culture's
                                    ' date separator. "imdate_imtime" and "imtime" use the
                                    ' culture's general and long time formats.
                                    Case "imdate" : .Item("DataValue") = dattim.ToString("yyyy/MM/dd")
                                    Case "imdate_imtime" : .Item("DataValue") = dattim.ToString()
                                    Case "imtime" : .Item("DataValue") = dattim.ToLongTimeString()
                                    ' An unrecognised format key leaves DataValue empty even when
                                    ' a date exists.
                                    Case Else
                                End Select
                            Else
                                .Item("DataValue") = obj.ToString
                            End If
                        End If

                    End If

                End With
                tbl.Rows.Add(dr)
                Return True
            Catch ex As Exception
                Throw
            End Try
        End Function
#End Region

        ''' <summary>XMLで定義した工事書類情報を返す。
        ''' 見出し行単位選択を行っている場合、該当する行の結果を返す
        ''' </summary>
        Friend Property XMLTeigi As Xml.Linq.XDocument
            Get
                ' TableCardData reads this through TableCardDataNameGet each time it runs.
                Return xmlDocTeigi
            End Get
            Set(value As Xml.Linq.XDocument)
                xmlDocTeigi = value
            End Set
        End Property

        ''' <summary>
        ''' ファイル名に使用できない文字を_に置換
        ''' </summary>
        ''' <param name="s"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function ValidFileName(s As String) As String
            ' Replaces each character that Path.GetInvalidFileNameChars reports with "_". For
            ' example, "a:b?c" becomes "a_b_c".
            Dim rc As String = s
            Dim ltInvalidChars As Char() = IO.Path.GetInvalidFileNameChars

            For Each c As Char In ltInvalidChars
                rc = rc.Replace(c, "_")
            Next
            Return rc
        End Function

        ''' <summary>
        ''' Each value equals the number of the card table it selects. For example, 36 means t_0036,
        ''' text, read from column vch010. The s_0001 table number is compared with these values,
        ''' and the value is stored as ID1 of each card row.
        ''' </summary>
        Public Enum G2_CardTableNo
            t0030_Byte = 30
            t0031_Money = 31
            t0032_DataTime = 32
            t0033_SmallInt = 33
            t0034_Integer = 34
            t0035_OLEobject = 35
            t0036_Text = 36
            t0037_Memo = 37
            t0038_Single = 38
        End Enum
    End Class
End Namespace
