Imports System.Math
Imports FX.DataOperator
Imports SkClasses.Common
Imports System.Linq
Imports SkClasses.Common.SkStringMath


Namespace FX
'建設Ace設計書データマネージャークラス
Partial Public Class DataManager_GI
    Inherits DataManager

    ''' <summary>
    ''' Typed dataset that every read fills and that DataSelectRead hands back as the report source;
    ''' its Table_KaisouKihon gains the flattened T031 columns in the constructor.
    ''' </summary>
    Protected ads_DataSet_GI As DataSet_GI
    Protected ta_KaisouKihon As New DataSet_GITableAdapters.Table_KaisouKihonTableAdapter
    Protected ta_KaisouMeisai As New DataSet_GITableAdapters.Table_kaisoumeisaiTableAdapter
    Protected ta_T031 As New DataSet_GITableAdapters.T031TableAdapter

    Protected m_Syamei As String  '社名
    Protected m_Shimei As String    '氏名
    Protected m_Address As String   '住所
    Protected m_TEL As String       '電話番号
    Protected m_FAX As String       'FAX番号
    ''' <summary>
    ''' Maps each output label, such as 出力会社名, to the value read by GIUserDataGet; it starts with
    ''' empty strings, so rows get blanks when no value is read.
    ''' </summary>
    Protected hs_CompanyInfo As Hashtable
    ''' <summary>
    ''' Maps the same labels to the Table_KaisouKihon column that receives each value, e.g. 出力会社名 to
    ''' T330_M001.
    ''' </summary>
    Protected hs_CompanyInfoField As Hashtable

    Private cls_skStringData As New SkStringData

    Public Sub New()
        str_SystemID = "GI"
        ' The dataset must exist before TableFieldCreat runs, because that call adds the branch
        ' columns to its tables.
        ads_DataSet_GI = New DataSet_GI

        'テーブル、フィールド作成
        Call TableFieldCreat()

        'ユーザー情報
        Dim sArry() As String = {"出力会社名=T330_M001", "出力住所=T330_M002", "出力氏名=T330_M003", _
                                 "出力TEL=T330_M004", "出力FAX=T330_M005"}
        Dim s業者 As String
        Dim s顧客 As String
        hs_CompanyInfo = New Hashtable
        hs_CompanyInfoField = New Hashtable
        For Each s As String In sArry
            ' Entries without exactly one "=" are skipped; for a repeated label the first pair
            ' wins, and both tables always end up with the same keys.
            If s.Split("=").Count = 2 Then
                s顧客 = s.Split("=")(0)
                s業者 = s.Split("=")(1)
                If hs_CompanyInfo.ContainsKey(s顧客) = False Then
                    hs_CompanyInfo.Add(s顧客, "")
                End If
                If hs_CompanyInfoField.ContainsKey(s顧客) = False Then
                    hs_CompanyInfoField.Add(s顧客, s業者)
                End If
            End If
        Next
    End Sub

    '***************************************************************************************************
    '機能: プレビュー用データソースデータセットリード
    '引数: ByRef ds  データセット
    '戻値: True データあり／False データなし
    '***************************************************************************************************
    Public Overrides Function DataSelectRead(ByRef ds As System.Data.DataSet) As Boolean
        Try
            Dim dtKaisouKihon As DataSet_GI.Table_KaisouKihonDataTable
            Dim dtT031 As DataSet_GI.T031DataTable
            Dim intID1 As Integer
            Dim blnData As Boolean = False

            ' Both tables are filled in full; picking top-level rows and their branches happens in
            ' memory below.
            ta_KaisouKihon.Fill(ads_DataSet_GI.Table_KaisouKihon)
            ta_T031.Fill(ads_DataSet_GI.T031)

            'ユーザー情報取得
            Call GIUserDataGet()

            dtKaisouKihon = ads_DataSet_GI.Table_KaisouKihon
            dtT031 = ads_DataSet_GI.T031
            ' Only rows with Kubun = 1 and a non-null T030_L000 count as top-level records; other
            ' rows stay in the table without company data or branch values.
            For Each drKaisouKihon As DataSet_GI.Table_KaisouKihonRow In dtKaisouKihon.Where(Function(a) a.Kubun = 1 AndAlso a.IsT030_L000Null = False)
                Dim iL000 As Integer = drKaisouKihon.T030_L000
                blnData = True
                'ユーザー情報追加
                Call GIUserDataAdd(drKaisouKihon)

                ' Branch numbers 0 to 3 match the four column sets made by TableFieldCreat, so
                ' every target column exists; a T031 row with any other L001 is ignored, and two
                ' rows with the same L001 leave the later row's values.
                For Each dr031 As DataSet_GI.T031Row In dtT031.Where(Function(a) a.L000 = iL000 AndAlso a.L001 < 4 AndAlso a.L001 >= 0)
                    intID1 = dr031.L001

                    For Each dcT031 As DataColumn In ads_DataSet_GI.T031.Columns
                        Dim strT031FieldName As String = dcT031.ColumnName
                        ' Every T031 column, key columns included, is copied; e.g. column L001 of
                        ' branch 2 lands in T031_L001_2 when the table is named T031.
                        Dim strKaisouKihonNewFieldname As String = KaisouKihonNewFieldName(dcT031, intID1)
                        drKaisouKihon.Item(strKaisouKihonNewFieldname) = dr031.Item(strT031FieldName)
                    Next
                Next
            Next
            '引数でnewしたデータセットにads_DataSet_GIのテーブルを移し変える。（将来的にはでデータセット毎移し変えるだけの想定）
            ds = ads_DataSet_GI
            ' Returns True only when at least one top-level row was found.
            Return blnData
        Catch ex As Exception
            Throw
        End Try
    End Function

    '***************************************************************************************************
    '機能: 設計書プレビュー用データソースデータセットリード（帳票クラス呼出用）
    '引数: ByRef ds  データセット
    '     : ByRef dicPrm 辞書型パラメータ
    '戻値: True  データあり／False データなし
    '***************************************************************************************************
    Public Overrides Function DataRead(ByRef ds As System.Data.DataSet, ByRef dicPrm As Dictionary(Of String, Object)) As Boolean
        Dim IsRead As Boolean = False
        Try
            ' Missing keys fall back to 0, 0 and the current time; the values are kept in fields.
            int_DataID = cls_DicSyori.ValueGet(dicPrm, "工事No", GetType(Integer), 0)
            int_SekisanID = cls_DicSyori.ValueGet(dicPrm, "積算No", GetType(Integer), 0)
            dat_DataSakusei = cls_DicSyori.ValueGet(dicPrm, "作成日", GetType(Date), Now())
            ' Delegates to the DataRead overload that takes the IDs and the date separately.
            IsRead = Me.DataRead(ds, int_DataID, dat_DataSakusei, int_SekisanID)
        Catch ex As Exception
            Throw
        End Try
        Return IsRead
    End Function

    '*********************************************************************************
    '機能: ＩＤチェック
    '引数: Dictionary キー
    '戻値: 正常-True　警告メッセージ有-False 
    '*********************************************************************************
    Public Overrides Function DataReadCheck(ByRef dic As Dictionary(Of String, Object)) As Boolean
        Try
            '戻り値
            Dim Ret As Boolean    'ステイタス 

            Dim tmpTbl As New DataTable
            Dim sDate As DateTime

            Dim skDB As New SkClasses.Common.SkDB.SkDB

            Dim ID1 As Integer
            Dim ID2 As Integer
            ID1 = cls_DicSyori.ValueGet(dic, "工事No", 0)
            ID2 = cls_DicSyori.ValueGet(dic, "積算No", 0)
            ' The 作成日 handed back by the selection (or the caller's) is compared with the estimate's M900 作成日.
            Me.dat_DataSakusei = cls_DicSyori.ValueGet(dic, "作成日", GetType(Date), Me.dat_DataSakusei)

            tmpTbl = Me.ta_T031.GetDataByID(ID1, ID2)

            ' No T031 row for this 工事No and 積算No pair makes the check fail with False.
            If tmpTbl.Rows.Count = 0 Then
                Ret = False
                Return Ret
            Else
                Dim strM900 As String = skDB.DBStr(tmpTbl(0).Item("M900"))
                ' M900 holds key=value pairs; only the 作成日 entry is used, and when it is absent or
                ' empty the check passes with True.
                Dim strDate As String = cls_skStringData.PrmGet(strM900, "作成日")
                If strDate.Length > 0 Then
                    sDate = DateTime.Parse(strDate)
                    ' Only the date parts are compared, so 10:00 and 15:00 on the same day match;
                    ' a different day leaves through Exit Function, returning Ret as False. Text
                    ' that DateTime.Parse cannot read raises an exception that is rethrown.
                    If Me.dat_DataSakusei.Date = sDate.Date Then
                        Ret = True
                    Else
                        Ret = False
                        Exit Function
                    End If
                End If
            End If

            Return True
        Catch ex As Exception
            Throw
        End Try
    End Function

    '機能: データセットテーブルフィールド作成
    Protected Overrides Sub TableFieldCreat()
        '階層基本情報テーブル作成
        For i1 As Integer = 0 To 3
            ' Adds four copies of every T031 column, suffixed _0 to _3, which is the branch range
            ' DataSelectRead accepts.
            Call TableFieldAdd(ads_DataSet_GI.Table_KaisouKihon, ads_DataSet_GI.T031, i1)
        Next
    End Sub

    '機能: テーブルフィールド追加（イベントで呼出・処理追加のため）
    '引数: tbl テーブル
    '      intEdaNo 枝番号
    Protected Sub TableFieldAdd(ByRef tbl As DataTable, _
                                ByVal tblRef As DataTable, _
                                Optional ByVal intEdaNo As Integer = -1)
        Dim strColumnName As String
        Dim strNewColumnName As String
        For Each clmn As DataColumn In tblRef.Columns
            strColumnName = clmn.ColumnName
            strNewColumnName = KaisouKihonNewFieldName(clmn, intEdaNo)
            Call TableNewColumnAdd(tbl, strNewColumnName, clmn.DataType)
        Next
    End Sub

    '機能:T031のフィールド名を変換。フィールド名[1_xxxxx]
    '引数: フィールド名, 枝番号
    Protected Function KaisouKihonNewFieldName(ByVal clmn As DataColumn, Optional ByVal intEdaNo As Integer = -1) As String
        Try
            ' A negative branch number, the default, gives the name without a suffix.
            If intEdaNo >= 0 Then
                ' e.g. table T031, column A001 and branch 3 give T031_A001_3.
                Return clmn.Table.TableName & "_" & clmn.ColumnName & "_" & intEdaNo.ToString
            Else
                Return clmn.Table.TableName & "_" & clmn.ColumnName
            End If

        Catch ex As Exception
            Throw
        End Try
    End Function

    Protected Overridable Sub GIUserDataGet()
        Dim tbl掛率分類マスタ As New DataSet_GITableAdapters.S000TableAdapter
        Try
            ' When the registry value is missing the method returns early, the company values stay
            ' empty strings and the rows receive blanks.
            Dim strDbPath As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VB and VBA Program Settings\ct\setup", "path", Nothing)
            If strDbPath = Nothing Then
                Exit Sub
            End If
            Dim ta As New DataSet_GITableAdapters.T330TableAdapter
            ' Keys are copied to a list first so that the Hashtable is not changed while it is
            ' being enumerated.
            Dim lst As New List(Of String)
            Dim entry As DictionaryEntry
            For Each dt In hs_CompanyInfo
                entry = dt
                lst.Add(entry.Key.ToString)
            Next
            For Each str As String In lst
                ' Each label key is passed as the query parameter, and the returned text replaces
                ' the empty placeholder.
                Dim s As String = ta.ScalarQuery_M010_A001(str)
                hs_CompanyInfo(str) = s
            Next

        Catch ex As Exception
            Throw
        Finally
            tbl掛率分類マスタ = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Called for each top-level row in DataSelectRead, after GIUserDataGet has filled the values.
    ''' </summary>
    Protected Overridable Sub GIUserDataAdd(ByRef drKaisouKihon As DataRow)
        Dim sValue As String
        Dim sCol As String
        For Each obj As Object In hs_CompanyInfo.Keys
            sValue = hs_CompanyInfo.Item(obj)
            sCol = hs_CompanyInfoField.Item(obj)
            ' Labels whose target column is absent from the row's table are skipped without error.
            If drKaisouKihon.Table.Columns.Contains(sCol) Then
                drKaisouKihon.Item(sCol) = sValue
            End If
        Next
    End Sub


    Protected Overridable Sub KaisouMeisaiTableValueSet(ByRef tbl As DataTable)
        Dim dr As DataRow

        ' Other tables pass through untouched; any row error is wrapped with a message naming the
        ' detail table.
        If tbl.TableName = "Table_KaisouMeisai" Then
            Try
                For Each dr In tbl.Rows
                    TekiyoCodeData(dr)
                Next
            Catch ex As Exception
                Throw New Exception("階層明細情報テーブルデータ作成エラー", ex)
            End Try
        End If
    End Sub

    '機能: ACの場合「採用コードを対応コードセット
    '引数: dr　レコード
    '戻値: なし
    Protected Sub TekiyoCodeData(ByRef dr As DataRow)
        'Table_kaisoumeisai.対応コード
        'T040.M900;ｺｰﾄﾞ_編集=AC0010101_採用;ｺｰﾄﾞ=AC0010101_採用;
        Dim strTukekaeCode As String = ""
        ' Holds the letters that the T040_A006 value is tested against below.
        Dim strCode As String = "AC"

        Try
            ' T040_M900 is a key=value list; e.g. ｺｰﾄﾞ_編集=AC0010101_採用;ｺｰﾄﾞ=AC0010101_採用; yields
            ' AC0010101_採用 for both TukekaeCode and T040_A004M900.
            Dim strSyubetsu As String = dr("T040_M900")
            strTukekaeCode = cls_skStringData.PrmGet(strSyubetsu, "ｺｰﾄﾞ_編集")
            ' ｺｰﾄﾞ_編集 takes priority; ｺｰﾄﾞ is read only when it is empty.
            If strTukekaeCode.Length = 0 Then
                strTukekaeCode = cls_skStringData.PrmGet(strSyubetsu, "ｺｰﾄﾞ")
            End If

            dr.Item("TukekaeCode") = strTukekaeCode
            ' With no code in M900, T040_A004M900 falls back to T040_A004, and TukekaeCode is
            ' replaced by T040_A004 only when the one-letter A006 code is A or C.
            If strTukekaeCode.Length = 0 Then
                dr.Item("T040_A004M900") = dr.Item("T040_A004")
                If dr.Item("T040_A006").ToString.Length > 0 AndAlso strCode.Contains(dr.Item("T040_A006").ToString) Then
                    dr.Item("TukekaeCode") = dr.Item("T040_A004")
                End If
            Else
                dr.Item("T040_A004M900") = strTukekaeCode
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Public Function MDCDataGet(ByVal dicPrm As Dictionary(Of String, Object), ByRef dicNewPrm As Dictionary(Of String, Object)) As Boolean
        Dim Ret As Boolean = True
        Dim strDataBasePath As String = ""
        Dim strSekkeisyoMDBPath As String = ""
        Dim strNewData As String
        Dim tblT030 As DataSet_GI.Table_KaisouKihonDataTable
        Dim max30 As Integer
        Try
            '他の項目はコピー
            For Each dc As KeyValuePair(Of String, Object) In dicPrm
                ' All incoming parameters are copied first, so the caller's entries are kept even
                ' when the method returns False.
                cls_DicSyori.ValueSet(dicNewPrm, dc.Key, dc.Value)
            Next

            '工事No 今までと同じにすると帳票出力になったとき工事Noが積算Noになる
            strDataBasePath = cls_DicSyori.ValueGet(dicPrm, "データベースパス", "")
            Dim ID1 As Integer = cls_DicSyori.ValueGet(dicPrm, "工事No", 0)
            Dim ID2 As Integer = cls_DicSyori.ValueGet(dicPrm, "積算No", 0)
            ' Only the first T030 row for the 工事No is used.
            tblT030 = ta_KaisouKihon.GetDataBy_T030L000(ID1)
            If tblT030.Rows.Count > 0 Then
                If tblT030(0).Item("T030_M014") IsNot DBNull.Value Then
                    strSekkeisyoMDBPath = CStr(tblT030(0).Item("T030_M014"))
                    ' T030_L013 is read only when M014 is non-null; it becomes the new 工事No.
                    max30 = tblT030(0).Item("T030_L013")
                End If
                If strSekkeisyoMDBPath.Length > 0 Then
                    ' The design file is looked up in a folder beside the database named after it
                    ' plus "files": for dir\job.mdb and M014 sekkei.mdb the path is
                    ' dir\jobfiles\sekkei.mdb.
                    strNewData = System.IO.Path.GetDirectoryName(strDataBasePath)
                    strNewData = System.IO.Path.Combine(strNewData, System.IO.Path.GetFileNameWithoutExtension(strDataBasePath) & "files")
                    strNewData = System.IO.Path.Combine(strNewData, strSekkeisyoMDBPath)
                    ' When the file is found, the database path and 工事No in the new dictionary are
                    ' replaced; a missing file throws with its full path in the message.
                    If System.IO.File.Exists(strNewData) = True Then
                        cls_DicSyori.ValueSet(dicNewPrm, "データベースパス", strNewData)
                        cls_DicSyori.ValueSet(dicNewPrm, "工事No", max30)
                    Else
                        Throw New ApplicationException(String.Format("設計書ファイル:{0}はありません。確認して下さい", strNewData))
                    End If
                Else
                    ' An empty or null M014 returns False, with dicNewPrm holding only the copied
                    ' parameters.
                    Return False
                End If
            Else
                ' A 工事No with no T030 row throws, naming both the number and the database path.
                Throw New ApplicationException(String.Format("データベース{1}に工事データ（工事No={0}）はありません。確認して下さい", ID1, strDataBasePath))
            End If

            Return Ret
        Catch ex As Exception
            Throw
        End Try
    End Function


    '''<summary>
    ''' 設計書MDBのバージョン情報を取得
    '''</summary>
    Protected Friend Function SekkeisyoMDBVersionGet() As Integer
        Dim tbl As New DataSet_GITableAdapters.DataTableAdapter
        Dim tblData As DataSet_GI.DataDataTable
        Dim rows As EnumerableRowCollection(Of DataSet_GI.DataRow)
        Try
            Dim intVersion As Integer
            tblData = tbl.GetData
            ' Returns I000 of the first row whose A000 is 設計書, or 0 when no such row exists.
            rows = tblData.Where(Function(a) a.A000 = "設計書")
            If rows.Count > 0 Then
                intVersion = rows(0).I000
            End If

            SekkeisyoMDBVersionGet = intVersion
        Catch ex As Exception
            Throw
        End Try

    End Function


    '***************************************
    '機能: 出力時刻追加
    '戻値: なし
    Protected Sub OutPutDateTimeDataAdd(ByRef tbl As DataTable, ByVal OutPutJikoku As DateTime)
        Try
            Dim clmnName As String = "OutPutDateTime"
            ' The column is typed DateTime, and every row receives the same time.
            TableNewColumnAdd(tbl, clmnName, OutPutJikoku.GetType)
            Dim i As Integer
            For i = 0 To tbl.Rows.Count - 1
                tbl.Rows(i).Item(clmnName) = OutPutJikoku
            Next
        Catch ex As Exception
            Throw New Exception("出力時刻書込みエラー", ex)
        End Try
    End Sub

    '機能: GI出力バージョン追加
    '引数: tbl テーブル
    Protected Sub GIVersionDataAdd(ByRef tbl As DataTable)
        Try
            Dim dp As New DataOperator_GI
            ' One version string from DataOperator_GI is written to every row, in a String column
            ' named GI_Version.
            Dim strGIVersion As String = dp.AppVersionGet()

            Dim clmnNameGiVersion As String = "GI_Version"
            TableNewColumnAdd(tbl, clmnNameGiVersion, strGIVersion.GetType)

            Dim i As Integer
            For i = 0 To tbl.Rows.Count - 1
                tbl.Rows(i).Item(clmnNameGiVersion) = strGIVersion
            Next

        Catch ex As Exception
            Throw New Exception("GI製品Version情報書込みエラー", ex)
        End Try
    End Sub

End Class
End Namespace
