Imports SkClasses.Common
Namespace FX

''' <summary>
''' FIデータ処理タイプを管理するクラス
''' </summary>
''' <remarks></remarks>
Public Class DataOperator_FI
    Inherits DataOperator

    ''' <summary>
    ''' Sets the system ID that XmlConverter uses, the keys that DataGet requires, and
    ''' DataManager_FI, which DataGet uses to check for and read the data.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        str_SystemID = "FI"
        str_KomokuKeys = "データベースパス" & ";" & _
                         "XMLタイプ" & ";"
        clsDataManager = New DataManager_FI

    End Sub

    Protected Overrides Function DataRead(ByRef ds As System.Data.DataSet, ByVal dicPara As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Return clsDataManager.DataRead(ds, dicPara)
    End Function
    ''' <summary>
    ''' データの存在確認
    ''' </summary>
    ''' <param name="dicPara"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function DataReadCheck(ByVal dicPara As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        Return clsDataManager.DataReadCheck(dicPara)

    End Function
    ''' <summary>
    ''' 求めるデータの選択
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function DataSelectSub(ByRef ds As DataSet) As DialogResult
        ' ds must be a DataSet_FI, otherwise CType throws.
        Dim DS_FI As DataSet_FI
        Dim rtn As DialogResult
        Dim cls_FqTreeVC As New frmTreeviewCals
        Try
            DS_FI = CType(ds, DataSet_FI)
            ' The tree dialog works on DS_FI. OK hands it back through ds, Cancel maps to Cancel,
            ' and any other result, such as Retry, goes back to DataGet unchanged.
            rtn = cls_FqTreeVC.frmTVCals(DS_FI)

            Select Case rtn
                Case DialogResult.OK
                    ds = DS_FI
                Case DialogResult.Cancel
                    Return DialogResult.Cancel
            End Select

        Catch ex As Exception
            Throw
        End Try

        Return rtn
    End Function
    ''' <summary>
    ''' 求めるデータセット選択（TreeviewCalsを呼び出してデータベースパスがない時の処理）
    ''' </summary>
    ''' <param name="strDataBasePath"></param>
    ''' <param name="dicPara"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function DataSelect(ByRef strDataBasePath As String, ByRef dicPara As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        ' The path value read from dicPara is overwritten right away, so the strDataBasePath
        ' argument decides. The stored 作成日 defaults to 1900-01-01.
        Dim rtnPath As String
        Dim dat As Date

        Try
            rtnPath = CType(Me.fxDic.ValueGet(dicPara, "データベースパス", ""), String)
            rtnPath = strDataBasePath
            dat = CType(Me.fxDic.ValueGet(dicPara, "作成日", New Date(1900, 1, 1)), Date)

            '保存されているデータベースパスが存在する場合
            If rtnPath.Length > 0 AndAlso _
                System.IO.File.Exists(rtnPath) = True Then

                '存在するが新たに作成されたデータの場合
                If System.IO.File.GetCreationTime(rtnPath) <> dat Then
                    'データベースの指定
                    Dim ofd As New Windows.Forms.OpenFileDialog()
                    ofd.Filter = "キャルシストファイル(*.cdt)|*.cdt"

                    If ofd.ShowDialog() = DialogResult.OK Then

                        '選択されたデータベースの設定
                        rtnPath = ofd.FileName
                        Me.fxDic.ValueSet(dicPara, "データベースパス", rtnPath)
                        ' Storing the creation time lets the next call see whether the file at
                        ' that path was replaced.
                        Me.fxDic.ValueSet(dicPara, "作成日", System.IO.File.GetCreationTime(rtnPath))

                        strDataBasePath = rtnPath

                    Else
                        ' Cancelling the dialog returns False, which DataGet treats as a cancel.
                        Return False

                    End If

                End If

            Else
                'データベースの指定
                Dim ofd As New Windows.Forms.OpenFileDialog()
                ofd.Filter = "キャルシストファイル(*.cdt)|*.cdt"

                If ofd.ShowDialog() = DialogResult.OK Then

                    '選択されたデータベースの設定
                    rtnPath = ofd.FileName
                    Me.fxDic.ValueSet(dicPara, "データベースパス", rtnPath)
                    Me.fxDic.ValueSet(dicPara, "作成日", System.IO.File.GetCreationTime(rtnPath))

                    strDataBasePath = rtnPath

                Else
                    Return False

                End If

            End If
        Catch ex As Exception

            Throw

        End Try

        Return True
    End Function
    ''' <summary>
    ''' 求めるデータセットの選択用のデータを取得
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function DataSelectRead(ByRef ds As DataSet) As Boolean

        ' DataSelectGet always ends with the read-error message and False for this class.
        Return False

    End Function
    ''' <summary>
    ''' データソースの設定
    ''' </summary>
    ''' <param name="strDataBasePath"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function DataSourceSet(ByVal strDataBasePath As String) As Boolean

        ' No data source is set here, so DataGet's connection error never appears for FI.
        Return True

    End Function
    ''' <summary>
    ''' パラメータの型チェック
    ''' </summary>
    ''' <param name="dic"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function DictionaryValueTypeCheck(ByVal dic As System.Collections.Generic.Dictionary(Of String, Object)) As Boolean
        ' Only データベースパス, XMLタイプ and パス must be Strings. A Nothing value also fails, because TypeOf
        ' Nothing Is String is False. A mismatch is logged and returned as False rather than
        ' thrown.
        Dim msgFormat As String
        Try
            msgFormat = "パラメータ：{0}の型が一致しません。{0}は{1}型です。"

            For Each item As KeyValuePair(Of String, Object) In dic

                Select Case item.Key

                    Case "データベースパス", "XMLタイプ", "パス"
                        If Not TypeOf (item.Value) Is String Then
                            '型が一致しない場合は例外スロー
                            Throw New Exception(String.Format(msgFormat, item.Key, GetType(System.String).Name))
                        End If

                    Case Else

                End Select

            Next item

        Catch ex As Exception
            myEventlog.WriteEntry("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning)
            myFilelog.Append("[FXパラメータ設定エラー]" & ex.Message, EventLogEntryType.Warning)
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' 　インストールの確認
    ''' </summary>
    ''' <param name="strDataBasePath"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function InstallCheck(ByRef strDataBasePath As String) As Boolean
        ' Leaves the path unchanged, so on a first run DataGet goes straight to the file dialog.
        Return True
    End Function
End Class
End Namespace
