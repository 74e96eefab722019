' A construction-document database is chosen, its selection data is loaded through
' DataOperator_G2.DataSelectGet, and that data is shown in frmTreeview_G2 as a tree to pick from.
Imports System.Windows.Forms

Namespace FX
    Public Class DataSelect_G2

        ''' <summary> データセレクト・ルーチン(工事書類選択)
        ''' </summary>
        ''' <remarks>
        ''' データベースパスがなければファイルを選択し、工事書類選択画面で選んだ工事を工事Noに返す。
        ''' 出力先と選択IDは呼出し元の値のまま。キャンセルの場合は False。
        ''' </remarks>
        Public Function DataSelect(ByRef strDataBasePath As String, ByRef intDataID As Integer, _
                                   ByRef datDataSakusei As Date, ByRef strFilePath As String, _
                                   ByRef strSelectedID As String) As Boolean
            Dim datSet As New DataSet
            Dim frmTV As frmTreeview_G2

            ' A cancelled dialog gives "", which the next check turns into False. A picked path
            ' stays in the caller's strDataBasePath even when a later step fails.
            If strDataBasePath = "" Then strDataBasePath = SelectFile()
            If strDataBasePath.Length = 0 Then Return False

            If Not New DataOperator_G2().DataSelectGet(datSet, strDataBasePath) Then Return False

            'フォームの表示
            frmTV = New frmTreeview_G2
            frmTV.DataBasePath = strDataBasePath
            ' The caller's ID goes into the form as its starting value. It is read back only after
            ' OK, so a cancel leaves it unchanged.
            frmTV.DataID = intDataID
            frmTV.TreeDataSet = datSet
            If frmTV.ShowDialog() <> DialogResult.OK Then Return False

            intDataID = frmTV.DataID
            Return True
        End Function

        ''' <summary>工事書類のデータベースを選択する(キャンセルの場合は "")</summary>
        Protected Function SelectFile() As String
            Using dlg As New OpenFileDialog
                dlg.Title = "工事書類データベースの選択"
                ' The Access filter comes first, so it is the one selected when the dialog opens.
                dlg.Filter = "Access データベース (*.accdb;*.mdb)|*.accdb;*.mdb|すべてのファイル (*.*)|*.*"
                If dlg.ShowDialog() = DialogResult.OK Then Return dlg.FileName
            End Using
            Return ""
        End Function
    End Class
End Namespace
