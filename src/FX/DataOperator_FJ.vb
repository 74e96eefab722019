Imports SkClasses.Common
Imports [IF].Common

Namespace FX
''' <summary>
''' Adapts the shared DataOperator flow to the FJ source, whose database is an .mdb file kept beside
''' a .csa project file. Reading and its precheck go straight to the DataManager_FJ held in
''' clsDataManager. DataSelect settles the project path and its creation date in the parameter
''' dictionary. DataSourceSet then turns that path into the OLE DB data source kept in application
''' settings. DataSelectSub lets the user pick records through frmTreeviewCals.
''' </summary>
Public Class DataOperator_FJ
    Inherits DataOperator

    Protected clsDataManager_FJ As DataManager_FJ = New DataManager_FJ

    Public Sub New()
        str_SystemID = "FJ"
        ' The key list ends each key with a semicolon and names the database path key and the XML
        ' type key, the same keys DataSelect and DictionaryValueTypeCheck use.
        str_KomokuKeys = "データベースパス;XMLタイプ;"
        clsDataManager = New DataManager_FJ
    End Sub

    ''' <summary>
    ''' Both reading and its precheck use the DataManager_FJ set in the constructor, so the
    ''' parameter rules for reading live there.
    ''' </summary>
    Protected Overrides Function DataRead(ByRef ds As System.Data.DataSet, dicPara As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Return clsDataManager.DataRead(ds, dicPara)
    End Function

    Protected Overrides Function DataReadCheck(dicPara As Dictionary(Of String, Object)) As Boolean
        Return clsDataManager.DataReadCheck(dicPara)
    End Function

    ''' <summary>
    ''' DB選択
    ''' </summary>
    ''' <returns>結果</returns>
    ''' <param name="strDataBasePath">戻り パラメータ</param>
    ''' <remarks>キャルからのデータでは使用しない</remarks>
    Protected Overloads Overrides Function DataSelect(ByRef strDataBasePath As String, ByRef dicPara As Dictionary(Of String, Object)) As Boolean
        Try
            Dim strPath As String = strDataBasePath
            ' A missing 作成日 gives Date.MinValue, which never matches a real file's creation time,
            ' so the user is always asked to pick a file.
            Dim strDate As Date = fxDic.ValueGet(dicPara, "作成日", Date.MinValue)

            ' strDataBasePath must not be Nothing, since Length is read before File.Exists; an
            ' empty or missing path always goes to the dialog.
            If strPath.Length > 0 AndAlso System.IO.File.Exists(strPath) Then
                Dim dtimeFile As Date = IO.File.GetCreationTime(strPath)
                ' Both dates are compared as formatted strings, so they only need to agree to the
                ' precision ToString shows. A match skips the dialog and returns True with the
                ' path unchanged.
                If strDate.ToString <> dtimeFile.ToString Then
                    Dim ofd As New OpenFileDialog()
                    'ファイルフィルターを設定
                    ofd.Filter = "キャルスタジオファイル(*.csa)|*.csa"
                    ' On OK the chosen path and its creation date go to both the dictionary and
                    ' the ByRef argument, so a later call with the same file passes the check
                    ' above. Cancel returns False and changes nothing.
                    If ofd.ShowDialog() = DialogResult.OK Then
                        strPath = ofd.FileName
                        fxDic.ValueSet(dicPara, "データベースパス", strPath)
                        fxDic.ValueSet(dicPara, "作成日", IO.File.GetCreationTime(strPath))
                        strDataBasePath = strPath
                    Else
                        Return False
                    End If
                End If
            Else
                ' This is the same dialog as above, reached when no usable path was given.
                Dim ofd As New OpenFileDialog()
                'ファイルフィルターを設定
                ofd.Filter = "キャルスタジオファイル(*.csa)|*.csa"
                If ofd.ShowDialog() = DialogResult.OK Then
                    strPath = ofd.FileName
                    fxDic.ValueSet(dicPara, "データベースパス", strPath)
                    fxDic.ValueSet(dicPara, "作成日", IO.File.GetCreationTime(strPath))
                    strDataBasePath = strPath
                Else
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            Throw
        End Try
    End Function
    ''' <summary>
    ''' CSAファイルを取得する場合に使用されるツリービュー表示メソッド
    ''' </summary>
    ''' <returns>ダイヤログ結果</returns>
    ''' <param name="ds">Output data</param>
    ''' <remarks>通常TreeViewCalsを立ち上げて、データ選択させる</remarks>
    Protected Overloads Overrides Function DataSelectSub(ByRef ds As System.Data.DataSet) As System.Windows.Forms.DialogResult

        Dim frm As New frmTreeviewCals
        Dim res As DialogResult
        Try
            ' ds must really be a DataSet_FJ, or the cast throws InvalidCastException, which is
            ' rethrown. Results other than OK or Cancel are returned unchanged.
            Dim myds As DataSet_FJ = CType(ds, DataSet_FJ)
            res = frm.frmTVCals(myds)
            Select Case res
                Case DialogResult.OK
                    '処理
                    ds = myds
                Case DialogResult.Cancel
                    Return res
            End Select
        Catch ex As Exception
            Throw
        End Try

        Return res
    End Function
    ''' <summary>
    ''' 選択タブ用データ取得
    ''' </summary>
    ''' <returns>結果</returns>
    Protected Overrides Function DataSelectRead(ByRef ds As System.Data.DataSet) As Boolean

        Return True

    End Function
    ''' <summary>
    ''' DBをセットする
    ''' </summary>
    ''' <param name="strDataBasePath">DBのパス（拡張子）</param>
    Protected Overrides Function DataSourceSet(strDataBasePath As String) As Boolean
        Try
            ''****************************************************************
            Dim dirName As String = System.IO.Path.GetDirectoryName(strDataBasePath) & "\"

            Dim strPajth As String = System.IO.Path.GetFileNameWithoutExtension(strDataBasePath)
            ''****************************************************************
            ''****************************************************************
            '' データベース接続文字列の作成
            Dim sb As System.Data.OleDb.OleDbConnectionStringBuilder = _
                    New System.Data.OleDb.OleDbConnectionStringBuilder

            '事前に作成しておいたアプリケーション設定値から接続文字列を取得
            sb.ConnectionString = My.Settings.DatabaseConnectionString_FJ
            '接続文字列のデータソースを上書きする
            sb.DataSource = dirName + strPajth + ".Files\" + strPajth + ".mdb"
            ''****************************************************************
            ''接続文字列を設定配列に保存する
            My.Settings.DatabaseConnectionString_FJ = sb.ConnectionString
            Return True
        Catch ex As Exception
            ' Any failure is rethrown wrapped in a new exception, with the original as its inner
            ' exception.
            Throw New System.Exception("FJ" & ChrW(&H3000) & "DBファイル接続設定エラー", ex)
        End Try
    End Function

    Protected Overrides Function DictionaryValueTypeCheck(dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Try
            'システムのパラメータにより、ストーリーごとに
            'パラメータの型をチェックするかしないかを指示する
            Dim strErrorMes As String = "パラメータ：{0}の型が一致しません。{0}は{1}型です。"
            ' Only the three path keys are checked and other keys pass. A Nothing value fails,
            ' since TypeOf Nothing Is String is False. The first mismatch is logged as a warning
            ' to both logs, and the caller gets False, not an exception.
            For Each item As KeyValuePair(Of String, Object) In dic
                Select Case item.Key
                    Case "データベースパス", "XMLタイプ", "パス"
                        If Not TypeOf item.Value Is String Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "String"))
                        End If
                End Select

            Next


        Catch ex As Exception
            myEventlog.WriteEntry("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning, 1)
            myFilelog.Append("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning, 1)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' The registry is never consulted and strDataBasePath is left as given; the path comes from
    ''' DataSelect instead.
    ''' </summary>
    Protected Overrides Function InstallCheck(ByRef strDataBasePath As String) As Boolean
        Return True
    End Function
End Class
End Namespace
