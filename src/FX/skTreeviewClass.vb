Imports System.Linq
Imports SkClasses
Imports SkClasses.Common.SkFile
Imports SkClasses.Win.Conv
Imports SkClasses.Common.SkStringMath
Imports g2.connect.DBconnect
Imports g2.connect.ConstractDocuments
Imports System.Data.Common

Imports System.Text.Encoding
Imports SkClasses.Win.basic.Basic
Imports SkClasses.Win.File
Imports SkClasses.Common.SkImage

Namespace FX
''' <summary>
''' Builds folder trees in a TreeView, either recursively from a self-referencing DataTable or from
''' a comma- and colon-delimited definition list, and fills a DataGridView with the rows under a
''' node. The instance methods rely on the five column names given to the parameterised constructor.
''' Tree nodes take their Name from the key column, and the grid methods later parse that Name back
''' as the parent id, so the key column must hold integer ids. strDicMake produces the compacted
''' list that TreeViewMake consumes. Node parameters live in Tag as ';'-separated strings, read and
''' written through SkStringData.
''' </summary>
Public Class skTreeviewClass
    ''' <summary>
    ''' Column compared with the wanted parent id in every query, so it holds each row's parent
    ''' link.
    ''' </summary>
    Private m_OyaKey As String                'id
    ''' <summary>
    ''' Column read as a row's own id and passed down as the parent id when its children are
    ''' fetched.
    ''' </summary>
    Private m_MyKey As String                '親id
    Private m_NameKey As String              '名称
    ''' <summary>
    ''' Sort column; queries order first by the parent column, which is constant within one query,
    ''' so this column decides the order.
    ''' </summary>
    Private m_OrderKey As String             '表示順
    ''' <summary>
    ''' Only rows with 0 in this column become tree folders; the grid queries ignore it.
    ''' </summary>
    Private m_KubunKey As String             '区分

    ''' <summary>
    ''' Leaves the column-name fields Nothing, and the instance methods pass those fields to DataRow
    ''' lookups.
    ''' </summary>
    Public Sub New()


    End Sub
    Public Sub New(ByVal OyaKey As String, ByVal MyKey As String, ByVal NameKey As String, ByVal OrderKey As String, ByVal KubunKey As String)
        m_OyaKey = OyaKey
        m_MyKey = MyKey
        m_NameKey = NameKey
        m_OrderKey = OrderKey
        m_KubunKey = KubunKey

    End Sub
    ''' <summary>       
    ''' ＤａtａtableをtrvへBindする
    ''' データテーブルを使用してtree view を表示します。
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <param name="trv">BIND先の treeview</param>
    ''' <param name="intOyaId">親のid</param>
    ''' <remarks></remarks>
    Public Sub DataToTreeview(ByVal dt As DataTable, ByRef trv As TreeView, ByVal intOyaId As Integer)

        ' Default mapping: node key from the id column, node text from the 名称 column.
        Dim dic As New Dictionary(Of String, String)
        dic.Add("key", "id")
        dic.Add("text", "名称")
        dic.Add("tag", "")

        DataToTreeview(dt, trv, intOyaId, dic)

    End Sub
    Public Sub DataToTreeview(ByVal dt As DataTable, ByRef trv As TreeView, ByVal intOyaId As Integer, ByVal dicPrm As Dictionary(Of String, String))

        'キーを定義する
        Dim strNodeKey As String = ""
        Dim strNodeText As String = ""
        Dim strNodeTag As String = ""

        ' A missing entry leaves the column name as an empty string.
        If dicPrm.ContainsKey("key") = True Then
            strNodeKey = dicPrm("key").ToString
        End If

        If dicPrm.ContainsKey("text") = True Then
            strNodeText = dicPrm("text").ToString
        End If


        If dicPrm.ContainsKey("tag") = True Then
            strNodeTag = dicPrm("tag").ToString
        End If

        'orderbyでデータセットの取得
        Dim query =
            From row In dt
            Where row(m_OyaKey) = intOyaId _
            AndAlso row(m_KubunKey) = 0 _
            Order By row(m_OyaKey), row(m_OrderKey)

        ' Top level: only rows under intOyaId with 0 in the 区分 column, in display order; each
        ' row's whole subtree is built before its next sibling.
        For Each aRow As DataRow In query

            Dim nodx As TreeNode

            ' The key column becomes the node Name, which DataToGridAllSub converts with CInt, so
            ' it must hold an integer id.
            nodx = trv.Nodes.Add(aRow(strNodeKey), aRow(strNodeText), "folderclose", "FolderOpen_lightgreen")

            'subnode
            DataToTreeviewSub(dt, trv, CInt(aRow(m_MyKey)), nodx, strNodeKey, strNodeText, strNodeTag)


        Next

    End Sub

    ''' <summary>
    ''' Depth-first: adds the children of intOyaId under nodx and recurses with each child's own id,
    ''' so the rows must form a tree; a row that is its own ancestor would recurse without end.
    ''' </summary>
    Private Sub DataToTreeviewSub(ByVal dt As DataTable, ByRef trv As TreeView, ByVal intOyaId As Integer, ByRef nodx As TreeNode, ByVal strNodeKey As String, ByVal strNodeText As String, ByVal strNodeTag As String)

        Dim nodx2 As TreeNode

        'orderで並び替えデータセットの取得
        Dim query2 =
            From row In dt _
            Where row(m_OyaKey) = intOyaId _
            AndAlso row(m_KubunKey) = 0 _
            Order By row(m_OyaKey), row(m_OrderKey)

        For Each aRow2 As DataRow In query2
            nodx2 = nodx.Nodes.Add(aRow2(strNodeKey), aRow2(strNodeText), "folderclose", "FolderOpen_lightgreen")

            DataToTreeviewSub(dt, trv, CInt(aRow2(m_MyKey)), nodx2, strNodeKey, strNodeText, strNodeTag)
        Next


    End Sub

    ''' <summary>
    ''' ＤＢをＤＧへBindする
    ''' データテーブルを使用してtree view のノードIDに帰属するデータをGRIDへ表示します
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <param name="dgv">データテーブルをBINDさせるGRID</param>
    ''' <param name="intOyaId">treeviewの選択ノードのID</param>
    ''' <remarks></remarks>
    Public Sub DataToGrid(ByRef dt As DataTable, ByRef dgv As DataGridView, ByVal intOyaId As Integer)
        ' Starts empty with no columns; if no row matches, it stays that way and the grid shows
        ' nothing.
        Dim dtDgv As DataTable = New DataTable()
        DataToGridDataSelect(dt, dgv, intOyaId, dtDgv)
        dgv.DataSource = dtDgv
    End Sub
    ''' <summary>
    ''' treeview下の全てのノードのデータをＤＧへ追加する
    ''' データテーブルを使用してtreeviewのノードIDの子供すべてのデータをGRIDのデータソースに連結します
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <param name="dgv">データテーブルをBINDさせるGRID</param>
    ''' <param name="intOyaId">treeviewの選択ノードのID</param>
    ''' <param name="dicPrm">
    ''' ノード区切タイプ:ノード下にデータテーブルを連結するときに、区切りのタイトルを表示します。
    ''' セット値　区分　意味
    ''' 　　　　　なし　　ノード用データを表示しない
    ''' 　　　　　ノード名　　ノード名
    ''' 　　　　　ノードフルパス　　ノードのフルパス
    ''' 
    ''' データセットの表示列名：ノードのフルパスはこの列名へ表示対象とする
    ''' </param>
    ''' <remarks></remarks>
    Public Sub DataToGridAll(ByRef dt As DataTable, ByRef dgv As DataGridView, ByVal trv As TreeView, ByVal intOyaId As Integer, ByVal dicPrm As Dictionary(Of String, String))
        'ＤＧＶ用データテーブルの定義

        Dim strSeparateType = "", strHyojiretu = "", dtDgvAll As DataTable, intTitle As Integer

        strHyojiretu = ""

        dtDgvAll = New DataTable()

        ' Clone copies the schema of dt without its rows, so separator rows and merged rows share
        ' one column layout.
        dtDgvAll = dt.Clone()

        'ＤＧＶ用データテーブルの全列のAllowDBNullをTRUEへ
        For l = 0 To dtDgvAll.Columns.Count - 1
            ' Separator rows fill only the display column and the integer columns, so every other
            ' column must accept DBNull.
            dtDgvAll.Columns(l).AllowDBNull = True
        Next

        If dicPrm.ContainsKey("ノード区切タイプ") = True Then
            strSeparateType = dicPrm("ノード区切タイプ").ToString
        Else
            ' A missing parameter only shows a message and processing continues with an empty
            ' value; an empty separator type is not なし, so separator rows are still built.
            MessageBox.Show("ノード区切タイプ を　dicprmにセットしてください。")
        End If

        If dicPrm.ContainsKey("データセットの表示列名") = True Then
            strHyojiretu = dicPrm("データセットの表示列名").ToString
        Else
            MessageBox.Show("データセットの表示列名 を　dicprmにセットしてください。")
        End If

        ' Starts from the selected node, not from intOyaId; a node must be selected, because its
        ' Name is parsed as the id.
        Dim nodx As TreeNode = trv.SelectedNode
        ' Separator counter, passed by reference so it counts across the whole recursion.
        intTitle = 0
        DataToGridAllSub(dt, dtDgvAll, dgv, nodx, strSeparateType, intTitle, strHyojiretu)

        dgv.DataSource = dtDgvAll


    End Sub

    Private Sub DataToGridAllSub(ByRef dt As DataTable, ByRef dtDgvAll As DataTable, ByRef dgv As DataGridView, ByRef nodx As TreeNode, ByVal strSeparateType As String, ByRef intTitle As Integer, ByVal strHyojiretu As String)
        'node id取得
        Dim intOyaId As Integer, dtDgv As DataTable, dcl As DataColumn, dr As DataRow
        dtDgv = New DataTable()

        ' This is the Name set from the key column when the tree was built; a non-numeric Name
        ' makes CInt throw.
        intOyaId = CInt(nodx.Name)

        dr = dtDgvAll.NewRow()

        ' Unlike the tree queries, this takes every row under the id, whatever its 区分 value.
        DataToGridDataSelect(dt, dgv, intOyaId, dtDgv)

        Dim tyInt As Type = GetType(System.Int32)
        Dim tyString As Type = GetType(System.String)

        ' A node without rows adds neither a separator nor data, but its children are still
        ' visited below.
        If dtDgv.Rows.Count > 0 Then
            '区切り行データ（TITLE）
            '区切りの行データを作成する
            If strSeparateType = "なし" Then
                'no seprate row data
            Else
                'シール行データ作成
                For c = 0 To dt.Columns.Count - 1
                    dcl = dt.Columns(c)
                    If dcl.ColumnName = strHyojiretu Then
                        Select Case strSeparateType
                            Case "ノード名"
                                dr(c) = "---->" & nodx.Text
                            Case "ノードフルパス"
                                dr(c) = "---->" & nodx.FullPath
                            Case Else
                                ' An unknown separator type breaks into the debugger, when one
                                ' is attached, once the display column is reached.
                                If Debugger.IsAttached Then
                                    Debugger.Break()
                                End If
                        End Select

                    ElseIf dcl.DataType Is tyInt Then
                        ' Integer columns get the negated counter, so separators are numbered 0,
                        ' -1, -2 in visiting order; the third node that has rows gets -2.
                        dr(c) = CInt(intTitle * -1)
                    End If
                Next
                intTitle = intTitle + 1
                dtDgvAll.Rows.Add(dr)
            End If
            ' This node's rows follow its separator row.
            dtDgvAll.Merge(dtDgv)

        End If


        ' Pre-order walk: a node's separator and rows come before those of each child, in tree
        ' order.
        For Each nodxc As TreeNode In nodx.Nodes
            DataToGridAllSub(dt, dtDgvAll, dgv, nodxc, strSeparateType, intTitle, strHyojiretu)

        Next

    End Sub


    Private Sub DataToGridDataSelect(ByRef dt As DataTable, ByRef dgv As DataGridView, ByVal intOyaId As Integer, ByRef dtDgv As DataTable)

        'orderで並び替えデータセットの取得
        Dim query2 =
            From row In dt _
           Where row(m_OyaKey) = intOyaId _
            Order By row(m_OyaKey), row(m_OrderKey)
        ' CopyToDataTable throws on an empty sequence, hence the count check; with no match, dtDgv
        ' keeps the table the caller passed in.
        If query2.Count > 0 Then
            dtDgv = query2.CopyToDataTable()
        End If


    End Sub

    ''' <summary>
    ''' 　treenodeのCHECKBOXチェック状況をDictionaryに取り込む
    ''' </summary>
    ''' <param name="nodX">対象node</param>
    ''' <param name="blnCheck">呼び出し元のnode checkboxチェック状況</param>
    ''' <param name="dicTree">treeviewノードキーとフルパ－ス名をセットしたデｨクショナリー（TREEVIEW生成時に作成）</param>
    ''' <param name="dic">対象node check data 取得用</param>
    ''' <remarks></remarks>
    Public Shared Sub DicDataMakeAll(ByVal nodX As TreeNode, ByRef blnCheck As Boolean, ByVal dicTree As Dictionary(Of String, String), ByRef dic As Dictionary(Of String, String))
        ' Stays True unless some child reports False, so a node with no children ends checked.
        Dim temp As Boolean = True

        Dim strArray() As String = "".Split(",")
        For Each nodxo As TreeNode In nodX.Nodes
            ' The child's last '/' segment becomes the key, mapped to the node text; a repeated
            ' key makes Add throw.
            strArray = Split(nodxo.FullPath, "/")
            dic.Add(strArray(UBound(strArray)), nodxo.Text)

            If nodxo.Nodes.Count > 0 Then

                ' The recursive call leaves the subfolder's combined check state in blnCheck.
                DicDataMakeAll(nodxo, blnCheck, dicTree, dic)
            Else
                blnCheck = nodxo.Checked

            End If

            If blnCheck = False Then
                temp = False
            End If
        Next

        blnCheck = temp
        ' A folder ends checked only when every leaf under it is checked; setting Checked raises
        ' the TreeView's check events.
        nodX.Checked = blnCheck

    End Sub
    Public Shared Sub DicTreeMake(ByRef dicTree As Dictionary(Of String, String), ByVal strDic() As String)
        ' Rebuilds the dictionary from scratch: first comma field as key, second as value; lines
        ' without a comma are skipped and later fields are dropped.
        dicTree.Clear()
        For l = 0 To UBound(strDic)
            Dim tempArray() As String = Split(strDic(l), ",")
            If tempArray.Count > 1 Then
                dicTree.Add(tempArray(0), tempArray(1))
            End If
        Next

    End Sub
    Public Shared Sub TreeViewMake(ByVal treeview1 As TreeView, ByVal strdic() As String, ByVal strDatatype As String)

        Dim Nodpar As TreeNode
        Dim nodx As TreeNode

        Dim strArrayValue() As String

        Dim strFullPath, strkey, strValue As String, strKeyArray() As String

        Dim blnCheck As Boolean

        Dim strfullpathOLD As String, strfullpathkey As String = ""

        ' The first entry needs at least three ':' fields or the index below throws; the values
        ' read here are replaced inside the loop.
        Dim strDicLine As String = strdic(0)
        Dim strArray() As String = Split(strDicLine, ":")
        strFullPath = strArray(2)
        strValue = strArray(1)

        Dim il As New ImageList
        Dim sksi As New SkImage

        sksi.GetImage_TreeView(il)

        treeview1.ImageList = il

        ' The root stands for the first path segment, which ParentNodeMake skips. Its Tag gets the
        ' datatype parameter added to an empty string, since CStr of an unset Tag is empty.
        Nodpar = treeview1.Nodes.Add("xml", "データ", "folderclose", "FolderOpen_lightgreen")
        Dim par As New SkStringData
        Dim dicPrm As New Dictionary(Of String, String)
        dicPrm.Add("datatype", strDatatype)
        Nodpar.Tag = par.PrmSet(CStr(Nodpar.Tag), dicPrm)

        nodx = Nodpar

        strfullpathkey = ""
        For l = 0 To strdic.Count - 1
            ' A blank entry ends the list; strDicMake blanks every slot after its last compacted
            ' line.
            If Trim(strdic(l)) = "" Then
                Exit For
            End If

            ' Expected line shape: key,name:value:folderpath:params.
            strArrayValue = Split(strdic(l), ",")
            strDicLine = strArrayValue(1)
            strkey = strArrayValue(0)

            strArray = Split(strDicLine, ":")

            ' The name is appended to the folder path, so path a/b with name c gives the
            ' segments a, b, c.
            strKeyArray = Split(strArray(2) & "/" & strArray(0), "/")

            strValue = strArray(1)

            blnCheck = PrmGet((strArray(3)), "check").Trim = "True"

            strfullpathOLD = strKeyArray(0)
            For m = 1 To strKeyArray.Count - 1
                strfullpathOLD = strfullpathOLD & "/" & strKeyArray(m)
            Next


            ' A new full path builds or reuses its folder chain from the root; a path equal to the
            ' previous one adds a sibling leaf under the same folder.
            If strfullpathOLD <> strfullpathkey Then
                If Split(strfullpathOLD, "/").Count > 1 Then
                    'parent node key　make all
                    'folder node make
                    nodx = Nodpar
                    ParentNodeMake(nodx, strKeyArray, strValue, strArray, blnCheck, strkey)
                    ' Moves back to the folder that holds the new leaf, where the next line with
                    ' the same path adds its sibling.
                    nodx = nodx.Parent

                    strfullpathkey = strfullpathOLD
                End If

            Else
                'link node key
                nodx = nodx.Nodes.Add(strKeyArray(strKeyArray.Count - 1), strValue, "Photo", "PhotoSelected")
                ' Name is the value plus the key padded to six digits: value A with key 12 gives
                ' A000012. A non-numeric key makes CInt throw.
                nodx.Name = strValue & CInt(strkey).ToString("000000")
                nodx.Tag = strArray(3)

                nodx = nodx.Parent

            End If

        Next

    End Sub
    Public Shared Sub ParentNodeMake(ByRef NodX As TreeNode, ByRef strkeyAray() As String, ByVal strtext As String, ByVal strValueAray() As String, ByVal blnChecked As Boolean, ByVal strDickey As String)


        ' Segment 0 is the node passed in, so only segments 1 onward are walked; with fewer than
        ' two segments there is nothing to add.
        If strkeyAray.Count < 2 Then

            Return
        End If

        Dim strArray As String

        For l = 1 To strkeyAray.Count - 1
            strArray = strkeyAray(l)

            ' Nodes(key) yields Nothing when no child has that Name, so existing folders are
            ' reused and only missing ones are created, unchecked.
            If NodX.Nodes(strArray) Is Nothing = True Then

                NodX = NodX.Nodes.Add(strArray, strArray, "folderclose", "FolderOpen_lightgreen")
                NodX.Tag = "check=false"
            Else
                NodX = NodX.Nodes(strArray)
            End If

        Next

        ' The last segment's node, new or reused, becomes the leaf: its text, Name, Tag and images
        ' are overwritten, and NodX is left pointing at it for the caller.
        NodX.Text = strtext
        NodX.Name = strtext & CInt(strDickey).ToString("000000")
        NodX.Tag = strValueAray(3)
        NodX.ImageKey = "Photo"
        NodX.SelectedImageKey = "PhotoSelected"

    End Sub
    ''' <summary>strDicをデーターファイルから作成する。</summary>
    ''' <remarks></remarks>
    Public Shared Sub strDicMake(ByRef strDic() As String)
        '１　データーファイルから、スタティクDICを作成。 kv(0)_keyscd,kv(1)_dataname:datamap:framework_id,[dataset_nmae?||]:filename#table_name" & vbCrLf & "1,商品_仕入先/商品名:商品master:仮ID,名称:商品マスター.窓A:商品マスタ#商品マスタ" & vbCrLf & "2,商品_仕入先/サイズ:商品master:仮ID,サイズ:商品マスター.窓A:商品マスタ#商品マスタ

        Dim sksd As New SkStringData

        Dim fi As New SkClasses.Common.SkFile.SkFile
        Dim csv As String = ""
        Dim strArray() As String
        Dim strArray2() As String
        Dim strArray3() As String
        Dim strArray4 As String

        Dim strDicprm As New Dictionary(Of String, String)

        Dim ovrprtSet As Integer = 0

        ' Reads the whole file at this fixed path into csv, which is then split into lines.
        fi.Textfile_Input("C:\fx\fx\サンプル\dic.txt", csv)

        strDic = Split(csv, vbCrLf)

        For k = 0 To strDic.Count - 1
            If Trim(strDic(k)) <> "" Then
                'dic key set 
                strArray = Split(strDic(k), ",")
                strArray2 = Split(strArray(1), ":")

                strArray4 = ""
                strArray3 = Split(strArray2(0), "/")

                ' The folder path is every segment but the last: a/b/c gives a/b; with one segment
                ' the loop does not run and the folder equals the name.
                strArray4 = strArray3(0)
                For l = 1 To strArray3.Count - 2
                    strArray4 = strArray4 & "/" & strArray3(l)
                Next
                strDicprm.Clear()
                ' Only entries that have a FileName_Cal parameter get filepath set to the entry
                ' key.
                If PrmGet(strArray2(1), "FileName_Cal") <> "" Then
                    strDicprm.Add("filepath", strArray(0))
                End If
                strArray2(1) = sksd.PrmSet((strArray2(1)), strDicprm)

                ' Rewritten as key,name:name:folder:params, and ':' fields after the second are
                ' dropped. ovrprtSet never exceeds k, so only lines already read are overwritten.
                strDic(ovrprtSet) = strArray(0) & "," & strArray3(strArray3.Count - 1) & ":" & strArray3(strArray3.Count - 1) & ":" & strArray4 & ":" & strArray2(1)
                ovrprtSet = ovrprtSet + 1

            End If
        Next
        ' Blanks the slots left over after compaction, so readers stop at the first blank.
        For k = ovrprtSet To strDic.Count - 1
            strDic(k) = ""
        Next

    End Sub
    Public Shared Sub nodeExpand(ByVal nodx As TreeNode)
        Dim pNode As TreeNode
        ' Expands every ancestor so the node becomes visible; the node itself is not expanded.
        Do While nodx.Parent Is Nothing = False
            pNode = nodx.Parent
            pNode.Expand()
            nodx = pNode
        Loop

    End Sub

    Public Shared Function NodePrmGet(ByVal nodX As TreeNode, ByVal strPrmKey As String)
        ' An unset Tag is read as an empty parameter string.
        Return PrmGet(CStr(nodX.Tag), strPrmKey)
    End Function
    Public Shared Function NodePrmSet(ByVal nodX As TreeNode, ByVal dicFlag As Dictionary(Of String, String))

        Dim sksd As New SkStringData
        Dim textnew As String

        If dicFlag.ContainsKey("textnew") = True Then
            textnew = dicFlag("textnew")
        Else
            textnew = ""
        End If

        ' Only returns the updated parameter string; the node's Tag is unchanged, so the caller
        ' must assign the result.
        Return sksd.PrmSet(CStr(nodX.Tag), dicFlag)

    End Function
    Public Shared Function PrmGet(ByVal strMoijiretu As String, ByVal strPrmKey As String) As String
        'parameter get(sbubunkugiri)
        Dim sksd As New SkStringData
        ' Every parameter lookup in this class uses ';' as the separator.
        Return sksd.PrmGet(strMoijiretu, strPrmKey, ";")

    End Function
    Public Shared Function PearentPath(ByVal strFullPath) As String

        Dim strFromKey As String = ""
        Dim strFrom() As String = Split(CStr(strFullPath), "/")

        ' Drops the last '/' segment: a/b/c gives a/b, and a single segment is returned unchanged.
        strFromKey = strFrom(0)
        For m = 1 To UBound(strFrom) - 1
            strFromKey = strFromKey & "/" & strFrom(m)
        Next

        Return strFromKey

    End Function


End Class

End Namespace
