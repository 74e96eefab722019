Option Explicit On
Imports Scripting
Imports System.Xml
Imports System.Xml.Linq
Imports System.Text

Namespace FX
''' <summary>
''' Converts the tables of a DataSet into one XDocument, following a mapping definition read from an
''' embedded resource. DataToXML sets up the shared fields that the protected helpers read, so those
''' helpers only make sense while a DataToXML call is running.
''' </summary>
Class XmlConverter
    Public StrSystemID As String
    ''' <summary>
    ''' Used only to read the output type out of the caller's parameter dictionary.
    ''' </summary>
    Public cls_DicSyori As New SkClasses.Common.Dictionary
    Public StrDataType As String
    ''' <summary>
    ''' ds, dt and dr hold the data set, the table and the row being converted. GetFieldContents
    ''' reads unqualified field names from dr and "Table.Field" names from ds, so these must be set
    ''' before any helper runs.
    ''' </summary>
    Protected ds As DataSet
    Protected dt As DataTable
    Protected dr As DataRow
    ''' <summary>
    ''' Every group, record and object is attached somewhere under RootElement. LookUpParent
    ''' searches its descendants for attachment points, so elements made earlier in the run are the
    ''' ones later rows can link to.
    ''' </summary>
    Protected RootElement As FXElement
    ''' <summary>
    ''' Child elements and parent lookups use this namespace; attributes are created without it.
    ''' </summary>
    Protected ns As XNamespace

    Sub New(ByVal systemID As String)
        StrSystemID = systemID
    End Sub

    ''' <summary>
    ''' On success it sets XmlD and returns True. On any failure it returns False and leaves XmlD
    ''' unchanged, and most definition problems are first reported in a message box.
    ''' </summary>
    Public Function DataToXML(ByRef XmlD As XDocument, _
                              ByVal dataset As DataSet, _
                              ByVal dicPrm As Dictionary(Of String, Object) _
                              ) As Boolean
        Dim definition As XDocument

        Try
            '変数の設定
            ds = dataset

            '変換定義の読み込み
            '出力するXMLのタイプを取得
            StrDataType = cls_DicSyori.ValueGet(dicPrm, "XMLタイプ", "LORSANIA")
            ' The resource name joins the prefix, the system ID and the type. For example, system
            ' ID "S1" and type "T2" give "LORSANIA.S1toT2", and loadXMLDefinition then appends
            ' ".xml".
            definition = loadXMLDefinition("LORSANIA." & StrSystemID & "to" & StrDataType)
            '定義ファイルがなかった
            If definition.Document.ToString() = "" Then
                Return False
            End If

            'ネームスペースの情報を取得
            Dim namespaceElements = _
                From element In definition.Descendants(XName.Get("ネームスペース"))
            Select Case namespaceElements.Count
                Case 0
                    MsgBox("ネームスペースが定義されていません")
                    Return False
                Case 1
                    ' The element's text converts implicitly to an XNamespace.
                    ns = namespaceElements(0).Value
                ' With several namespaces a warning is shown, but the first one is still used.
                Case Else
                    MsgBox("ネームスペースが複数設定されています。確認してください")
                    ns = namespaceElements(0).Value
            End Select

            'ルートを作成
            Dim rootElements = _
                From element In definition.Descendants(XName.Get("ルート"))
            Select Case rootElements.Count
                Case 0
                    MsgBox("ルートが定義されていません")
                    Return False
                Case 1
                    ' The root's attributes and child elements are read with row index 0, so any
                    ' "Table.Field" reference here reads the first row of that table.
                    RootElement = New FXElement(ns, rootElements(0).Attribute(XName.Get("名前")).Value)
                    AddProperty(RootElement, rootElements(0), 0)
                    AddElement(RootElement, rootElements(0), 0)
                ' With several roots only the first is used, and only its name: no attributes or
                ' child elements are added to it.
                Case Else
                    MsgBox("ルートが複数設定されています。確認してください")
                    RootElement = New FXElement(ns, rootElements(0).Attribute(XName.Get("名前")).Value)
            End Select

            'テーブル設定を順番に処理
            Dim tables = From element In definition.Descendants(XName.Get("テーブル")) _
                         Order By Integer.Parse(element.Attribute(XName.Get("順位")).Value)
            For Each tableDefinition In tables
                Dim tableName As String = tableDefinition.Attribute(XName.Get("テーブル")).Value
                Try
                    dt = ds.Tables(tableName)
                    If dt Is Nothing Then Throw New NullReferenceException()
                Catch nex As NullReferenceException
                    MsgBox("指定されたテーブル(" & tableName & ")が見当たりません")
                    Return False
                End Try

                'まず出力名称を追加
                Dim hasOutputNameElement As Boolean = True
                Dim outputNameElements = _
                    From element In tableDefinition.Descendants(XName.Get("出力名称"))
                ' With no output-name definition nothing is added. Otherwise the first definition
                ' is used, and exactly two also show a warning.
                Select Case outputNameElements.Count
                    Case 0
                        hasOutputNameElement = False
                    Case 1
                    Case 2
                        MsgBox("テーブル（" & tableName & ")の出力名称の定義が複数あります。確認してください")
                End Select
                If hasOutputNameElement = True Then
                    Dim OutputName As String = outputNameElements(0).Attribute(XName.Get("名前")).Value
                    ' Added once per table, before any rows, directly under the root.
                    Dim outputNameElement As New FXElement(ns, OutputName)
                    Dim hasOutputNameAttribute As Boolean = AddProperty(outputNameElement, outputNameElements(0), 0)
                    RootElement.Add(outputNameElement)
                End If

                'グループ設定を順番に処理
                Dim groups = From element In tableDefinition.Descendants(XName.Get("グループ"))
                'レコード設定を順番に処理
                Dim records = From element In tableDefinition.Descendants(XName.Get("レコード"))
                'オブジェクト設定を順番に処理
                Dim objects = From element In tableDefinition.Descendants(XName.Get("オブジェクト"))

                ' For each row, groups are built before records and records before objects. This
                ' lets a record attach to a group made from the same row, and an object attach to
                ' such a record.
                For Each drow As DataRow In dt.AsEnumerable
                    dr = drow

                    For Each groupDefinition In groups
                        If CheckCanUse(groupDefinition) = True Then
                            'グループにレコード設定から要素を追加
                            Dim groupElement As New FXElement(ns, groupDefinition.Attribute(XName.Get("名前")).Value)
                            'IDなどのプロパティを設定
                            groupElement.ID2 = "" & dr.Item("ID2")
                            groupElement.Kubun = "" & dr.Item("Kubun")
                            Dim hasGroupAttribute As Boolean = AddProperty(groupElement, groupDefinition, 0)
                            Dim hasGroupElement As Boolean = AddElement(groupElement, groupDefinition, 0)
                            '↓フィールドの値が''ならつなげない
                            Dim tunageteSaki As FXElement = LookUpParent(groupDefinition)
                            tunageteSaki.Add(groupElement)
                        End If
                    Next
                    For Each recordDefinition In records
                        If CheckCanUse(recordDefinition) = True Then
                            'レコードに要素を追加
                            Dim recordElement As New FXElement(ns, recordDefinition.Attribute(XName.Get("名前")).Value)
                            'IDなどのプロパティを設定
                            recordElement.ID = "" & dr.Item("ID1")
                            recordElement.ID2 = "" & dr.Item("ID1")
                            recordElement.ParentID = "" & dr.Item("ParentID")
                            recordElement.Line = "" & dr.Item("Line")
                            recordElement.Kubun = "" & dr.Item("Kubun")
                            Dim hasRecordAttribute As Boolean = AddProperty(recordElement, recordDefinition, 0)
                            Dim hasRecordElement As Boolean = AddElement(recordElement, recordDefinition, 0)
                            '↓フィールドの値が''ならつなげない
                            Dim tunageteSaki As FXElement = LookUpParent(recordDefinition, recordElement.ParentID, recordElement.ID2, recordElement.Kubun)
                            tunageteSaki.Add(recordElement)
                        End If
                    Next
                    For Each objectDefinition In objects
                        If CheckCanUse(objectDefinition) = True Then
                            'オブジェクトに要素を追加
                            Dim tunageteSaki As FXElement = LookUpParent(objectDefinition, "" & dr.Item("ParentID"), "" & dr.Item("ID1"), "" & dr.Item("Kubun"))
                            Dim objectElement As FXElement
                            ' An empty name means no wrapper element is made: the field value
                            ' becomes text of the parent found above.
                            If objectDefinition.Attribute(XName.Get("名前")).Value <> "" Then
                                'オブジェクトにオブジェクト設定から要素を追加
                                objectElement = New FXElement(ns, objectDefinition.Attribute(XName.Get("名前")).Value)
                                'IDなどのプロパティを設定
                                objectElement.ID = "" & dr.Item("ID1")
                                objectElement.ID2 = "" & dr.Item("ID1")
                                objectElement.ParentID = "" & dr.Item("ParentID")
                                objectElement.Line = "" & dr.Item("Line")
                                objectElement.Kubun = "" & dr.Item("Kubun")
                                tunageteSaki.Add(objectElement)
                            Else
                                'オブジェクトにオブジェクト設定から要素を追加せず、つなげ先の要素にフィールドの値として値を追加
                                objectElement = tunageteSaki
                            End If

                            ' Object values skip changeFieldContents, unlike attribute and element
                            ' values.
                            Dim theValue As String = GetFieldContents(objectDefinition, 0)
                            objectElement.Add(theValue)
                        End If
                    Next
                Next
            Next

            ' Version and encoding are copied from the definition's own XML declaration. A
            ' definition without a declaration raises NullReferenceException here, which is
            ' reported and yields False.
            XmlD = New XDocument(New XDeclaration(definition.Declaration.Version.ToString(), _
                                                    definition.Declaration.Encoding.ToString(), _
                                                    "yes"), _
                                                    New Object() {RootElement})
            Return True
        Catch nex As NullReferenceException
            MsgBox(nex.Message)
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the parsed definition. When the embedded resource is absent or cannot be read, it
    ''' shows a message and returns an empty XDocument. A resource that is not well-formed XML makes
    ''' Parse throw to the caller.
    ''' </summary>
    Public Function loadXMLDefinition(ByVal definitionName As String) As XDocument
        Dim definition As New XDocument
        definitionName += ".xml"

        '実行中のアセンブリを取得
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' The resource name must match exactly, including the prefix and the ".xml" suffix added
        ' above.
        Using checkStream As System.IO.Stream = asm.GetManifestResourceStream(definitionName)
            If checkStream Is Nothing Then
                MsgBox("XML定義ファイルがありません", vbExclamation)
                Return definition
            End If
        End Using
        Dim stream As System.IO.Stream = asm.GetManifestResourceStream(definitionName)
        Dim bin As System.IO.BinaryReader = New System.IO.BinaryReader(stream)
        ' The whole resource is read as bytes and passed to GetCode. The code page of the Encoding
        ' it returns is then used to read the text from a freshly opened stream.
        Dim Bytes() As Byte = bin.ReadBytes(CInt(bin.BaseStream.Length))
        bin.Close()

        Dim FClass As New SkClasses.Common.SkFile.SkFile
        Dim cenc As Encoding = FClass.GetCode(Bytes)
        Dim sr As New System.IO.StreamReader(asm.GetManifestResourceStream(definitionName), System.Text.Encoding.GetEncoding(cenc.CodePage))
        Dim contens As String
        Try
            contens = sr.ReadToEnd()
        Catch ax As ArgumentException
            sr.Close()
            MsgBox("XML定義ファイルがありません", vbExclamation)
            Return definition
        End Try
        sr.Close()

        '文字列を XDocument に変換
        definition = XDocument.Parse(contens)

        Return definition
    End Function

    ''' <summary>
    ''' Adds one unqualified attribute per 属性 definition, in ascending 順位; number picks the row for
    ''' "Table.Field" references. Descendants also collects 属性 nested deeper, for example inside
    ''' this definition's 要素 children, and all of them land on parentElement. No condition is
    ''' checked, and the result is always True.
    ''' </summary>
    Protected Function AddProperty(ByRef parentElement As FXElement, ByVal definition As XElement, ByVal number As Integer) As Boolean
        Dim attributeElements = _
            From element In definition.Descendants(XName.Get("属性"))
            Order By Integer.Parse(element.Attribute(XName.Get("順位")).Value)
        For Each elem As XElement In attributeElements
            Dim theName As String = elem.Attribute(XName.Get("名前")).Value
            Dim theValue As String = GetFieldContents(elem, number)
            theValue = changeFieldContents(elem, theValue)
            ' Adding an attribute whose name already exists on the element throws, which ends the
            ' conversion with False.
            parentElement.Add(New XAttribute(XName.Get(theName), theValue))
        Next
        Return True
    End Function

    ''' <summary>
    ''' Adds one namespaced child per 要素 definition whose conditions pass, in ascending 順位. Each
    ''' value is built from the reference fields and then substituted. The result is always True.
    ''' </summary>
    Protected Function AddElement(ByRef parentElement As FXElement, ByVal definition As XElement, ByVal number As Integer) As Boolean
        Dim elementElements = _
            From element In definition.Descendants(XName.Get("要素"))
            Order By Integer.Parse(element.Attribute(XName.Get("順位")).Value)
        For Each elem As XElement In elementElements
            If CheckCanUse(elem) Then
                Dim theName As String = elem.Attribute(XName.Get("名前")).Value
                Dim theValue As String = GetFieldContents(elem, number)
                theValue = changeFieldContents(elem, theValue)
                parentElement.Add(New XElement(ns + theName, theValue))
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Joins the values of the definition's direct 参照フィールド children in ascending 順位. The result is
    ''' then cleaned: line breaks and tabs become spaces, and the text is cut at its first NUL
    ''' character.
    ''' </summary>
    Protected Function GetFieldContents(ByVal definition As XElement, ByVal number As Integer) As String
        Dim theValue As String = ""

        Dim referenceFields = From element In definition.Elements(XName.Get("参照フィールド")) _
                             Order By Integer.Parse(element.Attribute(XName.Get("順位")).Value)
        Dim values As String = ""
        Try
            For Each fieldName As XElement In referenceFields
                theValue = fieldName.Value

                ' A name with a dot is "Table.Field": the text before the first dot is the table,
                ' the rest is the column, and the value comes from row number of that table. For
                ' example, "T.CODE" with number 0 reads ds.Tables("T").Rows(0)("CODE"), while
                ' "NAME" reads the current row.
                If theValue.Contains(".") Then
                    Dim tableName As String = theValue.Remove(theValue.IndexOf("."))
                    Dim realFieldName As String = theValue.Substring(theValue.IndexOf(".") + 1)
                    values &= ds.Tables(tableName).Rows(number).Item(realFieldName)
                Else
                    values &= dr.Item(theValue)
                End If
            Next
        Catch ax As ArgumentException
            MsgBox(theValue & "フィールドが見つかりません。定義を確認してください")
        End Try
        theValue = values
        ' CRLF is replaced first, so each pair becomes one space: "a" & vbCrLf & "b" gives "a b",
        ' not "a  b".
        theValue = theValue.Replace(vbCrLf, " ")
        Try
            If theValue.Contains(vbCr) Then
                theValue = theValue.Replace(vbCr, " ")
            End If
            If theValue.Contains(vbLf) Then
                theValue = theValue.Replace(vbLf, " ")
            End If
            If theValue.Contains(vbTab) Then
                theValue = theValue.Replace(vbTab, " ")
            End If
            ' Two specific characters are replaced with "~" and "_".
            If theValue.Contains("̃") Then
                theValue = theValue.Replace("̃", "~")
            End If
            If theValue.Contains("̲") Then
                theValue = theValue.Replace("̲", "_")
            End If
        Catch ex As Exception
        End Try
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
        Try
            Dim bytes() As Byte = enc.GetBytes(theValue)
            If bytes.Length > 0 Then
                ' A zero byte in the Shift-JIS bytes can only come from a NUL character, so the
                ' value is cut there: "AB" & Chr(0) & "C" gives "AB". Otherwise the original
                ' string is returned, not a re-decoded one.
                If bytes.Contains(CByte(0)) = True Then
                    Dim Index As Integer = Array.IndexOf(bytes, CByte(0))
                    theValue = enc.GetString(bytes, 0, Index)
                End If
            End If
        Catch ex As Exception
            'きっとShift_JISに含まれない文字だろう
        End Try
        Return theValue
    End Function

    ''' <summary>
    ''' Checks the 変換 entries in document order and returns the 置換文字 of the first entry whose 検索文字
    ''' matches the value as a Like pattern. The whole value is replaced, so 検索文字 "0*" turns "012"
    ''' into that 置換文字. With no match, the value is returned unchanged.
    ''' </summary>
    Protected Function changeFieldContents(ByVal definition As XElement, ByVal fieldContents As String) As String
        Dim changeElements =
            From keyelement In definition.Descendants(XName.Get("変換"))
        For Each element As XElement In changeElements

            Dim searchKey As String = element.Attribute(XName.Get("検索文字")).Value
            Dim replaceText As String = element.Attribute(XName.Get("置換文字")).Value
            If fieldContents Like searchKey Then
                Return replaceText
            End If
        Next
        Return fieldContents
    End Function

    ''' <summary>
    ''' Decides from the direct 条件 children whether a definition applies to the current row. With no
    ''' conditions, it always applies.
    ''' </summary>
    Protected Function CheckCanUse(ByVal definition As XElement) As Boolean
        Dim canUse As Boolean = False
        Dim checkElements =
            From checkPoint In definition.Elements(XName.Get("条件"))
        If checkElements.Count = 0 Then
            Return True
        End If
        For Each checkElement As XElement In checkElements
            ' Each 条件 has its own 参照フィールド, read from the current row or from row 0 of a named
            ' table.
            Dim targetField As String = GetFieldContents(checkElement, 0)
            Dim validVariables = From keyElement In checkElement.Elements(XName.Get("比較文字列")) _
                         Select keyElement.Value
            If validVariables.Count = 0 Then
                MsgBox("比較文字列が設定されていない条件があります", vbExclamation)
                ' A condition without keys is skipped after a warning. If every condition is
                ' skipped, the result stays False.
                Continue For
            End If
            ' A plain key that matches returns True at once, and a "!=" key that matches returns
            ' False at once; both skip any later keys and conditions. Otherwise canUse keeps the
            ' outcome of the last key tried. For example, keys "A" and "B" against "C" give False,
            ' while "!=X" against "Y" sets True and moves on to the next condition.
            For Each materialKey As String In validVariables
                If materialKey.StartsWith("!=") Then
                    ' Replace removes every "!=" in the key, not only the prefix. "''" stands for
                    ' the empty string only in negated keys.
                    materialKey = materialKey.Replace("!=", "")
                    If materialKey = "''" Then materialKey = ""
                    If targetField Like materialKey Then
                        canUse = False
                        Return canUse
                    Else
                        canUse = True
                    End If
                Else
                    If targetField Like materialKey Then
                        canUse = True
                        Return canUse
                    Else
                        canUse = False
                    End If
                End If
            Next
        Next
        Return canUse
    End Function

    ''' <summary>
    ''' Returns the element that a new element is attached to. It tries the つなぎ先 entries in
    ''' ascending 順位 and returns the first match, in document order, among the descendants of
    ''' RootElement. The root itself is never a candidate, but it is returned when nothing matches.
    ''' id, id2 and kubun default to "0".
    ''' </summary>
    Protected Function LookUpParent(ByVal definition As XElement _
                                    , Optional ByVal id As String = "0" _
                                    , Optional ByVal id2 As String = "0" _
                                    , Optional ByVal kubun As String = "0" _
                                    ) As FXElement
        Dim nameFromKey As String
        Dim patternFromKey As String
        Dim tunageteSaki As FXElement

        Dim parents = From parent In definition.Descendants(XName.Get("つなぎ先")) _
                      Order By CInt(parent.Attribute(XName.Get("順位")).Value)
        For Each elem As XElement In parents
            nameFromKey = elem.Attribute(XName.Get("名前")).Value
            patternFromKey = elem.Attribute(XName.Get("パターン")).Value
            ' The patterns filter the named elements by different FXElement properties. ID無視 takes
            ' any match, ID2のみ compares ID2 with id2, and 区分のみ compares Kubun with kubun. The rest
            ' require ID = id together with ParentID = id2, Kubun = kubun, or both; 同じID2の親ID uses
            ' the same filter as 親ID. When a pattern finds nothing, the next entry is tried.
            Select Case patternFromKey
                Case "ID無視"
                    Dim elements = RootElement.Descendants(ns + nameFromKey)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case "親ID"
                    Dim elements = (From element As FXElement In RootElement.Descendants(ns + nameFromKey) _
                                   Where element.ID = id And element.ParentID = id2)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case "ID2のみ"
                    Dim elements = (From element As FXElement In RootElement.Descendants(ns + nameFromKey) _
                                    Where element.ID2 = id2)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case "区分のみ"
                    Dim elements = (From element As FXElement In RootElement.Descendants(ns + nameFromKey) _
                                    Where element.Kubun = kubun)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case "同じID2の親ID"
                    Dim elements = (From element As FXElement In RootElement.Descendants(ns + nameFromKey) _
                                   Where element.ID = id And element.ParentID = id2)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case "同じ区分の親ID"
                    Dim elements = (From element As FXElement In RootElement.Descendants(ns + nameFromKey) _
                                    Where element.ID = id And element.Kubun = kubun)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case "同じID2同じ区分の親ID"
                    Dim elements = (From element As FXElement In RootElement.Descendants(ns + nameFromKey) _
                                    Where element.ID = id And element.ParentID = id2 And element.Kubun = kubun)
                    If elements.Count > 0 Then
                        tunageteSaki = elements(0)
                        Return tunageteSaki
                    End If
                Case Else
                    ' An unknown pattern ends the search at once and returns the root, even if
                    ' later entries could match.
                    MsgBox("予期しないselect文です LookUpParent - " & patternFromKey & vbCrLf & definition.ToString, vbExclamation)
                    Return RootElement
            End Select
        Next
        Return RootElement
    End Function
End Class
End Namespace
