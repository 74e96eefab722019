Namespace FX
''' <summary>
''' Abstract base for data managers; a subclass supplies the three MustOverride read and check
''' methods and may override TableFieldCreat, whose default does nothing, to add its detail-table
''' columns through TableNewColumnAdd.
''' </summary>
Public MustInherit Class DataManager
    '' 任意のデータマネージャクラスをシステムIDにより区別する
    Protected str_SystemID As String
    '' データパス
    Protected str_DataBasePath As String
    '' データID（連番）
    Protected int_DataID As Integer
    '' データ作成日
    Protected dat_DataSakusei As DateTime
    Protected int_SekisanID As Integer

    '' 処理行番号登録用辞書
    Protected cls_DicSyori As New SkClasses.Common.Dictionary

    Protected myEventlog As New SkClasses.Common.SkLog.SKEventLog
    Protected myFilelog As New SkClasses.Common.SkLog.SKFileLog


    '-----------------------------------------------------------------------------
    'システムIDプロパティ取得
    '
    '   引数　：なし
    '   戻値　：SystemID
    '-----------------------------------------------------------------------------
    Public ReadOnly Property SystemID() As String
        Get
            SystemID = str_SystemID
        End Get
    End Property

    '-----------------------------------------------------------------------------
    'データIDプロパティ取得設定
    '
    '   引数　：なし
    '   戻値　：DataID
    '-----------------------------------------------------------------------------
    Public Overridable Property DataID() As Integer
        Get
            ' Overridable, so a subclass can replace both the getter and the setter; the base
            ' version only reads and writes int_DataID.
            DataID = int_DataID
        End Get
        Set(ByVal Value As Integer)
            int_DataID = Value
        End Set
    End Property

    '' 抽象メソッド
    'データ選択ダイアログのデータを取得
    Public MustOverride Function DataSelectRead(ByRef ds As DataSet) As Boolean
    'データマネージャ登録用ディクショナリを生成
    Public MustOverride Function DataRead(ByRef ds As DataSet, _
                                          ByRef dic As Dictionary(Of String, Object)) As Boolean

    'データマネージャ登録用ディクショナリチェック
    Public MustOverride Function DataReadCheck(ByRef dic As Dictionary(Of String, Object)) As Boolean

    '-----------------------------------------------------------------------------
    'システムが保持するデータファイル内の明細テーブルフィールド作成
    '
    '   引数　：なし
    '   戻値　：なし
    '-----------------------------------------------------------------------------
    Protected Overridable Sub TableFieldCreat()
    End Sub
    '-----------------------------------------------------------------------------
    '明細テーブルに新規フィールドを追加する
    '   引数　：DataTable、追加フィールド名、追加フィールドのデータ型
    '   戻値　：なし
    '-----------------------------------------------------------------------------
    Protected Overridable Sub TableNewColumnAdd(ByRef tbl As DataTable, _
                                                ByVal NewColumnName As String, _
                                                ByVal ColumnDataType As Type)
        ' Checking for the name first lets this be called again on the same table without error,
        ' because adding a second column with an existing name would throw.
        Try
            '追加する名前が同じで登録済みのものがあれば処理を終了
            If tbl.Columns.Contains(NewColumnName) = True Then Exit Sub
            'フィールドの追加
            tbl.Columns.Add(New DataColumn(NewColumnName, ColumnDataType))
        Catch ex As Exception
            ' Throw on its own keeps the original exception and stack trace for the caller.
            Throw '' 上位へリスロー
        End Try
    End Sub


    ''-----------------------------------------------------------------------------
    ''キャプチャファイルのXDocumentオブジェクト生成
    ''
    ''   戻値　：XDocument
    ''   引数　：キャプチャファイルのフルパス
    ''-----------------------------------------------------------------------------
    Protected Function XDocumentGet(ByVal strFile As String) As System.Xml.Linq.XDocument

        Dim xr As Xml.XmlTextReader
        Dim fs As IO.FileStream = Nothing

        Try

            fs = New IO.FileStream(strFile, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)

            xr = New Xml.XmlTextReader(fs)
            ' With no resolver, external DTDs or entities that the file references are not fetched
            ' while the document loads.
            xr.XmlResolver = Nothing
            ' Load reads the whole document into memory, so the returned XDocument does not depend
            ' on the stream that is closed on the next line.
            Dim xmlDoc As Xml.Linq.XDocument = Xml.Linq.XDocument.Load(xr)

            fs.Close()
            XDocumentGet = xmlDoc

        Catch xex As System.Xml.XmlException

            'LOADエラー
            If Not (fs Is Nothing) Then
                fs.Close()
            End If
            ' Only XML syntax errors are wrapped, adding the file path to the message and keeping
            ' the parser error as the inner exception.
            Throw New ApplicationException("ファイル：" & strFile & _
                                      "はXMLとして書式が不適切なファイルです。", xex)

        Catch ex As Exception
            ' Other failures, such as a missing file (FileMode.Open does not create one) or denied
            ' access, close the stream if it was opened and are rethrown unchanged.
            If Not (fs Is Nothing) Then
                fs.Close()
            End If
            Throw
        End Try

    End Function

End Class 'DataManager
End Namespace
