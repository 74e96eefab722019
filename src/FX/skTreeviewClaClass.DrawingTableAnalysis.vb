Option Strict Off
Option Explicit On

Imports FX.skTreeviewClass
Imports SkClasses.Common
Imports SkClasses.Common.SkStringMath
Imports System.Windows.Forms
Imports System.Data
Imports System.Xml
Imports SkClasses.Win.SkWinControls
Imports System.IO
Imports SkClasses.Win

Namespace FX
Partial Public Class skTreeviewClaClass
    ''' <summary>
    ''' Builds one delimited tree-node string for the drawing in dtProw from its attribute rows in
    ''' dtOrg, then appends one record per attached raster. Both the input and the result use
    ''' strElement. The kubun 2 rows add key=value pairs to strElement. The kubun 3 rows collect
    ''' raster strings in dMoji. intRecCnt gives each record a running ID, and the caller keeps it
    ''' for the next drawing.
    ''' </summary>
    Protected Sub Zumen_FX_dtAnalysis(ByVal dtOrg As DataTable, ByRef strElement As String, ByVal dtProw As DataRow, ByRef intRecCnt As Integer, ByVal strNodePath As String) '図面属性データセットを加工し保存する(but file path は1ファイルで一定だが可変に)
        ' A child attribute row in dtOrg has the parent row's ID1 as its ParentID.
        Dim intR As Integer = dtProw("ID1")

        ' dMoji always ends with one empty slot, because each raster fills the last slot and then
        ' grows the array by one.
        Dim dMoji(0) As String
        Dim strDrive As String = ""
        Dim strFileName As String = ""
        Dim strOrgFileName As String = ""
        ' Splits the parent row's path and Meisyo into drive and file path, which go into the
        ' drawing record below.
        FX_FilePathBunkatu(dtProw, strDrive, strFileName, strOrgFileName)

        ' Only rows under this ID1 are used, and their ID2 order decides the order of the
        ' key=value pairs in strElement.
        Dim dataTable As IEnumerable(Of DataRow) = _
            From f In dtOrg _
            Where (f("ParentID") = intR) _
            Order By f("ID2") _
            Select f

        For Each dr As DataRow In dataTable
            Select Case dr("kubun")
                Case 1  '図面  id=1
                    Debugger.Break()
                Case 2  '<fudeX><tame id="1"　<zumen id="1"
                    Zumen_FX_dt(dr, strElement, intRecCnt)
                Case 3 'fuka
                    Dim strFuka As String = ""
                    Zumen_FX_dtFuka(dr, strFuka)
                    dMoji(dMoji.Count - 1) = strFuka
                    ' For example, after two rasters dMoji holds three elements: indices 0 and 1
                    ' are filled and index 2 is empty.
                    ReDim Preserve dMoji(dMoji.Count)
                Case 4 'パス中間タグ。今回のケースでは無し。
                    MessageBox.Show("読込データセット不正 ID1=" & dr("ID1") & dr("kubun"))
                Case Else
                    MessageBox.Show("読込データセット不正 ID1=" & dr("ID1"))
            End Select
        Next

        ' PrmGet receives the keys that Zumen_FX_dt writes, such as FileName_Cal and
        ' FileNameJ_Cal, so this step must follow the loop. The record has the form
        ' "ID,name(Japanese name):name(title):node path:pairs". Each pair already ends with ";",
        ' so "filepath=" follows directly.
        strElement = intRecCnt & "," &
        PrmGet(strElement, "FileName_Cal") & "(" & PrmGet(strElement, "FileNameJ_Cal") & ")" & _
        ":" & PrmGet(strElement, "FileName_Cal") & "(" & PrmGet(strElement, "PhotoTitle") & ")" & _
        ":" & strNodePath & ":" & strElement & _
         "filepath=" & strFileName & ";fileDrive=" & strDrive & _
         ";ID=" & intRecCnt & ";check=" & "false" & ";OrgFileName=" & strOrgFileName & ";データ区分=FI図面"
        ' The drawing takes the current ID and its rasters take the next ones. For example, start
        ' at 5: the drawing gets 5, two rasters get 6 and 7, and the counter leaves at 8.
        intRecCnt = intRecCnt + 1

        ' Raster records use the drawing's display name as their parent path, so they sit under
        ' the drawing node.
        Dim strPath_Jname As String = strNodePath & "/" & PrmGet(strElement, "FileName_Cal") & "(" & PrmGet(strElement, "PhotoTitle") & ")"
        Dim iMoji As Integer
        ' Count - 2 skips the empty trailing slot. With no rasters, Count is 1 and the loop runs
        ' from 0 to -1, so nothing is added.
        For iMoji = 0 To dMoji.Count - 2
            Dim strFilePath As String = PrmGet(dMoji(iMoji), "filepath")
            Dim strMojiItem As String = PrmGet(dMoji(iMoji), "FukaFname") & "(" & PrmGet(dMoji(iMoji), "FukaFnameJ") & ")" & _
                ":" & PrmGet(dMoji(iMoji), "FukaFname") & "(" & PrmGet(dMoji(iMoji), "FukaTitle") & ")" & _
                ":" & strPath_Jname & ":" & dMoji(iMoji) & ";参考図=1" & _
                ";ID=" & intRecCnt & ";check=" & "false" & ";データ区分=FI図面_ラスタ"
            ' Records are separated by "[改行]", a carriage return, and "[改行]" again.
            strElement = strElement & "[改行]" & vbCr & "[改行]" & intRecCnt & "," & strMojiItem
            intRecCnt = intRecCnt + 1

        Next
    End Sub
    ''' <summary>
    ''' Appends a key for one attribute row, chosen by its trimmed dataName, and then appends
    ''' "=value;". Some names are mapped to keys that the caller reads, such as FileNameJ_Cal,
    ''' FileName_Cal and filesize. Other names are kept as their own key.
    ''' </summary>
    Private Sub Zumen_FX_dt(ByVal row As DataRow, ByRef strElement As String, ByRef intRecCnt As Integer) '図面名
        Dim strFuka As String
        Dim dMoji(0) As String
        Select Case row("dataName").Trim.ToLower
            Case "図面名"
                strElement = strElement & "FileNameJ_Cal"
            Case "図面ファイル名"
                strElement = strElement & "FileName_Cal"
            Case "作成者名"
                strElement = strElement & "作成者名"
            Case "図面ファイル作成ソフトウェア名"
                strElement = strElement & "図面ファイル作成ソフトウェア名"
            Case "縮尺"
                strElement = strElement & "縮尺"

            Case "図面番号"
                strElement = strElement & "図面番号"
            Case "対象工種-数値"
                strElement = strElement & "対象工種-数値"
            Case "格納サブフォルダ"
                strElement = strElement & "格納サブフォルダ"
            Case "測地系"
                strElement = strElement & "測地系"
            Case "基準点情報緯度"
                strElement = strElement & "基準点情報緯度"
            Case "基準点情報経度"
                strElement = strElement & "基準点情報経度"
            Case "ファイルサイズ"
                strElement = strElement & "filesize"

            Case "ラスター"
                strFuka = ""
                Zumen_FX_dtFuka(row, strFuka)
                dMoji(dMoji.Count - 1) = strFuka
                ReDim Preserve dMoji(dMoji.Count)
            ' A path row adds nothing, because the path is taken from the parent row.
            Case "パス"
            Case Else
                ' An unknown name shows a message but writes no key. It then returns, so no
                ' "=value;" is appended for it.
                MessageBox.Show("予期しないノード" & row("dataName").Trim.ToLower & "があります")
                Exit Sub
        End Select
        ' InStr is zero only when dataName is not part of "ラスター パス", so raster and path rows get
        ' no value.
        If InStr("ラスター パス", row("dataName").Trim.ToLower) = 0 Then '(2015-11-27 23:00:46)
            ' The value is passed through XmlKinshiMojiChikan before it is stored, and the ";"
            ' closes the pair.
            strElement = strElement & "=" & skStringMath.XmlKinshiMojiChikan(row("DataValue")) & ";"
        End If
    End Sub
    ''' <summary>
    ''' Builds a raster entry from the row's path and Meisyo. FukaFname, FukaFnameJ and FukaTitle
    ''' all get the bare file name. There is no trailing ";", because the caller appends ";参考図=1"
    ''' next.
    ''' </summary>
    Private Sub Zumen_FX_dtFuka(ByVal row As DataRow, ByRef strElement As String) 'ラスタ図面情報設定 dmoji((2015-11-27 16:03:52)

        Dim strDrive As String = ""
        Dim strFilePath As String = ""
        Dim strOrgFileName As String = ""
        FX_FilePathBunkatu(row, strDrive, strFilePath, strOrgFileName)

        strElement = strElement & "FilePath=" & strFilePath & ";" & "FileDrive=" & strDrive & ";" &
            "FukaFname=" & strOrgFileName & ";" &
            "FukaFnameJ=" & strOrgFileName & ";" &
            "FukaTitle=" & strOrgFileName
    End Sub
    ''' <summary>
    ''' Does the same split as the DataRow overload, but reads the path and filename attributes of
    ''' an XML element through skWinConXml.
    ''' </summary>
    Private Sub FX_FilePathBunkatu(ByVal nodX As XmlNode, ByRef strFileDrive As String, ByRef strFilePath As String, ByRef strOrgFileName As String)
        Dim eleW As XmlElement = nodX
        'pathの作成
        strFilePath = Replace(skWinConXml.GetXmlAttrbute(eleW, "path", "", ""), "/", "\")
        ' Adds a trailing backslash before the file name is joined. An empty path makes Substring
        ' fail with a start index of -1.
        If strFilePath.Substring(strFilePath.Length - 1, 1) <> "\" Then
            strFilePath = strFilePath & "\"
        End If
        strFilePath = strFilePath & skWinConXml.GetXmlAttrbute(eleW, "filename", "", "")
        strFileDrive = ""
        ' Splitting on ":" turns "C:\data\a.tif" into drive "C" and path "\data\a.tif". Any text
        ' after a second colon is dropped.
        If InStr(strFilePath, ":") <> 0 Then
            Dim dPath() As String = Split(strFilePath, ":")
            strFileDrive = dPath(0)
            strFilePath = dPath(1)
        End If
        strOrgFileName = skWinConXml.GetXmlAttrbute(eleW, "filename", "", "")
    End Sub
    ''' <summary>
    ''' Joins the path column, with slashes turned into backslashes, and the Meisyo column. It then
    ''' splits off the drive the same way as above, and returns Meisyo alone as the original name.
    ''' </summary>
    Private Sub FX_FilePathBunkatu(ByVal row As DataRow, ByRef strFileDrive As String, ByRef strFilePath As String, ByRef strOrgFileName As String)
        'pathの作成
        strFilePath = Replace(row("path"), "/", "\")
        If strFilePath.Substring(strFilePath.Length - 1, 1) <> "\" Then
            strFilePath = strFilePath & "\"
        End If
        strFilePath = strFilePath & row("Meisyo")
        strFileDrive = ""
        If InStr(strFilePath, ":") <> 0 Then
            Dim dPath() As String = Split(strFilePath, ":")
            strFileDrive = dPath(0)
            strFilePath = dPath(1)
        End If
        strOrgFileName = row("Meisyo")
    End Sub
    ''' <summary>
    ''' Prints a node and then recurses into each child in document order, so the whole subtree is
    ''' printed depth-first.
    ''' </summary>
    Private Sub DisplayTree(ByVal node As XmlNode)
        If Not IsNothing(node) Then
            DispFormat(node)
        End If
        If node.HasChildNodes Then
            node = node.FirstChild
            While Not IsNothing(node)
                DisplayTree(node)
                node = node.NextSibling
            End While
        End If
    End Sub

    ''' <summary>
    ''' A leaf prints a tab, its name and its value in angle brackets. A node with children prints
    ''' its name and, if it is an element, each attribute as name&lt;value&gt;.
    ''' </summary>
    Private Sub DispFormat(ByVal node As XmlNode)
        Dim attr As Object
        If Not node.HasChildNodes Then       '子ノードを持っていない
            Console.WriteLine(vbTab & node.Name & "<" & node.Value & ">")
        Else
            Console.Write(node.Name)

            If XmlNodeType.Element = node.NodeType Then
                Dim xattrs As XmlNamedNodeMap = node.Attributes
                For Each attr In xattrs
                    Console.Write(" " & CType(attr, XmlNode).Name & "<" & CType(attr, XmlNode).Value & "> ")
                Next         'アトリビュートがある場合の出力

            End If
            Console.WriteLine()
        End If
    End Sub
    ''' <summary>
    ''' Loads XML from a path or URI. Throw e restarts the exception's stack trace at this method.
    ''' </summary>
    Public Function ReadxmlFile(strXmlName As String) As XmlDocument
        Dim Xmldoc As New XmlDocument

        Try
            Xmldoc.Load(strXmlName)
        Catch e As Exception
            Throw e
        End Try
        Return Xmldoc

    End Function
    ''' <summary>
    ''' Parses XML from a string. The bare Throw keeps the original stack trace.
    ''' </summary>
    Public Function ReadxmlDoc(strXml As String) As XmlDocument
        Dim Xmldoc As New XmlDocument
        Try
            Xmldoc.LoadXml(strXml)
        Catch e As Exception
            Throw
        End Try
        Return Xmldoc
    End Function
    ''' <summary>
    ''' Prints only the document element, in the DispFormat layout, without visiting its children.
    ''' </summary>
    Public Sub PhotoXmlAnalysis(Xmldoc As XmlDocument)
        Dim root As XmlNode = Xmldoc.DocumentElement
        Dim attr As Object
        If Not root.HasChildNodes Then       '子ノードを持っていない
            Console.WriteLine(vbTab & root.Name & "<" & root.Value & ">")
        Else
            Console.Write(root.Name)

            If XmlNodeType.Element = root.NodeType Then
                Dim xattrs As XmlNamedNodeMap = root.Attributes
                For Each attr In xattrs
                    Console.Write(" " & CType(attr, XmlNode).Name & "<" & CType(attr, XmlNode).Value & "> ")
                Next         'アトリビュートがある場合の出力

            End If
            Console.WriteLine()
        End If
    End Sub

    ''' <summary>
    ''' Fills the combo box with the Name values of the lookup rows for this strKeiretu and
    ''' strKubun, in the order the adapter returns them. It then shows the third row. With fewer
    ''' than three rows, indexing the third one throws.
    ''' </summary>
    Public Sub set_SNwind_init(ByRef cbx As ComboBox, ByVal strKeiretu As String, ByVal strKubun As String)
        Dim T_HanyoTableAdapter As New T_HanyoDataSetTableAdapters.T_HanyoTableAdapter
        Dim T_Hanyo As New T_HanyoDataSet
        T_HanyoTableAdapter.FillBy_Kubun(T_Hanyo.T_Hanyo, strKeiretu, strKubun)
        cbx.Items.Clear()
        For i As Integer = 0 To T_Hanyo.T_Hanyo.Count - 1
            cbx.Items.Add(T_Hanyo.T_Hanyo(i).Name)
        Next
        cbx.Text = T_Hanyo.T_Hanyo(2).Name
    End Sub

    ''' <summary>
    ''' Finds the lookup row whose Name equals the combo text. It copies Suti, Suti2 and Suti3 as
    ''' integers and Name2 into SNW, with the start number taken from intKaishi.
    ''' </summary>
    Public Sub get_SNwind(ByRef SNW As SNwind, ByVal cbx As ComboBox, ByVal strKeiretu As String, ByVal strKubun As String, ByVal intKaishi As Integer)
        Dim T_HanyoTableAdapter As New T_HanyoDataSetTableAdapters.T_HanyoTableAdapter
        Dim T_Hanyo As New T_HanyoDataSet

        T_HanyoTableAdapter.FillBy_Kubun_Name(T_Hanyo.T_Hanyo, strKeiretu, strKubun, cbx.Text)
        ' When no row matches, only a message is shown and SNW keeps its previous values.
        If T_Hanyo.T_Hanyo.Count = 0 Then
            MessageBox.Show("指定されたコンボボックスの枚数が正しくありません。")
        Else
            SNW.intTate = Convert.ToInt32(T_Hanyo.T_Hanyo(0).Suti)
            SNW.intYoko = Convert.ToInt32(T_Hanyo.T_Hanyo(0).Suti2)
            SNW.intSoeji = Convert.ToInt32(T_Hanyo.T_Hanyo(0).Suti3)
            SNW.strBunkatu = T_Hanyo.T_Hanyo(0).Name2
            SNW.intKaishi = intKaishi
        End If
    End Sub
End Class
End Namespace
