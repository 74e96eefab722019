' Selection screens derive from this base. It holds the values a selection yields and requires two
' DataSelect forms: one with separate ByRef values and one with a parameter dictionary. SelectFile
' offers a shared open dialog for the design database.
Imports System.Windows.Forms

Namespace FX
    ''' <summary>
    ''' データ選択画面の基本クラス: 選択された値を持ち、データベースファイルを選択させる。
    ''' </summary>
    Public MustInherit Class clsDataSelect_Base
        Protected str_SystemID As String
        ''' <summary>
        ''' The path starts as "" rather than Nothing, so length and equality checks on it work
        ''' before any selection is made.
        ''' </summary>
        Protected str_DataBasePath As String = ""
        Protected int_DataID As Integer
        Protected int_SekisanID As Integer
        Protected dat_DataSakusei As Date
        Protected cls_DicSyori As New SkClasses.Common.Dictionary

        ''' <summary> データセレクト・ルーチン
        ''' </summary>
        Public MustOverride Function DataSelect(ByRef strDataBasePath As String, ByRef intDataID As Integer, _
                                                ByRef datDataSakusei As Date, ByRef intSekisanID As Integer, _
                                                ByRef intLV As Nullable(Of Integer), ByRef blnTokutanMeisai As Nullable(Of Boolean), _
                                                ByRef blnKeihiMeisai As Nullable(Of Boolean), ByRef strKoujimei As String) As Boolean

        ''' <summary> データセレクト・ルーチン(辞書型パラメータ)
        ''' </summary>
        Public MustOverride Function DataSelect(ByRef dicPrm As Generic.Dictionary(Of String, Object)) As Boolean

        ''' <summary>設計書データベースを選択する(キャンセルの場合は "")</summary>
        ''' <param name="strDataBasePath">初期表示するファイル</param>
        Protected Function SelectFile(ByVal strDataBasePath As String) As String
            Using dlg As New OpenFileDialog
                dlg.Title = "設計書データベースの選択"
                dlg.Filter = "設計書データベース (*.mdb)|*.mdb|すべてのファイル (*.*)|*.*"
                ' The given path is preselected in the dialog. An empty string opens the dialog
                ' with no file named.
                dlg.FileName = strDataBasePath
                If dlg.ShowDialog() = DialogResult.OK Then Return dlg.FileName
            End Using
            ' Both cancel and closing the dialog reach this line and give "".
            Return ""
        End Function
    End Class
End Namespace
