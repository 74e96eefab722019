Option Strict Off
Option Explicit On
Imports FX.skTreeviewClass
Imports SkClasses
Imports SkClasses.Common.SkStringMath
Imports SkClasses.Win.SkWinControls
Imports System.Windows.Forms
Imports System.Xml


Namespace FX
Partial Public Class skTreeviewClaClass


    Public gintProgramNumber As Integer

#Region " 時間 "
    ''' <summary>
    '''     DateTime配列
    ''' </summary>
    ''' <remarks>
    '''     0      設定フォルダをクリックした時間
    '''     1      写真読込を開始した時間
    '''     2      選択写真フォルダ数分の写真読込が終わった時間
    '''     8      写真読込終了
    ''' </remarks>
    Dim m_time(10, 2) As DateTime

    ''' <summary>
    ''' Sized 0..10 to line up with the first dimension of m_time, one slot per timing index.
    ''' </summary>
    Dim m_timeSpan(10) As Long
#End Region

#Region " フォルダーツリー "
    ''' <summary> フォルダーツリー構造体 </summary>
    Public m_SNwind As SNwind
    ''' <summary> 選択されたフォルダーツリー構造体 </summary>
    Public m_SNwind_Selected As SNwind

    Public tvSelTree As System.Windows.Forms.TreeView

#End Region

#Region " フォルダー内容 "
    ''' <summary>
    ''' Fixed bounds of 0..20000 rows by 0..5 columns, so at most 20001 rows fit. Code that fills it
    ''' must stay inside these bounds.
    ''' </summary>
    Public m_strYoso(20000, 5) As String
    ''' <summary>
    ''' Same shape as m_strYoso, kept separately for the selected set.
    ''' </summary>
    Public m_strYoso_selected(20000, 5) As String
#End Region

#Region " Key "
    ''' <summary> pageコントロールに表示する写真の選択状況（True:選択中) </summary>
    ''' <remarks>
    '''     Keyは　m_dicPhtoSelは救済システムのラインNO  m_dicPhtoSel_selectedは選択ラインNO
    '''        　 m_dicPhtoSelは救済システムのラインNOの値は表示時は必用なし　m_dicPhtoSel_selectedには乱雑な連続しないラインNOがある。
    ''' </remarks>
    Public m_dicPhtoSel As New Dictionary(Of String, String)
    Public m_strindexOld As String
    Public m_lngFileSizeAll As Long

#End Region

#Region " 表示件数 "
    ''' <summary>
    ''' Both counters start at 1, not 0.
    ''' </summary>
    Public m_intHyojiS As Integer = 1
    Public m_intHyojiS_selected As Integer = 1
#End Region

#Region " xml化時のハッシュを照合用 "
    Public m_intYosoMax As Integer      ' []のindex用　共通
    ' データ区分　ファイル名　と要素　[]を繋げてつくる
    Public m_dicYosoKey As New Dictionary(Of String, String)
    Public m_dicYosoKey_Selected As New Dictionary(Of String, String)
#End Region

#Region " イベント "
    Public g_intVscrollTopOld As Integer
#End Region

#Region " image "
    Public m_dicImage As New Dictionary(Of String, Object)
    ''' <summary>
    ''' m_dicImage_syurui holds two extensions in one space-separated string.
    ''' </summary>
    Public m_dicImage_Max As Integer = 200
    Public m_dicImage_syurui As String = "tif tiff"
#End Region

