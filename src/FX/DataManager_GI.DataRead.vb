' One construction's hierarchy header rows and one estimate's detail rows are loaded into the
' shared ads_DataSet_GI, and that dataset is handed back through ds. The header rows get user
' data, an output time and the GI version. The detail rows are reordered into Table_kaisoumeisai
' before their values are set.
Namespace FX
Partial Public Class DataManager_GI

    '***************************************************************************************************
    '機能: 設計書データセットリード(工事の階層基本情報と、積算の階層明細)
    '引数: ByRef ds  データセット
    '      intDataID 工事No / datDataSakusei 作成日 / intSekisanID 積算No
    '戻値: True データあり／False データなし
    '***************************************************************************************************
    Public Overloads Function DataRead(ByRef ds As System.Data.DataSet, ByVal intDataID As Integer, ByVal datDataSakusei As Date, ByVal intSekisanID As Integer) As Boolean
        Try
            '階層基本情報(工事)とユーザー情報
            Dim tblKihon As DataSet_GI.Table_KaisouKihonDataTable = ta_KaisouKihon.GetDataBy_T030L000(intDataID)
            ' This return comes before any Clear, so the shared tables keep what the previous read
            ' left and ds is not assigned.
            If tblKihon.Rows.Count = 0 Then Return False
            ads_DataSet_GI.Table_KaisouKihon.Clear()
            ads_DataSet_GI.Table_KaisouKihon.Merge(tblKihon)
            Call GIUserDataGet()
            For Each drKaisouKihon As DataRow In ads_DataSet_GI.Table_KaisouKihon.Rows
                Call GIUserDataAdd(drKaisouKihon)
            Next

            '階層明細情報(積算)を階層順に並べる
            ads_DataSet_GI.Table_kaisoumeisai.Clear()
            Dim clsHenkan As New KaisoTableHenkan
            ' The raw detail rows go to SortTable with ParentID, ID1 and Line as column names. The
            ' ordered rows land in the cleared Table_kaisoumeisai, and KaisouMeisaiTableValueSet
            ' works on that result, so it must follow.
            clsHenkan.SortTable(ta_KaisouMeisai.GetDataByID(intDataID, intSekisanID), "ParentID", "ID1", "Line", 0, ads_DataSet_GI.Table_kaisoumeisai, 1)
            Call KaisouMeisaiTableValueSet(ads_DataSet_GI.Table_kaisoumeisai)

            '出力時刻、GI出力バージョン
            Call OutPutDateTimeDataAdd(ads_DataSet_GI.Table_KaisouKihon, Now)
            Call GIVersionDataAdd(ads_DataSet_GI.Table_KaisouKihon)

            ' ds refers to the shared dataset itself, so a later DataRead on this manager clears
            ' tables the caller may still hold.
            ds = ads_DataSet_GI
        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function

End Class
End Namespace
