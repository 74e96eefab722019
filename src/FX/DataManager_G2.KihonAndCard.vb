' Card item values are copied into one Table_KaisouKihon row. Each column whose name encodes a
' card table number and a field prefix picks one of nine table adapters. The value is read from
' that table's prefix-plus-010 column in the single matching row. CardTableGet maps the number to
' its adapter.
Namespace FX
    Partial Public Class DataManager_G2

        ''' <summary>階層基本データ行にカード項目の値を設定する</summary>
        ''' <param name="dr">Table_KaisouKihon の行</param>
        ''' <param name="BytKub">区分</param>
        ''' <param name="intID">属性ID(t_0020.int000)</param>
        ''' <remarks>
        ''' New が追加した列 t_00NN_tttIII ごとに、カードテーブル t_00NN の項目番号 III の値(列 ttt010)を
        ''' 設定する。該当するデータがなければ DBNull。
        ''' </remarks>
        Private Sub KaisouKihonRow(dr As DataRow, BytKub As Byte, intID As Integer)
            Try
                For Each col As DataColumn In dr.Table.Columns
                    ' Groups(1) captures a table number from 30 to 38 and Groups(2) captures a
                    ' three-letter prefix. For example, t_0031_abc005 gives table 31 and prefix
                    ' abc, so the value comes from column abc010. Columns that do not fit the
                    ' pattern are left as they are.
                    Dim match = Text.RegularExpressions.Regex.Match(col.ColumnName, "^t_00(3[0-8])_([a-z]{3})\d{3}$")
                    If Not match.Success Then Continue For

                    ' The captured number is cast straight to G2_CardTableNo, and RowIndexGet on
                    ' the column name supplies the item number passed as int001.
                    Dim dt_card As DataTable = CardTableGet(CType(CInt(match.Groups(1).Value), G2_CardTableNo), BytKub, intID, RowIndexGet(col.ColumnName))
                    ' Both zero rows and more than one row give DBNull, so duplicate card entries
                    ' blank the column instead of picking one of them.
                    If dt_card.Rows.Count = 1 Then
                        dr(col) = dt_card.Rows(0)(match.Groups(2).Value & "010")
                    Else
                        dr(col) = DBNull.Value
                    End If
                Next
            Catch ex As Exception
                Throw
            End Try
        End Sub

        ''' <summary>カードテーブルの項目データ(区分、工事ID、項目番号)を取得する</summary>
        Private Function CardTableGet(tableNo As G2_CardTableNo, BytKub As Byte, int000 As Integer, int001 As Integer) As DataTable
            Select Case tableNo
                Case G2_CardTableNo.t0030_Byte : Return ta_t0030.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0031_Money : Return ta_t0031.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0032_DataTime : Return ta_t0032.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0033_SmallInt : Return ta_t0033.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0034_Integer : Return ta_t0034.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0035_OLEobject : Return ta_t0035.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0036_Text : Return ta_t0036.GetDataBy_int000int001(BytKub, int000, int001)
                Case G2_CardTableNo.t0037_Memo : Return ta_t0037.GetDataBy_int000int001(BytKub, int000, int001)
                ' Any other value, including a number that is not a defined member of the enum,
                ' reads t0038.
                Case Else : Return ta_t0038.GetDataBy_int000int001(BytKub, int000, int001)
            End Select
        End Function
    End Class
End Namespace