#Region " グローバル "
    ' strPhotoDatas(X,0) = m_intYosoMaxと同じ
    ' strPhotoDatas(X,1) = bytHantei
    ' strPhotoDatas(X,2) = strfilepath 写真ファイルのフルパス 含データ区分
    ' strPhotoDatas(X,3) = filesize
    ' strPhotoDatas(X,4) = 写真なら"１" それ以外は" "
    ' strPhotoDatas(X,5) = チェックの有無”１”：有他：無

    ''' <summary>
    ''' 上記の構造化体の内容を配列にいれる　表示用
    ''' </summary>
    Public allControl() As System.Windows.Forms.Control     'フォーム上の全てのコントロール
    Public allControl_selected() As System.Windows.Forms.Control     'フォーム上の全てのコントロール
    Public m_intEventF As Integer      ' イベント抑止 -1 起動浸透
#End Region

#Region "ＭＩＮＭＡＸ"
    Public m_dicPointSize As New Dictionary(Of String, String)
    Public m_bolResizeF As Boolean = True
#End Region

#Region " Variables "
    ''' <summary>
    ''' These helper instances are created with each instance of the class. The progress form is
    ''' created here too, before anything uses it.
    ''' </summary>
    Private skStringData As New SkStringData
    Private skStringMath As New SkStringMath
    Private skWinConXml As New skXml
    Private skWinConTV As New skTreeview
    Private fxFrmPrg As New frmProgress
#End Region

#Region "■3 cals写真情報"

    ''' <summary>
    ''' Builds one text record per photo and per reference drawing, joins them all with the "[改行]"
    ''' CR "[改行]" separator, then splits on that same separator. A document with no 写真情報 elements
    ''' gives a one-element array holding an empty string. Record IDs run on from one photo to the
    ''' next because intRecCnt is passed by reference.
    ''' </summary>
    Public Function XmltoStr(ByVal strXmlPath As String) As String()
        Dim xmlDoc As New Xml.XmlDocument
        Dim nodx As Xml.XmlNode
        Dim strXmlName As String
        Dim strElement As String
        Dim tempStringArray() As String
        Dim intRecCnt As Integer
        Dim strp As String
        Dim strf As String
        Dim strKijyun As String

        strElement = ""
        strp = ""
        strf = ""
        strKijyun = ""
        xmlDoc = ReadxmlFile(strXmlPath)
        ' The photodata and 基礎情報 elements must exist. A missing parent gives Nothing, and indexing
        ' Nothing throws before the IsNot check is reached.
        nodx = xmlDoc("photodata")("基礎情報")("写真フォルダ名")   ' document 情報'

        If nodx IsNot Nothing Then
            strp = nodx.InnerText
        End If
        nodx = xmlDoc("photodata")("基礎情報")("参考図フォルダ名")
        If nodx IsNot Nothing Then
            strf = nodx.InnerText
        End If

        nodx = xmlDoc("photodata")("基礎情報")("適用要領基準")
        If nodx IsNot Nothing Then
            strKijyun = skStringMath.XmlKinshiMojiChikan(nodx.InnerText)
        End If

        ' The indexer returns only the first 写真情報 child, and the loop reaches the rest through
        ' NextSibling.
        nodx = xmlDoc("photodata")("写真情報")
        intRecCnt = 0
        Do Until IsNothing(nodx)
            ' The walk stops at the first sibling with another name, so 写真情報 elements must be
            ' contiguous. Any that come after a different element are never read.
            If nodx.Name.Trim <> "写真情報" Then
                Exit Do
            Else
                ' Reset for each photo. PhotoXmlAnalysis fills it by reference with the photo's
                ' record, followed by its drawing records.
                strXmlName = ""                     ' データリセット '
                If nodx.HasChildNodes Then
                    PhotoXmlAnalysis(intRecCnt, strp, strf, strXmlName, nodx.FirstChild)
                End If
                If strElement.Length = 0 Then
                    strElement = strXmlName
                Else
                    strElement = strElement & "[改行]" & Chr(13) & "[改行]" & strXmlName
                End If

            End If
            nodx = nodx.NextSibling
        Loop

        tempStringArray = Split(strElement, "[改行]" & Chr(13) & "[改行]")
        Return tempStringArray
    End Function

    ''' <summary>
    ''' Each child of one 写真情報 is dispatched to a helper that appends key=value; pairs. 付加情報 pairs
    ''' are also collected one per slot, so that each drawing can become its own record after the
    ''' photo record is assembled.
    ''' </summary>
    Private Sub PhotoXmlAnalysis(ByRef intRecCnt As Integer, ByVal strPhotoFolder As String, ByVal strFukaFolder As String, _
    ByRef strElement As String, ByVal nodx As Xml.XmlNode)

        ' The array grows by one after every fill, so its last slot is always empty. The drawing
        ' loop therefore stops at UBound - 1.
        Dim strElement_FukaArr(0) As String
        Dim strFullPath As String                        ' フルパス
        Dim strImageMae As String = ""
        Dim strImageGo As String

        Dim intIndex As Integer
        Dim strFname As String
        Dim strElement_FuKa As String
        Do Until IsNothing(nodx)
            Select Case nodx.Name
                Case "写真ファイル情報"
                    Photo_SyashinFaile(nodx, strElement)
                Case "撮影工種区分"
                    Photo_Kosyu(strImageMae, nodx, strElement)
                Case "付加情報"
                    strElement_FuKa = ""
                    Photo_Fuka(nodx, strElement_FuKa)
                    ' The drawing pairs also go into the photo's own record. With several
                    ' drawings, keys such as FukaFname appear more than once.
                    strElement = strElement & strElement_FuKa
                    strElement_FukaArr(UBound(strElement_FukaArr)) = strElement_FuKa
                    ReDim Preserve strElement_FukaArr(UBound(strElement_FukaArr) + 1)
                Case "撮影情報"
                    Photo_Satuei(nodx, strElement)
                Case "代表写真"
                    strElement &= "daihyo=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                Case "提出頻度写真"
                    strElement &= "提出頻度写真=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                Case "施工管理値"
                    strElement &= "施工管理値=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                Case "請負者説明文"
                    strElement &= "請負者説明文=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                Case Else
                    ' An unknown node only shows a message, and parsing goes on with the next
                    ' sibling.
                    MessageBox.Show("予期しないノード" & nodx.Name & "があります")
            End Select
            nodx = nodx.NextSibling
        Loop

        strFullPath = strPhotoFolder & "/" & PrmGet(strElement, "FileName_Cal")
        ' Every PrmGet on the right reads the pairs before the reassignment. For example, count 0,
        ' file P1.JPG, Japanese name a, title t, path A/B/C/D/E gives
        ' "0,P1.JPG(a):P1.JPG(t):A/B/C/D/E:<pairs>filepath=<folder>/P1.JPG;filesize=未取得;ID=0;check=false;データ区分=Cals写真".
        ' The leading number and ID= use the same count.
        strElement = intRecCnt & "," & PrmGet(strElement, "FileName_Cal") & "(" & PrmGet(strElement, "FileNameJ_Cal") & ")" & ":" & PrmGet(strElement, "FileName_Cal") & "(" & PrmGet(strElement, "PhotoTitle") & ")" & ":" & strImageMae & ":" & strElement & "filepath=" & strFullPath & ";filesize=未取得" & ";ID=" & intRecCnt & ";check=false;データ区分=" & "Cals写真"
        intRecCnt += 1

        ' This runs after strElement was rewritten, so PrmGet reads the full record. The drawings
        ' land in a child folder of the photo, for example A/B/C/D/E/P1.JPG(t)参考図.
        strImageGo = strImageMae & "/" & PrmGet(strElement, "FileName_Cal") & "(" & PrmGet(strElement, "PhotoTitle") & ")" & "参考図"

        ' 参考図読込
        For intIndex = 0 To UBound(strElement_FukaArr) - 1
            strFname = strFukaFolder & "/" & PrmGet(strElement_FukaArr(intIndex), "FukaFname")
            strElement_FukaArr(intIndex) = PrmGet(strElement_FukaArr(intIndex), "FukaFname") & "(" & PrmGet(strElement_FukaArr(intIndex), "FukaFnameJ") & ")" & ":" & PrmGet(strElement_FukaArr(intIndex), "FukaFname") & "(" & PrmGet(strElement_FukaArr(intIndex), "FukaTitle") & ")" & ":" & strImageGo & ":" & strElement_FukaArr(intIndex) & "filepath=" & strFname & ";filesize=未取得" & ";参考図=1" & ";ID=" & intRecCnt & ";check=false;データ区分=" & "Cals写真_参考図"
            strElement = strElement & "[改行]" & Chr(13) & "[改行]" & intRecCnt & "," & strElement_FukaArr(intIndex)
            intRecCnt += 1
        Next intIndex

    End Sub

    ''' <summary>
    ''' Maps the four file children to keys; FileName_Cal and FileNameJ_Cal are the keys
    ''' PhotoXmlAnalysis later uses to build the record header.
    ''' </summary>
    Private Sub Photo_SyashinFaile(ByVal nodx As Xml.XmlNode, ByRef strElement As String)
        Dim strName As String

        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Do Until IsNothing(nodx)
                strName = nodx.Name
                Select Case strName
                    Case "シリアル番号"
                        strElement &= "シリアル番号=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "写真ファイル名"
                        strElement &= "FileName_Cal=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "写真ファイル日本語名"
                        strElement &= "FileNameJ_Cal=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "メディア番号"
                        strElement &= "PhotoMedia=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case Else
                        MessageBox.Show("予期しないノード" & nodx.Name & "があります")
                End Select
                DisplayTree(nodx)
                nodx = nodx.NextSibling
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Appends the classification pairs and returns through strPath a five-level folder path made
    ''' from 写真-大分類 down to 細別. The same substituted text is used for both the pair value and the
    ''' path level.
    ''' </summary>
    Private Sub Photo_Kosyu(ByRef strPath As String, ByVal nodx As Xml.XmlNode, ByRef strElement As String)

        ' These are the element names, matched in the same order as the path levels.
        Dim strKosyu() As String = {"写真-大分類", "写真区分", "工種", "種別", "細別"}
        Dim strPath_Element() As String = {"", "", "", "", ""}

        Dim intcnt As Integer

        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Do Until IsNothing(nodx)
                Select Case nodx.Name
                    Case strKosyu(0)
                        strElement = strElement & strKosyu(0) & "=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                        strPath_Element(0) = skStringMath.XmlKinshiMojiChikan(nodx.InnerText)
                    Case strKosyu(1)
                        strElement = strElement & strKosyu(1) & "=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                        strPath_Element(1) = skStringMath.XmlKinshiMojiChikan(nodx.InnerText)
                    Case strKosyu(2)
                        strElement = strElement & strKosyu(2) & "=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                        strPath_Element(2) = skStringMath.XmlKinshiMojiChikan(nodx.InnerText)
                    Case strKosyu(3)
                        strElement = strElement & strKosyu(3) & "=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                        strPath_Element(3) = skStringMath.XmlKinshiMojiChikan(nodx.InnerText)
                    Case strKosyu(4)
                        strElement = strElement & strKosyu(4) & "=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                        strPath_Element(4) = skStringMath.XmlKinshiMojiChikan(nodx.InnerText)
                    Case "写真タイトル"
                        strElement &= "PhotoTitle=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "工種区分予備"
                        strElement &= "工種区分予備=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case Else
                        MessageBox.Show("予期しないノード" & nodx.Name & "があります")
                End Select
                nodx = nodx.NextSibling
            Loop
        End If

        ' An empty level copies the level above it. With 大分類 工事, 写真区分 施工状況, 工種 X and the rest
        ' empty, the path is 工事/施工状況/X/X/X. If everything is empty, the path is 未設定/未設定/未設定/未設定/未設定.
        If strPath_Element(0) = "" Then
            strPath_Element(0) = "未設定"
        End If
        strPath = strPath_Element(0)
        For intcnt = 1 To UBound(strPath_Element)
            If strPath_Element(intcnt) = "" Then
                If strPath_Element(intcnt - 1) = "" Then
                    strPath_Element(intcnt - 1) = "未設定"
                End If
                strPath_Element(intcnt) = strPath_Element(intcnt - 1)
            End If
            strPath &= "/" & strPath_Element(intcnt)
        Next

    End Sub

    ' 付加情報は必須項目. 要素数は複数を想定 '
    Private Sub Photo_Fuka(ByVal nodx As Xml.XmlNode, ByRef strElement_Fuka As String)

        ' The caller clears strElement_Fuka before each call, so each 付加情報 yields only its own
        ' pairs.
        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Do Until IsNothing(nodx)
                Select Case nodx.Name
                    Case "参考図ファイル名"
                        strElement_Fuka &= "FukaFname=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "参考図ファイル日本語名"
                        strElement_Fuka &= "FukaFnameJ=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "参考図タイトル"
                        strElement_Fuka &= "FukaTitle=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "付加情報予備"
                        strElement_Fuka &= "付加情報予備=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case Else
                        MessageBox.Show("予期しないノード" & nodx.Name & "があります")
                End Select
                nodx = nodx.NextSibling
            Loop
        End If
    End Sub

    ''' <summary>
    ''' Only 撮影箇所 and 撮影年月日 are expected under 撮影情報; anything else is reported and skipped.
    ''' </summary>
    Private Sub Photo_Satuei(ByVal nodx As Xml.XmlNode, ByRef strElement As String)

        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Do Until IsNothing(nodx)
                Select Case nodx.Name
                    Case "撮影箇所"
                        strElement &= "撮影箇所=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case "撮影年月日"
                        strElement &= "撮影年月日=" & skStringMath.XmlKinshiMojiChikan(nodx.InnerText) & ";"
                    Case Else
                        MessageBox.Show("予期しないノード" & nodx.Name & "があります")
                End Select
                nodx = nodx.NextSibling
            Loop
        End If

    End Sub

