' The GI settings and checks are supplied to the shared DataOperator flow. The constructor sets
' the system ID, the manager and the key list. DictionaryValueTypeCheck turns away any parameter
' with an unknown key or the wrong runtime type. InstallCheck reads the Data Source of the saved
' GI connection string, and DataSourceSet writes it back. DataRead may repoint that saved setting
' at another database before reading, so it changes persisted settings as a side effect.
Imports System.Xml.Linq
Namespace FX
''' <summary>
''' Adapts the shared DataOperator flow to the GI source (設計書): DataSelect runs DataSelect_GI on
''' the parameter dictionary, DataSourceSet writes the chosen database into the saved settings, and
''' DataRead reads through DataManager_GI, from the design file MDCDataGet names where there is one.
''' </summary>
Public Class DataOperator_GI
    Inherits DataOperator

    ''' <summary>
    ''' This field holds the same object as the inherited clsDataManager, typed as DataManager_GI
    ''' for MDCDataGet, DataRead and SekkeisyoMDBVersionGet.
    ''' </summary>
    Protected clsDataManager_GI As DataManager_GI

    Public Sub New()
        str_SystemID = "GI"
        clsDataManager = New DataManager_GI
        clsDataManager_GI = CType(clsDataManager, DataManager_GI)
        str_KomokuKeys = "データベースパス;XMLタイプ;"
        _strSetUpRegistryPath = "HKEY_CURRENT_USER\Software\VB and VBA Program Settings\ct\setup"
        _strSetUpRegistryKey = "path"
    End Sub

    Protected Overrides Function DictionaryValueTypeCheck(dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Try
            Dim strErrorMes As String = "パラメータ：{0}の型が一致しません。{0}は{1}型です。"
            ' Every entry needs a known key and the exact boxed type, with no conversion. For
            ' example, 工事No given as the string "12" fails. A Nothing value fails every TypeOf
            ' test, so a null parameter is rejected.
            For Each item As KeyValuePair(Of String, Object) In dic
                Select Case item.Key
                    Case "データベースパス", "XMLタイプ", "工事名"
                        If Not TypeOf item.Value Is String Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "String"))
                        End If
                    Case "工事No", "積算No", "指定階層"
                        If Not TypeOf item.Value Is Integer Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "Integer"))
                        End If
                    Case "作成日"
                        If Not TypeOf item.Value Is Date Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "Date"))
                        End If
                    Case "特別単価表", "経費明細"
                        If Not TypeOf item.Value Is Boolean Then
                            Throw New Exception(String.Format(strErrorMes, item.Key, "Boolean"))
                        End If
                    ' Unknown keys are errors, not ignored, so a new parameter needs its own case
                    ' here.
                    Case Else
                        Throw New Exception(String.Format("パラメータ：{0}は使われていません。入力が正しくないかコーディング漏れの可能性があります。", item.Key))
                End Select
            Next
        Catch ex As Exception
            ' The check stops at the first bad entry. It logs to both the event log and the file
            ' log, and reports False instead of throwing.
            myEventlog.WriteEntry("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning, 1)
            myFilelog.Append("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning, 1)
            Return False
        End Try
        Return True
    End Function

    Protected Overrides Function InstallCheck(ByRef strDataBasePath As String) As Boolean
        Try
            ' A setup state of False ends the check before the settings are read.
            If ApplicationSetUpState() = False Then
                Return False
            End If

            ''データソースの取り出し
            Dim sb As New System.Data.OleDb.OleDbConnectionStringBuilder
            sb.ConnectionString = My.Settings.DatabaseConnectionString_GI
            ' Only the Data Source part of the saved string is used. The path comes back only when
            ' that file exists, and otherwise the result is False.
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
            Dim sb As New System.Data.OleDb.OleDbConnectionStringBuilder
            sb.ConnectionString = My.Settings.DatabaseConnectionString_GI
            ' Only the Data Source is replaced, and the provider and other options in the saved
            ' string are kept.
            sb.DataSource = strDataBasePath
            My.Settings.DatabaseConnectionString_GI = sb.ConnectionString
        Catch ex As Exception
            Throw
        Finally
            ' Save runs in Finally, so it runs even when building the string throws. In that case
            ' the setting is saved unchanged.
            My.Settings.Save()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' 工事が別の設計書ファイルを指している場合(MDCDataGet)は、そのファイルから読む。
    ''' </summary>
    Protected Overrides Function DataRead(ByRef ds As System.Data.DataSet, dicPara As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Try
            Dim dicNewPrm As New Dictionary(Of String, Object)
            ' When MDCDataGet fills dicNewPrm, the saved GI connection is first pointed at its
            ' データベースパス. dicNewPrm then replaces the caller's parameters entirely for the read.
            If clsDataManager_GI.MDCDataGet(dicPara, dicNewPrm) Then
                If Me.DataSourceSet(CStr(dicNewPrm("データベースパス"))) = False Then Return False
                Return clsDataManager_GI.DataRead(ds, dicNewPrm)
            End If
            Return clsDataManager_GI.DataRead(ds, dicPara)
        Catch ex As Exception
            Throw
        End Try
    End Function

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

    ''' <summary>
    ''' 設計書選択・積算選択。選ばれたデータベースパスを呼出し元に返す。
    ''' </summary>
    Protected Overrides Function DataSelect(ByRef strDataBasePath As String, ByRef dicPara As Dictionary(Of String, Object)) As Boolean
        Try
            ' The incoming path is put into the dictionary for DataSelect_GI to see. Whatever path
            ' it leaves there, or "" when the key is missing, comes back through strDataBasePath.
            fxDic.ValueSet(dicPara, "データベースパス", strDataBasePath)
            If New DataSelect_GI().DataSelect(dicPara) = False Then Return False
            strDataBasePath = CStr(fxDic.ValueGet(dicPara, "データベースパス", GetType(String), ""))
        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function

    ''' <summary>
    ''' GIの出力バージョン(設計書データベースのバージョン)
    ''' </summary>
    Public Function AppVersionGet() As String
        Return clsDataManager_GI.SekkeisyoMDBVersionGet().ToString()
    End Function
End Class
End Namespace
