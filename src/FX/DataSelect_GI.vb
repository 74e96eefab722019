Imports SkClasses.Marge.File
Imports System.Windows.Forms

Namespace FX
    Public Class DataSelect_GI
        Inherits FX.clsDataSelect_Base
        ''' <summary>
        ''' Nothing in int_Lv or the two Boolean options means the caller did not supply that
        ''' option; DataSelect then hides the matching control on the detail form and may skip that
        ''' form entirely.
        ''' </summary>
        Protected int_Lv As Nullable(Of Integer)
        Protected bln_TokutanMeisai As Nullable(Of Boolean)
        Protected bln_KeihiMeisai As Nullable(Of Boolean)
        Protected str_Koujimei As String

        Public Sub New()
            str_SystemID = "GI"
        End Sub

        ''' <summary> データセレクト・ルーチン
        ''' </summary>
        Public Overrides Function DataSelect(ByRef strDataBasePath As String, ByRef intDataID As Integer, _
                                                              ByRef datDataSakusei As Date, ByRef intSekisanID As Integer, _
                                                              ByRef intLV As Nullable(Of Integer), ByRef blnTokutanMeisai As Nullable(Of Boolean), _
                                                              ByRef blnKeihiMeisai As Nullable(Of Boolean), ByRef strKoujimei As String) As Boolean

            ' intRtn uses -1 to mean "continue / accepted". frmView is 0 when the project tree
            ' must be shown and -1 when the caller already supplied a project number.
            Dim intRtn, frmView As Integer
            Dim blnDialog As Boolean    'ダイアログで選ばれたか
            Dim datSet As New DataSet, dtaTemp As DataTable
            Dim frmSekisan As frmTreeview_GI_Sub
            Dim ds As DataOperator_GI = New DataOperator_GI
            Dim result As DialogResult, strDataBasePath_Old As String = ""
            '---現在の積算データを引き継いでインスタンスを作成------------------
            If strDataBasePath = "" Then strDataBasePath = SelectFile("")
            If strDataBasePath.Length > 0 Then
                If Not ds.DataSelectGet(datSet, strDataBasePath) AndAlso intDataID > -1 Then Return False
                ' For example, intDataID 5 sets frmView to -1, so the tree is skipped and only the
                ' detail step runs. intDataID -1 sets frmView to 0, so the tree form opens first.
                If intDataID > -1 Then
                    frmView = -1
                Else
                    frmView = 0
                End If
                Do While True
                    If frmView = 0 Then
                        'フォームの表示
                        Do
                            ' Assigning to the WithEvents field frmTV is what connects
                            ' frmTV_DataSelectGetRetry to the current form instance.
                            If frmTV IsNot Nothing Then frmTV.Dispose()
                            frmTV = Nothing
                            frmTV = New frmTreeview_GI
                            frmTV.DataBasePath = Me.str_DataBasePath
                            frmTV.DataID = intDataID
                            frmTV.TreeDataSet = datSet
                            result = frmTV.ShowDialog()
                            Me.str_DataBasePath = frmTV.DataBasePath
                            datSet = frmTV.TreeDataSet
                        Loop While result = DialogResult.Retry

                        intDataID = frmTV.DataID
                        ' The estimate number is reset after a tree choice, so a value passed in
                        ' by the caller is not reused for a different project. A value of -1 also
                        ' means the skip test further down fails unless the flags below set it to
                        ' 0.
                        intSekisanID = -1
                        intRtn = frmTV.Cancel
                        Me.str_DataBasePath = frmTV.DataBasePath
                        datSet = frmTV.TreeDataSet

                        'メモリの解放
                        frmTV.Dispose()
                        frmTV = Nothing
                        blnDialog = True
                    Else
                        intRtn = -1
                    End If
                    '---キャンセルが押された場合には、以下を処理しない-----------------
                    If intRtn = -1 Then
                        '---工事名の取得-------------------------------------
                        Dim i_DataID As Integer = intDataID
                        dtaTemp = datSet.Tables("Table_KaisouKihon")
                        ' The DBNull check runs first, so rows with no project number are excluded
                        ' instead of being compared with the integer.
                        Dim taisyou As Func(Of DataRow, Boolean) = _
                            Function(row) row("T030_L000") IsNot DBNull.Value _
                                    AndAlso row("T030_L000") = i_DataID

                        Dim varTEnumer = dtaTemp.AsEnumerable().Where(taisyou)

                        ' If several rows match, the last one sets strKoujimei. If none match,
                        ' strKoujimei keeps the value the caller passed in.
                        For Each rowTemp In varTEnumer
                            strKoujimei = rowTemp("T030_A021") & " " & rowTemp("T030_A022")

                            '---積算詳細データがない場合
                            If rowTemp("T030_Y011") = False And _
                               rowTemp("T030_Y012") = False And _
                               rowTemp("T030_Y013") = False Then
                                intSekisanID = 0
                            End If
                        Next

                        ' The detail form is skipped only when the estimate number is 0 or more
                        ' and the caller supplied none of the three options. For example,
                        ' intSekisanID 0 from the flag check with all options Nothing gives intRtn
                        ' -1 without a second dialog.
                        If intSekisanID >= 0 And _
                           (intLV Is Nothing And _
                                   blnTokutanMeisai Is Nothing And _
                                   blnKeihiMeisai Is Nothing) Then
                            intRtn = -1
                        Else
                            '---積算データフォーム設定-----------------------------------
                            frmSekisan = New frmTreeview_GI_Sub
                            frmSekisan.DataID = intDataID
                            frmSekisan.SekisanDataSet = datSet
                            frmSekisan.Koujimei = strKoujimei
                            frmSekisan.SekisanNo = intSekisanID
                            frmSekisan.Level = intLV
                            ' A setting of 0 hides the level control, because the caller has no
                            ' level to receive.
                            If intLV Is Nothing Then
                                frmSekisan.Visible_Level = 0
                            End If
                            frmSekisan.TokutanMeisai = blnTokutanMeisai
                            If blnTokutanMeisai Is Nothing Then
                                frmSekisan.Visible_TokutanMeisai = 0
                            End If
                            frmSekisan.Keihi = blnKeihiMeisai
                            If blnKeihiMeisai Is Nothing Then
                                frmSekisan.Visible_Keihi = 0
                            End If
                            'フォームの表示
                            frmSekisan.ShowDialog()
                            blnDialog = True
                            intSekisanID = frmSekisan.SekisanNo
                            intLV = frmSekisan.Level
                            blnTokutanMeisai = frmSekisan.TokutanMeisai
                            blnKeihiMeisai = frmSekisan.Keihi
                            ' The detail form's Cancel value decides whether the selection is
                            ' accepted (-1) or whether control returns to the tree.
                            intRtn = frmSekisan.Cancel
                            'メモリの解放
                            frmSekisan.Dispose()
                            frmSekisan = Nothing
                        End If

                        '---ダイアログで選ばれた積算の作成日(M900)を返す。記録がなければ今の値のまま---
                        If intRtn = -1 AndAlso blnDialog Then
                            For Each rowTemp In varTEnumer
                                Dim strDate As String = New SkClasses.Common.SkStringMath.SkStringData().PrmGet(rowTemp("T031_M900_" & intSekisanID).ToString(), "作成日")
                                If strDate.Length > 0 Then datDataSakusei = DateTime.Parse(strDate)
                            Next
                        End If

                        '---現在のボタンの取得--------------------------------------------
                        If intRtn <> -1 AndAlso frmView <> -1 Then
                            Continue Do
                        End If
                    End If
                    Exit Do
                Loop
                ' Any intRtn other than 0 returns True, so the -1 "accepted" value yields True.
                Return (intRtn <> 0)
            End If
            Return False
        End Function

        ''' <summary> データセレクト・ルーチン
        ''' </summary>
        Public Overrides Function DataSelect(ByRef dicPrm As Generic.Dictionary(Of String, Object)) As Boolean
            Try
                ' The values are read into the instance fields with defaults: -1 for project and
                ' estimate numbers, the current time for the creation date, and an empty string
                ' for the path and name.
                str_DataBasePath = cls_DicSyori.ValueGet(dicPrm, "データベースパス", GetType(String), "")
                int_DataID = cls_DicSyori.ValueGet(dicPrm, "工事No", GetType(Integer), -1)
                int_SekisanID = cls_DicSyori.ValueGet(dicPrm, "積算No", GetType(Integer), -1)
                dat_DataSakusei = cls_DicSyori.ValueGet(dicPrm, "作成日", GetType(Date), Now)
                ' These options are read with the two-argument ValueGet and no default type. A
                ' Nothing result keeps the matching detail control hidden and allows the detail
                ' form to be skipped.
                int_Lv = cls_DicSyori.ValueGet(dicPrm, "指定階層", Nothing)
                bln_TokutanMeisai = cls_DicSyori.ValueGet(dicPrm, "特別単価表", Nothing)
                bln_KeihiMeisai = cls_DicSyori.ValueGet(dicPrm, "経費明細", Nothing)
                str_Koujimei = cls_DicSyori.ValueGet(dicPrm, "工事名", GetType(String), "")

                ' The fields are passed ByRef, so the dialogs' choices land in them and are then
                ' written back to the same keys.
                Dim blnRtn = DataSelect(str_DataBasePath, int_DataID, dat_DataSakusei, int_SekisanID, _
                                            int_Lv, bln_TokutanMeisai, bln_KeihiMeisai, _
                                            str_Koujimei)
                cls_DicSyori.ValueSet(dicPrm, "データベースパス", str_DataBasePath)
                cls_DicSyori.ValueSet(dicPrm, "工事No", int_DataID)
                cls_DicSyori.ValueSet(dicPrm, "積算No", int_SekisanID)
                cls_DicSyori.ValueSet(dicPrm, "作成日", dat_DataSakusei)
                ' Unlike the other keys, the three option keys are written back only when
                ' KeysExistCheck passes for them.
                If cls_DicSyori.KeysExistCheck(dicPrm, "指定階層", "") Then cls_DicSyori.ValueSet(dicPrm, "指定階層", int_Lv)
                If cls_DicSyori.KeysExistCheck(dicPrm, "特別単価表", "") Then cls_DicSyori.ValueSet(dicPrm, "特別単価表", bln_TokutanMeisai)
                If cls_DicSyori.KeysExistCheck(dicPrm, "経費明細", "") Then cls_DicSyori.ValueSet(dicPrm, "経費明細", bln_KeihiMeisai)
                cls_DicSyori.ValueSet(dicPrm, "工事名", str_Koujimei)
                Return blnRtn
            Catch ex As Exception
                ' Throw without an argument rethrows the exception with its original stack trace.
                Throw
            End Try
        End Function

        ''' <summary>
        ''' The field holds the tree form currently on screen. It is Nothing between dialogs, and
        ''' while it is Nothing no DataSelectRetry events are handled.
        ''' </summary>
        Private WithEvents frmTV As frmTreeview_GI

        ''' <summary>
        ''' Handles a file-switch request from the tree form by letting the user pick another
        ''' database and returning the path and loaded dataset through the event arguments.
        ''' </summary>
        Protected Sub frmTV_DataSelectGetRetry(ByVal sender As Object, e As SelectDataSetInfoEventArgs) Handles frmTV.DataSelectRetry
            Dim datSet As DataSet
            Dim strDataBasePath_As = ""
            Dim ds As DataOperator_GI = New DataOperator_GI

            datSet = New DataSet
            Try
                strDataBasePath_As = SelectFile("")
                ' AndAlso stops DataSelectGet from running on an empty path. If loading fails, the
                ' path is cleared but the new empty dataset is still handed back.
                If strDataBasePath_As.Length > 0 AndAlso Not ds.DataSelectGet(datSet, strDataBasePath_As) Then
                    strDataBasePath_As = ""
                End If
                frmTV.DataBasePath = strDataBasePath_As
                e.DataBasePath = strDataBasePath_As
                e.SelectDataSet = datSet
            Catch ex As Exception
                Throw
            End Try
        End Sub
        ''' <summary>
        ''' The Try block is empty, so calling this method has no effect.
        ''' </summary>
        Protected Sub frmTreeViewShow()
            Try
            Catch ex As Exception
                Throw
            End Try
        End Sub
        Protected Sub SelectSubFormView()
        End Sub

    End Class
End Namespace