#End Region

#Region "基データとなるXMLファイルFXXML.xmlを日次又は打合せ廃棄後に作成する"

    ''' <summary>
    ''' Reads the program's own project XML: first every photo hierarchy under 写真body, then every
    ''' drawing hierarchy under 図面body. Both sets go into one separator-joined string, and the
    ''' result is split the same way as in XmltoStr.
    ''' </summary>
    Public Function Xml_FX_toStr(ByVal strXmlPath As String) As String()
        Dim nodx As Xml.XmlNode
        Dim tempStringArray() As String
        Dim xmlDoc As New Xml.XmlDocument
        Dim strElements As String

        strElements = ""
        xmlDoc = ReadxmlFile(strXmlPath)
        ' 写真の部分
        nodx = xmlDoc("root")("写真body")("写真階層")
        ' Unlike XmltoStr, sibling names are not checked here. Every following sibling that has
        ' children is processed.
        Do Until IsNothing(nodx)
            If nodx.HasChildNodes Then
                Dim nodxChild As Xml.XmlNode = nodx.FirstChild
                Photo_FX_XmlAnalysis(strElements, nodxChild)
            End If
            nodx = nodx.NextSibling
        Loop

        ' 図面の部分
        nodx = xmlDoc("root")("図面body")("図面階層")
        Do Until IsNothing(nodx)
            If nodx.HasChildNodes Then
                Dim nodxChild As Xml.XmlNode = nodx.FirstChild
                Dim strFolder As String
                ' The first child must be an element, because the cast fails for a text or comment
                ' node. The drawing folder becomes "図面/" followed by its name attribute.
                Dim nodEl As XmlElement = CType(nodxChild, XmlElement)
                strFolder = "図面/" & skWinConXml.GetXmlAttrbute(nodEl, "name")
                Zumen_FX_XmlAnalysis(strElements, nodxChild, strFolder)
            End If
            nodx = nodx.NextSibling
        Loop
        tempStringArray = Split(strElements, "[改行]" & Chr(13) & "[改行]")
        Return tempStringArray
    End Function

    ''' <summary>
    ''' Walks one level of the photo hierarchy. Each 写真データ adds one record to strElements, while a
    ''' nested 写真階層 is handled by recursion into the same accumulator.
    ''' </summary>
    Private Sub Photo_FX_XmlAnalysis(ByRef strElements As String, ByVal nodx As Xml.XmlNode)

        Dim strElement As String
        Dim tempStringArray() As String
        ' This counter is never assigned here, so it starts at 0 on every call, recursive ones
        ' included. It is not shared with the caller.
        Dim intRecCnt As Integer

        If nodx.HasChildNodes Then
            nodx = nodx.FirstChild
            Do Until IsNothing(nodx)
                tempStringArray = Split(nodx.Name.Trim, " ")

                Select Case tempStringArray(0).Trim
                    Case "写真データ"
                        strElement = ""
                        Photo_FX_Node(nodx, strElement, intRecCnt)
                        If strElements.Length = 0 Then
                            strElements = strElement
                        Else
                            strElements = strElements & "[改行]" & Chr(13) & "[改行]" & strElement
                        End If
                        ' The node moves forward to the next sibling.
                        nodx = nodx.NextSibling
                    Case "写真階層"
                        ' The nested level is passed itself, and the recursive call steps into its
                        ' first child. The siblings after a nested 写真階層 at this level are read
                        ' as well.
                        Photo_FX_XmlAnalysis(strElements, nodx)
                        nodx = nodx.NextSibling
                    Case Else
                        nodx = nodx.NextSibling
                End Select
            Loop
        End If
    End Sub

#End Region

End Class

End Namespace
