Namespace FX
''' <summary>
''' データを処理する抽象クラス
''' </summary>
''' <remarks></remarks>
Public MustInherit Class DataOperator
    Public Const ClassId As String = "06589509-67b8-470d-9923-b00dfe14af8c"
    Public Const InterfaceId As String = "ba629657-fd64-44bb-8108-e8a45b8a019d"
    Public Const EventsId As String = "d858e502-a85e-432a-bd21-159a611481ba"

    ''' <summary>
    ''' str_SystemID is passed to XmlConverter. str_KomokuKeys is the ';'-separated list of keys
    ''' that DataGet requires. clsDataManager must be set by the subclass constructor before DataGet
    ''' runs, because DataGet calls it directly.
    ''' </summary>
    Protected str_SystemID As String
    Protected str_DataBasePath As String
    Protected int_DataID As Integer
    Protected dat_DataSakusei As Date
    Protected int_SekisanID As Integer
    Protected dicPrm As Dictionary(Of String, Object)
    Protected clsDataManager As DataManager
    Protected fxDic As New SkClasses.Common.Dictionary
    Protected str_KomokuKeys As String
    ''' <summary>
    ''' _blnAppSetUpState caches the last result of ApplicationSetUpState. The registry path and key
    ''' must be set before that call, because Length on Nothing throws.
    ''' </summary>
    Protected _blnAppSetUpState As Boolean
    Protected _strSetUpRegistryPath As String
    Protected _strSetUpRegistryKey As String

    ''' <summary>
    ''' Both logs receive the message of any exception that DataGet rethrows.
    ''' </summary>
    Protected myEventlog As New SkClasses.Common.SkLog.SKEventLog
    Protected myFilelog As New SkClasses.Common.SkLog.SKFileLog

    ''' <summary>
    ''' 呼出し元からの辞書の値の型をチェックする抽象メソッド
    ''' </summary>
    ''' <param name="dic"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected MustOverride Function DictionaryValueTypeCheck(ByVal dic As Dictionary(Of String, Object)) As Boolean
    ''' <summary>
    ''' インストールしているかのチェック
    ''' </summary>
    ''' <param name="strDataBasePath"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected MustOverride Function InstallCheck(ByRef strDataBasePath As String) As Boolean

    ''' <summary>
    ''' If this returns False, DataGet and DataSelectGet show a connection error and return False.
    ''' </summary>
    Protected MustOverride Function DataSourceSet(ByVal strDataBasePath As String) As Boolean
    ''' <summary>
    ''' データ読込みの抽象メソッド
    ''' </summary>
    ''' <param name="ds">取得されるデータセット</param>
    ''' <param name="dicPara">必要なパラメータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected MustOverride Function DataRead(ByRef ds As DataSet, ByVal dicPara As Dictionary(Of String, Object)) As Boolean
    ''' <summary>
    '''  データが存在かのチェック抽象メソッド
    ''' </summary>
    ''' <param name="dicPara">辞書オブジェクト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected MustOverride Function DataReadCheck(ByVal dicPara As Dictionary(Of String, Object)) As Boolean
    ''' <summary>
    ''' Only DataSelectGet calls this.
    ''' </summary>
    Protected MustOverride Function DataSelectRead(ByRef ds As DataSet) As Boolean
    ''' <summary>
    ''' ユーザーにパラメータを選択させる処理の抽象メソッド
    ''' </summary>
    ''' <param name="strDataBasePath">データソース</param>
    ''' <param name="dicPara">パラメータ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected MustOverride Function DataSelect(ByRef strDataBasePath As String, ByRef dicPara As Dictionary(Of String, Object)) As Boolean
    ''' <summary>
    ''' コンストラクチャ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' XMLデータ取得する処理（標準機能）
    ''' </summary>
    ''' <param name="xmlD"></param>
    ''' <param name="gdicPrm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overridable Function DataGet(ByRef xmlD As System.Xml.Linq.XDocument, ByVal gdicPrm As Dictionary(Of String, Object)) As Boolean

        ' Validates the parameters, then loops: it picks or confirms the data file, sets the data
        ' source, and confirms that data exists. It then reads into a new DataSet and lets the
        ' subclass post-process it. A Retry result restarts from file selection. The result is
        ' converted to XML into xmlD. False means the user cancelled or a step failed, and
        ' exceptions are logged and rethrown. Values that DataSelect writes into gdicPrm stay in
        ' the caller's dictionary.
        Try
            'パラメータリストにすべてのキーが存在するかのチェック
            If Not Me.DictionaryKeyExistCheck(gdicPrm, str_KomokuKeys) Then
                ' DictionaryKeyExistCheck throws for missing keys instead of returning False, so
                ' that case reaches the Catch below.
                Return False
            End If

            'パラメータの設定済み値の型チェック
            If Not Me.DictionaryValueTypeCheck(gdicPrm) Then

                ' The subclass check logs the mismatch itself, so this returns without a message
                ' box.
                Return False
            End If

            Dim ds As DataSet
            Dim rsDs As DialogResult
            ' A missing key yields "", which sends the first pass into the first-run branch.
            Dim strDataBasePath As String = CType(Me.fxDic.ValueGet(gdicPrm, "データベースパス", GetType(String), ""), String)

            Do
                'データベースパスが設定されていない、あるいは存在しない場合（初回時）
                If strDataBasePath = "" Or System.IO.File.Exists(strDataBasePath) = False Then
                    strDataBasePath = ""

                    'インストールをチェック
                    Me.InstallCheck(strDataBasePath)

                    'パラメータの選択
                    If Me.DataSelect(strDataBasePath, gdicPrm) = False Then
                        Return False
                    End If

                Else
                    'パラメータの選択
                    If Me.DataSelect(strDataBasePath, gdicPrm) = False Then
                        Return False
                    End If
                End If

                'データのデータソースを設定する
                If Me.DataSourceSet(strDataBasePath) = False Then
                    Beep()

                    MessageBox.Show("データベース接続文字列に、データベースの場所を指定できませんでした。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If

                ' This calls the data manager directly rather than the overridable DataReadCheck.
                If Me.clsDataManager.DataReadCheck(gdicPrm) = False Then

                    Beep()

                    MessageBox.Show("指定されたデータがありません、再度データ選択してください。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' Repeats select, set source and check until data exists. The only other ways
                    ' out are a cancelled selection and a failed DataSourceSet.
                    Do
                        ' 選ばれた値を消して選び直させる(FJ・FIはファイル選択、GIは設計書選択から)
                        gdicPrm.Remove("工事No")
                        gdicPrm.Remove("作成日")

                        '再度パラメータの選択
                        If Me.DataSelect(strDataBasePath, gdicPrm) = False Then
                            Return False
                        End If

                        'データのデータソースを設定する
                        If Me.DataSourceSet(strDataBasePath) = False Then
                            Beep()

                            MessageBox.Show("データベース接続文字列に、データベースの場所を指定できませんでした。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End If
                    Loop Until Me.clsDataManager.DataReadCheck(gdicPrm)
                End If

                'データセットを用意する
                ds = New DataSet

                'データを読む
                If Me.DataRead(ds, gdicPrm) = False Then

                    Beep()

                    MessageBox.Show("データの読み込みができませんでした。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)

                    Return False
                End If

                'データ選択の後続処理
                rsDs = DataSelectSub(ds)

                ' Retry clears the path so the next pass starts with InstallCheck and file
                ' selection again. OK leaves the loop. Cancel and any other result return False.
                Select Case rsDs
                    Case DialogResult.Cancel
                        Return False
                    Case DialogResult.Retry
                        strDataBasePath = ""
                    Case DialogResult.OK

                    Case Else
                        Return False
                End Select
            Loop While rsDs = DialogResult.Retry

            '結果をXMLデータに変換する
            Dim clsXmlConverter As New XmlConverter(str_SystemID)
            ' ds is the DataSet from the last pass of the loop.
            If clsXmlConverter.DataToXML(xmlD, ds, gdicPrm) = False Then
                Beep()

                MessageBox.Show("データのＸＭＬ変換ができませんでした。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

        Catch ex As Exception
            ' The message goes to both logs, and then the original exception is rethrown
            ' unchanged.
            myEventlog.WriteEntry("[データ取得エラー]" & ex.Message, EventLogEntryType.Warning)
            myFilelog.Append("[データ取得エラー]" & ex.Message, EventLogEntryType.Warning)

            Throw
        End Try
        Return True
    End Function
    ''' <summary>
    ''' VBからの呼出用、データを取得する（シナリオでは使用せず、拡張機能のみ)
    ''' </summary>
    ''' <param name="xmlD"></param>
    ''' <param name="sdicPrm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DataGet(ByRef xmlD As System.Xml.Linq.XDocument, ByRef sdicPrm As Scripting.Dictionary) As Boolean
        ' Entry point for COM callers. It converts the Scripting.Dictionary, runs the generic
        ' DataGet, and on success assigns the converted dictionary back to the ByRef sdicPrm, so
        ' updated values such as the data path reach the caller. On False, sdicPrm is left as
        ' passed.
        Try
            Dim gdicPrm As Dictionary(Of String, Object)
            gdicPrm = Me.fxDic.ConvertFromScriptingDictionary(sdicPrm)

            If Me.DataGet(xmlD, gdicPrm) = True Then
                sdicPrm = Me.fxDic.ConvertToScriptingDictionary(gdicPrm)
            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function

    ''' <summary>
    ''' VBからの呼出用、データを取得する（シナリオでは使用せず、拡張機能のみ)
    ''' </summary>
    ''' <param name="xmlD"></param>
    ''' <param name="sdicPrm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DataGet(ByRef xmlD As System.Xml.XmlDocument, ByRef sdicPrm As Scripting.Dictionary) As Boolean
        ' Same as the Scripting overload, but the XDocument is turned into an XmlDocument. xmlD is
        ' assigned only on success.
        Dim xdoc As New System.Xml.Linq.XDocument
        Dim gdicPrm As Dictionary(Of String, Object)
        Try
            gdicPrm = Me.fxDic.ConvertFromScriptingDictionary(sdicPrm)

            If Me.DataGet(xdoc, gdicPrm) = True Then
                sdicPrm = Me.fxDic.ConvertToScriptingDictionary(gdicPrm)
                xmlD = XDocToXmlDoc(xdoc)
            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function
    ''' <summary>
    ''' VBからの呼出用、データを取得する（シナリオでは使用せず、拡張機能のみ)
    ''' </summary>
    ''' <param name="xmlD"></param>
    ''' <param name="sdicPrm"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DataGetVB6(ByRef xmlD As MSXML2.DOMDocument, ByRef sdicPrm As Scripting.Dictionary) As Boolean
        ' Same flow for VB6 callers, which receive an MSXML2 DOMDocument.
        Dim xdoc As New System.Xml.Linq.XDocument
        Dim gdicPrm As Dictionary(Of String, Object)
        Dim xDoc2 As New System.Xml.XmlDocument
        Try
            gdicPrm = Me.fxDic.ConvertFromScriptingDictionary(sdicPrm)

            If Me.DataGet(xdoc, gdicPrm) = True Then
                sdicPrm = Me.fxDic.ConvertToScriptingDictionary(gdicPrm)

                xmlD = XDocToMSXMLDOMD(xdoc)

            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function
    ''' <summary>
    ''' XDocumentをXmlDocumentに変換する
    ''' </summary>
    ''' <param name="xdoc">変換対象のXDocument</param>
    ''' <returns>変換後のXmlDocument</returns>
    ''' <remarks></remarks>
    Protected Function XDocToXmlDoc(ByVal xdoc As System.Xml.Linq.XDocument) As System.Xml.XmlDocument

        ' Converts through a temporary file: GetTempFileName creates an empty file, Save
        ' overwrites it, and Load parses it back. Finally deletes the file whether or not the
        ' conversion worked.
        Dim ret As New System.Xml.XmlDocument
        Dim path As String = ""

        Try
            '一時ファイル名の取得
            path = System.IO.Path.GetTempFileName()
            '一時ファイルに保存
            xdoc.Save(path)
            '一時ファイルをロード
            ret.Load(path)
        Catch ex As Exception
            Throw New Exception("XDocumnet変換エラー", ex)
        Finally
            '一時ファイルの削除
            If path.Length > 0 AndAlso System.IO.File.Exists(path) Then System.IO.File.Delete(path)
        End Try
        Return ret

    End Function
    ''' <summary>
    ''' XDocumentをMSXML2.DOMDocumentに変換する
    ''' </summary>
    ''' <param name="xdoc">変換対象のXDocument</param>
    ''' <returns>変換後のXmlDocument</returns>
    ''' <remarks></remarks>
    Protected Function XDocToMSXMLDOMD(ByVal xdoc As System.Xml.Linq.XDocument) As MSXML2.DOMDocument

        ' Same temp-file round trip as XDocToXmlDoc, loading into MSXML instead.
        Dim ret As New MSXML2.DOMDocument
        Dim path As String = ""

        Try
            '一時ファイル名の取得
            path = System.IO.Path.GetTempFileName()
            '一時ファイルに保存
            xdoc.Save(path)
            '一時ファイルをロード
            ret.async = False
            If Not ret.load(path) Then Throw New Exception("XDocumnet変換エラー")
        Catch ex As Exception
            Throw New Exception("XDocumnet変換エラー", ex)
        Finally
            '一時ファイルの削除
            If path.Length > 0 AndAlso System.IO.File.Exists(path) Then System.IO.File.Delete(path)
        End Try
        Return ret

    End Function

    ''' <summary>
    ''' パラメータリストにすべてのキーが存在するかのチェック
    ''' </summary>
    ''' <param name="dic"></param>
    ''' <param name="strCheckKeys"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overridable Function DictionaryKeyExistCheck(ByVal dic As Dictionary(Of String, Object), ByVal strCheckKeys As String) As Boolean

        '不足しているパラメータ項目
        Dim lackKomoku As String = ""

        ' KeysExistCheck fills lackKomoku with the missing names, which go into the exception
        ' message. This method returns True or throws.
        Try
            If Me.fxDic.KeysExistCheck(dic, strCheckKeys, lackKomoku) = False Then
                Throw New System.ArgumentException("工事データを取得するためのパラメータ項目が不足しています。" & _
                                         "不足パラメータ項目：" & lackKomoku)
            End If
        Catch ex As Exception
            Throw
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Reads data for a selection screen through DataSelectRead. DataGet doesn't call this.
    ''' </summary>
    Public Function DataSelectGet(ByRef ds As DataSet, ByVal strDataBasePath As String) As Boolean
        Try
            'データのデータソースを設定する
            If Me.DataSourceSet(strDataBasePath) = False Then
                Beep()

                MessageBox.Show("データベース接続文字列に、データベースの場所を指定できませんでした。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

            'データを読む
            If Me.DataSelectRead(ds) = False Then
                Beep()

                MessageBox.Show("データの読み込みができませんでした。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try
        Return True
    End Function
    ''' <summary>
    ''' アプリケーションセットアップ状態取得機能
    ''' </summary>
    ''' <returns>True:インストール状態 False:未インストール状態</returns>
    ''' <remarks></remarks>
    Public Overridable Function ApplicationSetUpState() As Boolean

        ' Reads the setup location from the registry. Installed means the value names an existing
        ' directory or file. For example, a value naming an existing folder gives True, and a
        ' missing value gives False. The result is also cached in _blnAppSetUpState.
        Try
            'プロパティにレジストリ情報が設定されていない場合は例外をスロー
            If Me._strSetUpRegistryPath.Length = 0 OrElse Me._strSetUpRegistryKey.Length = 0 Then

                Dim msg As String = String.Format("プロジェクトID：{0}のレジストリ情報のキーが設定されていません", Me.str_SystemID)
                Throw New System.ArgumentException(msg)
            End If

            Dim retString As String = CType(My.Computer.Registry.GetValue(Me._strSetUpRegistryPath, Me._strSetUpRegistryKey, Nothing), String)

        ' VB treats "" as equal to Nothing here, so an empty registry value also counts as not
        ' installed.
        If retString = Nothing Then

            Me._blnAppSetUpState = False

        ElseIf System.IO.Directory.Exists(retString) = True Then

            Me._blnAppSetUpState = True

        ElseIf System.IO.File.Exists(retString) = True Then

            Me._blnAppSetUpState = True

        Else

            Me._blnAppSetUpState = False

        End If

        Catch ex As Exception

            Throw

        End Try

        Return Me._blnAppSetUpState

    End Function
    ''' <summary>
    ''' データ選択後続処理（データベースパスの存在チェックエラーの場合の選択処理まで部品化）
    ''' </summary>
    ''' <param name="ds">選択されたデータセット</param>
    ''' <returns>
    ''' DialogResult.OK      選択済み
    ''' DialogResult.Cancel  取消
    ''' DialogResult.Retry   再選択
    ''' </returns>
    ''' <remarks></remarks>
    Protected Overridable Function DataSelectSub(ByRef ds As DataSet) As DialogResult
        ' The base class returns OK, so DataGet goes straight to XML conversion. Subclasses
        ' override this to show a selection dialog or return Retry.
        Return DialogResult.OK
    End Function

End Class
End Namespace
