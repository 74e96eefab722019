Imports System.Xml.Linq
Imports SkClasses.Common
Imports [IF].Common
Namespace FX
''' <summary>
''' Adapts the shared DataOperator flow to the G2 source, whose database is found through a
''' connection string stored under HKEY_LOCAL_MACHINE. InstallCheck reads that string and returns
''' its data source file, and DataSourceSet writes the path into the saved application settings.
''' DataSelect runs DataSelect_G2 and copies the chosen values back into the parameter dictionary.
''' DataRead loads an XML definition into the manager before reading. The constructor stores one
''' DataManager_G2 in both clsDataManager and clsDataManager_G2, so base-class calls and the
''' definition set here reach the same object.
''' </summary>
Public Class DataOperator_G2
    Inherits DataOperator

    ''' <summary>
    ''' This is a typed reference to the same object as clsDataManager, giving access to the
    ''' XMLTeigi and DataRead members of DataManager_G2.
    ''' </summary>
    Protected clsDataManager_G2 As DataManager_G2

    Public Sub New()
        str_SystemID = "G2"
        clsDataManager = New DataManager_G2
        ' This must follow the assignment above, or the cast would yield Nothing.
        clsDataManager_G2 = CType(clsDataManager, DataManager_G2)
        str_KomokuKeys = "データベースパス;XMLタイプ;"
        _strSetUpRegistryPath = "HKEY_LOCAL_MACHINE\Software\CalvaNor\書類ﾏｽﾀｰ3"
        _strSetUpRegistryKey = "Path"
    End Sub
    Protected Overrides Function DictionaryValueTypeCheck(dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Try
            'システムのパラメータにより、ストーリーごとに
            'パラメータの型をチェックするかしないかを指示する
            Dim strErrorMes As String = "パラメータ：{0}の型が一致しません。{0}は{1}型です。"
            ' Every key must be one of those listed, or the Case Else rejects it. For example, the
            ' パス key that the FJ check allows fails here. 工事No must be a boxed Integer, so a Long
            ' or the string "12" fails. Any failure is logged to both logs and returns False.
            For Each item As KeyValuePair(Of String, Object) In dic
                Select Case item.Key
                    Case "データベースパス", "XMLタイプ"
                        If Not TypeOf item.Value Is String Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "String"))
                        End If
                    Case "工事No"
                        If Not TypeOf item.Value Is Integer Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "Integer"))
                        End If
                    Case "作成日"
                        If Not TypeOf item.Value Is Date Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "Date"))
                        End If
                    Case "出力先", "選択ID"
                        If Not TypeOf item.Value Is String Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "String"))
                        End If
                    Case Else
                        Throw New Exception(String.Format("パラメータ：{0}は使われていません。入力が正しくないかコーディング漏れの可能性があります。", item.Key))
                End Select

            Next


        Catch ex As Exception
            myEventlog.WriteEntry("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning, 1)
            myFilelog.Append("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning, 1)
            Return False
        End Try
        Return True
    End Function

    Protected Overrides Function InstallCheck(ByRef strDataBasePath As String) As Boolean
        Try

            ' If the setup check fails, this returns False before the registry is read.
            If ApplicationSetUpState() = False Then
                Return False
            End If

            ''****************************************************************
            ''** レジストリから接続文字列を取り出す
            Dim strCon As String
            strCon = CType(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\CalvaNor\書類ﾏｽﾀｰ3\system", "DatabaseConnectionString", Nothing), String)

            ' GetValue returns the Nothing default when the value is absent. In VB an empty string
            ' also equals Nothing, so both cases return False.
            If strCon = Nothing Then
                ''初期設定未完了
                Return False
            End If


            ''****************************************************************
            ''データソースの取り出し
            Dim sb As System.Data.OleDb.OleDbConnectionStringBuilder = New System.Data.OleDb.OleDbConnectionStringBuilder
            ''****************************************************************
            ''接続文字列取り出し
            sb.ConnectionString = strCon
            If System.IO.File.Exists(sb.DataSource) Then
                strDataBasePath = sb.DataSource
                Return True
            End If


        Catch ex As Exception
            Throw
        End Try
        Return False
    End Function

    Protected Overrides Function DataSourceSet(strDataBasePath As String) As Boolean
        Try
            ''****************************************************************
            '' データベース接続文字列の作成
            Dim sb As System.Data.OleDb.OleDbConnectionStringBuilder = _
                    New System.Data.OleDb.OleDbConnectionStringBuilder

            '事前に作成しておいたアプリケーション設定値から接続文字列を取得
            sb.ConnectionString = My.Settings.DatabaseConnectionString_G2

            '接続文字列のデータソースを上書きする
            sb.DataSource = strDataBasePath

            '接続文字列を設定配列に保存する
            My.Settings.DatabaseConnectionString_G2 = sb.ConnectionString
        Catch ex As Exception
            Throw
        Finally
            ' Save runs whether or not an exception occurred, and True is returned only when none
            ' was thrown.
            My.Settings.Save()
        End Try
        Return True
    End Function

    Protected Overrides Function DataRead(ByRef ds As System.Data.DataSet, dicPara As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        'データセット取得処理
        Try
            Dim IsSucces As Boolean

            'XMLの情報に基づいた連携帳票を取得する
            Dim clsxml As New XmlConverter(str_SystemID)
            Dim strXMLtype As String = fxDic.ValueGet(dicPara, "XMLタイプ", GetType(String), "")
            Dim fs As XDocument

            ' The definition name joins the system ID and the XML type, so an XMLタイプ of A gives
            ' FX.G2toA and a missing type gives FX.G2to.
            fs = clsxml.loadXMLDefinition("FX." & str_SystemID & "to" & strXMLtype)


            ' An empty document leaves XMLTeigi as it was, so the manager reads with any
            ' definition set earlier.
            If fs.Document.ToString.Length > 0 Then
                clsDataManager_G2.XMLTeigi = fs
            End If

            ''****************************************************************
            ''基本属性の読み込み
            IsSucces = clsDataManager_G2.DataRead(ds, dicPara)

            Return IsSucces
        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' The manager's False is passed on as False, and exceptions propagate unchanged.
    ''' </summary>
    Protected Overrides Function DataReadCheck(dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Try
            If clsDataManager.DataReadCheck(dic) = False Then Return False
        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function

    Protected Overrides Function DataSelectRead(ByRef ds As System.Data.DataSet) As Boolean
        Try
            If clsDataManager.DataSelectRead(ds) = False Then Return False
        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function

    Protected Overrides Function DataSelect(ByRef strDataBasePath As String, ByRef dicPara As Dictionary(Of String, Object)) As Boolean
        Try

            ''****************************************************************
            '出力ファイルのないデータから始める場合

            'データの選択を行う
            Dim clsSelect As New DataSelect_G2
            ' Defaults apply when a key is absent: 工事No 0, 作成日 Date.MinValue, 出力先 empty and 選択ID
            ' "-1".
            Dim intKouji As Integer = fxDic.ValueGet(dicPara, "工事No", GetType(Integer), 0)
            Dim dtime As Date = fxDic.ValueGet(dicPara, "作成日", GetType(Date), Date.MinValue)
            Dim strInputPath As String = fxDic.ValueGet(dicPara, "出力先", GetType(String), "")
            Dim strID As String = fxDic.ValueGet(dicPara, "選択ID", GetType(String), "-1")
            ' A failed selection returns False before the dictionary is touched.
            If clsSelect.DataSelect(strDataBasePath, intKouji, dtime, strInputPath, strID) = False Then Return False

            '取得できた項目をセットする
            fxDic.ValueSet(dicPara, "工事No", intKouji)
            ' A date still at Date.MinValue is not stored, so a missing 作成日 stays missing. The
            ' other keys are always written, even as defaults, so a missing 選択ID becomes "-1" and
            ' still passes DictionaryValueTypeCheck.
            If dtime = Date.MinValue Then
            Else
                fxDic.ValueSet(dicPara, "作成日", dtime)
            End If
            fxDic.ValueSet(dicPara, "データベースパス", strDataBasePath)
            fxDic.ValueSet(dicPara, "出力先", strInputPath)
            fxDic.ValueSet(dicPara, "選択ID", strID)

        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function

End Class
End Namespace
