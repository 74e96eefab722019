Namespace FX
Public Class frmTreeview
    Protected ContextMenuStrip_1 As New System.Windows.Forms.ContextMenuStrip() 'シミュレート用

    ''' <summary>
    ''' Private copy of the table passed to main; the tree, every grid refresh and the search all
    ''' read from it, and the search writes its DBNull replacements back into it.
    ''' </summary>
    Protected m_dt As DataTable
    ''' <summary>
    ''' Holds the last table handed to the grid by DatagridviewSet, whether it came from a node
    ''' refresh or from a search.
    ''' </summary>
    Protected m_dtWork As DataTable
    Protected int_DataID As Integer
    Protected m_ds As DataSet
    ''' <summary>
    ''' Column names set in main before any skTreeviewClass is built: parent key, own key, node
    ''' text, order within a parent, and the column whose value 1 marks the rows that go to the
    ''' grid.
    ''' </summary>
    Protected m_OyaKey As String
    Protected m_MyKey As String
    Protected m_NameKey As String
    Protected m_OrderKey As String
    Protected m_KubunKey As String

    '前段dllに備わっていないので後段に持っておく必要がある
    Protected ContextMenuStripForm As New System.Windows.Forms.ContextMenuStrip() 'フォーム
    Protected ContextMenuStripGRVRetuTitle As New System.Windows.Forms.ContextMenuStrip() 'グリッド列
    Protected ContextMenuStripGRVGyoTitle As New System.Windows.Forms.ContextMenuStrip() 'グリッド行
    Protected ContextMenuStripGRVMeisai As New System.Windows.Forms.ContextMenuStrip() 'グリッド明細行・列
    Protected ContextMenuStripGRVKensaku As New System.Windows.Forms.ContextMenuStrip() 'グリッド検索機能
    ''' <summary>
    ''' Column name taken from the "データセットの表示列名" entry of the menu dictionary (main passes "Title");
    ''' DatagridviewSet forwards it to DataToGridAll.
    ''' </summary>
    Protected strGRVSeparateHyojiRetu As String
    Protected ContextMenuStripTRV As New System.Windows.Forms.ContextMenuStrip() 'ツリー
    Protected TRVitemKensakuText As New System.Windows.Forms.ToolStripTextBox() '検索文字入力テキストボックス

    Public Overridable Property DataID() As Integer
        Get
            Return int_DataID
        End Get
        Set(ByVal value As Integer)
            int_DataID = value
        End Set
    End Property

    Public Overridable Property TreeDataSet() As System.Data.DataSet
        Get
            Return m_ds
        End Get
        Set(ByVal value As System.Data.DataSet)
            m_ds = value
        End Set
    End Property

    Protected Overridable Sub frmTreeview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '自動生成をはずすこと
    End Sub

    ''' <summary>
    ''' Hook called by SelectMenuStrip when the nested 初期化 item under 画面設定 is clicked; it does
    ''' nothing unless a derived form overrides it.
    ''' </summary>
    Protected Overridable Sub frmTreeview_Syokika()
        'クラス固有処理
    End Sub

    ''' <summary>
    ''' Hook called by SelectMenuStrip for the nested 初期値保存 item; it does nothing unless overridden.
    ''' </summary>
    Protected Overridable Sub frmTreeview_SyokitiHozon()
        'クラス固有処理
    End Sub

    Public Sub main(ByVal dt As Object)
        ''' <summary>
        ''' 画面主処理
        ''' </summary>
        ''' <remarks></remarks>
        Dim dicPrm As Dictionary(Of String, String) 'ToolStripMenuItemの引数
        Dim ImageList1 As ImageList

        ' These names must be set before skTreeviewClass is constructed, since its constructor
        ' receives them, and the grid and search code later reuse the same fields.
        m_OyaKey = "ParentID"
        m_MyKey = "ID1"
        m_NameKey = "NodeName"
        m_OrderKey = "Line"
        m_KubunKey = "Kubun"

        Dim SkTv As New skTreeviewClass(m_OyaKey, m_MyKey, m_NameKey, m_OrderKey, m_KubunKey)

        'メニュー
        dicPrm = New Dictionary(Of String, String)
        ' Menu definitions: each key is a menu path and each value is a ";"-separated list of
        ' entries "name,text,imageKey". A key "parent\name" holds the dropdown of that entry, so
        ' "フォーム\画面設定" becomes the children of 画面設定.
        dicPrm.Clear()
        '画面設定
        dicPrm.Add("フォーム", "画面設定,画面設定(&G),  ")
        dicPrm.Add("フォーム\画面設定", "" _
                & "初期化,初期化(&S),  " _
                & ";初期値保存,初期値保存(&S),  " _
                )
        '<---------ここから明細表示メニュー
        dicPrm.Add("グリッド明細", "コピー,コピー(&Y),copy" _
                & ";切り取り,切り取り(&T),  " _
                & ";貼り付け,貼り付け(&P),  " _
                & ";削除,削除(&D),  " _
                )
        '--------->ここまで明細表示メニュー
        dicPrm.Add("データセットの表示列名", "Title")

        ImageList1 = New ImageList()

        'コンテキストメニューのイメージに必要な情報を読み込み
        Dim skiii As New SkClasses.Common.SkImage.SkImage()
        ' Fills ImageList1 so the third field of each menu entry, for example "copy", can be
        ' looked up as an image key.
        skiii.GetImage_TreeView(ImageList1)

        ' Must run before dicPrm.Clear below, because the same dictionary is then reused for the
        ' tree's column mapping.
        Call setContextMenuAdd(dicPrm, ImageList1)

        ' The copy keeps later changes, such as the search's DBNull replacement, out of the
        ' caller's table; the cast throws InvalidCastException if dt is not a DataTable.
        m_dt = CType(dt, DataTable).Copy


        'ツリービュー登録用KeyName指定
        dicPrm.Clear()
        ' Maps tree properties to column names for DataToTreeview; the menu entries were cleared
        ' first, so only these three keys are passed.
        dicPrm.Add("key", "ID1")
        dicPrm.Add("text", "NodeName")
        dicPrm.Add("tag", "Tag")

        ' The tree is built after m_dt is set, because selecting a node reads m_dt through
        ' DatagridviewSaihyoji.
        SkTv.DataToTreeview(m_dt, TreeView1, 1, dicPrm)

        Me.Show()

    End Sub

    Public Sub setContextMenuAdd(ByRef dicPrm As System.Collections.Generic.Dictionary(Of String, String), ByVal ImageList1 As System.Windows.Forms.ImageList)
        Dim TSTB As ToolStripTextBox

        ' Each call attaches handlers and adds items again, so a second call duplicates menu items
        ' and click dispatch.
        Me.ContextMenuStrip = ContextMenuStripForm


        '全コンテキストメニューイベント結合
        AddHandler ContextMenuStripForm.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripForm.Opening, AddressOf ContextMenuStrip_Opening
        ' ContextMenuStrip_ItemClicked passes the strip Name to SelectMenuStrip as the menu name,
        ' so it must match a Case there to have any effect.
        ContextMenuStripForm.Name = "フォーム"

        TreeView1.ContextMenuStrip = ContextMenuStripTRV
        '全コンテキストメニューイベント結合
        AddHandler ContextMenuStripTRV.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripTRV.Opening, AddressOf ContextMenuStrip_Opening
        ContextMenuStripTRV.Name = "ツリー"

        AddHandler ContextMenuStripGRVMeisai.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripGRVMeisai.Opening, AddressOf ContextMenuStrip_Opening
        ContextMenuStripGRVMeisai.Name = "グリッド明細"

        AddHandler ContextMenuStripGRVRetuTitle.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripGRVRetuTitle.Opening, AddressOf ContextMenuStrip_Opening
        ContextMenuStripGRVRetuTitle.Name = "グリッド列"

        AddHandler ContextMenuStripGRVGyoTitle.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripGRVGyoTitle.Opening, AddressOf ContextMenuStrip_Opening
        ContextMenuStripGRVGyoTitle.Name = "グリッド行"

        'メニューアイテム設定
        Dim TSMI As New ToolStripMenuItem()
        ' Search entry: a text box in the dropdown of a "検索文字列" item. It is the only item of
        ' ContextMenuStripGRVKensaku, so Items(0) elsewhere always means this box, and being added
        ' first it sits above the entries built from "グリッド明細".
        TSTB = New ToolStripTextBox
        AddHandler TSTB.KeyDown, AddressOf GRVitemKensakuText_KeyDown
        ' Mono's dropdown takes Enter as a click and closes, so the box gets no KeyDown for it, only
        ' its KeyUp; under Mono that KeyUp runs the search.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then AddHandler TSTB.KeyUp, AddressOf GRVitemKensakuText_KeyDown
        TSTB.Text = "検索"

        TSMI.Text = "検索文字列"
        ContextMenuStripGRVKensaku.Items.Add(TSTB)
        TSMI.DropDown = ContextMenuStripGRVKensaku
        ContextMenuStripGRVMeisai.Items.Add(TSMI)


        Dim strDef As String = ""
        Dim strMenuName As String = ""
        ' Only keys present in dicPrm build items; main supplies "フォーム" and "グリッド明細", so the
        ' column, row and tree strips keep just the handlers and names set above.
        If dicPrm.ContainsKey("フォーム") Then
            strMenuName = "フォーム"
            strDef = dicPrm("フォーム")
            Call setContextMenuAddSub(ContextMenuStripForm, strMenuName, strDef, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("グリッド明細") Then
            strMenuName = "グリッド明細"
            strDef = dicPrm("グリッド明細")
            Call setContextMenuAddSub(ContextMenuStripGRVMeisai, strMenuName, strDef, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("グリッド列") Then
            strMenuName = "グリッド列"
            strDef = dicPrm("グリッド列")
            Call setContextMenuAddSub(ContextMenuStripGRVRetuTitle, strMenuName, strDef, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("グリッド行") Then
            strMenuName = "グリッド行"
            strDef = dicPrm("グリッド行")
            Call setContextMenuAddSub(ContextMenuStripGRVGyoTitle, strMenuName, strDef, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("ツリー") Then
            strMenuName = "ツリー"
            strDef = dicPrm("ツリー")
            Call setContextMenuAddSub(ContextMenuStripTRV, strMenuName, strDef, dicPrm, ImageList1)
        End If

        If dicPrm.ContainsKey("データセットの表示列名") Then
            strGRVSeparateHyojiRetu = dicPrm("データセットの表示列名")
        End If

        cbxSeparater.Items.AddRange(New Object() {"なし", "ノード名", "ノードフルパス"})
        ' With DropDownList style this selects "なし"; the SelectedIndexChanged it raises does
        ' nothing yet because no tree node is selected.
        cbxSeparater.Text = cbxSeparater.Items(0)

    End Sub

    Private Sub setContextMenuAddSub(ByRef contextM As ContextMenuStrip, ByVal strDicKey As String, ByVal strDic As String, _
                                ByVal dic As System.Collections.Generic.Dictionary(Of String, String), ByVal ImageList1 As System.Windows.Forms.ImageList)
        Dim spl1() As String
        Dim itemCnt As Integer
        Dim item1 As String
        Dim stritem() As String

        ' Each entry needs at least three comma-separated fields, otherwise stritem(1) or
        ' stritem(2) throws IndexOutOfRangeException; an empty definition string splits into one
        ' empty entry and fails the same way.
        spl1 = Split(strDic, ";")
        For Each item1 In spl1

            stritem = Split(item1, ",")

            ' The count before Add is the index of the new item, used to name it and to find it
            ' again for its children.
            itemCnt = contextM.Items.Count
            contextM.Items.Add(stritem(1), ImageList1.Images(stritem(2)))
            contextM.Items(itemCnt).Name = stritem(0)

            ' Top-level items get no Click handler here; their clicks reach
            ' ContextMenuStrip_ItemClicked through the strip, while nested items are handled by
            ' ToolStripMenuItem_Click.
            If dic.ContainsKey(strDicKey & "\" & stritem(0)) Then
                '下位アイテムがある場合
                Dim strDic2 As String
                strDic2 = dic(strDicKey & "\" & stritem(0))
                setContextMenuAddSubItem(contextM.Items(itemCnt), strDicKey & "\" & stritem(0), strDic2, dic, ImageList1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same parsing as setContextMenuAddSub but into a menu item's dropdown, recursing while a
    ''' longer path key exists; a key "フォーム\画面設定\初期化" would nest one level further.
    ''' </summary>
    Private Sub setContextMenuAddSubItem(ByRef TSI As ToolStripMenuItem, _
                                         ByVal strDicKey As String, ByVal strDic As String, _
                                ByVal dic As System.Collections.Generic.Dictionary(Of String, String), ByVal ImageList1 As System.Windows.Forms.ImageList)
        Dim spl1() As String
        Dim itemCnt As Integer
        Dim item1 As String
        Dim stritem() As String
        spl1 = Split(strDic, ";")
        For Each item1 In spl1

            stritem = Split(item1, ",")

            itemCnt = TSI.DropDownItems.Count
            TSI.DropDownItems.Add(stritem(1), ImageList1.Images(stritem(2)))
            TSI.DropDownItems(itemCnt).Name = stritem(0)
            ' Every nested item routes its clicks to ToolStripMenuItem_Click, which finds the
            ' top-level name by walking OwnerItem.
            AddHandler TSI.DropDownItems(itemCnt).Click, AddressOf ToolStripMenuItem_Click
            If dic.ContainsKey(strDicKey & "\" & stritem(0)) Then
                '下位アイテムがある場合
                Dim strDic2 As String
                strDic2 = dic(strDicKey & "\" & stritem(0))
                setContextMenuAddSubItem(TSI.DropDownItems(itemCnt), strDicKey & "\" & stritem(0), strDic2, dic, ImageList1)
            End If
        Next
    End Sub

    Public Sub setTreeviewImage()
        ' ツリービューのイメージを設定する。デフォルトイメージ
        Call setTreeviewImage(My.Resources.FolderClosed, My.Resources.FolderOpen)
    End Sub

    ''' <summary>
    ''' Replaces the tree's ImageList with a new one holding only these two images and points the
    ''' default and selected image keys at them; the parameters are Object, so Images.Add picks its
    ''' Image or Icon overload at run time.
    ''' </summary>
    Public Sub setTreeviewImage(ByVal objImage As Object, ByVal objSelectedImage As Object)
        ' ツリービューのイメージを設定する。外部引数
        Dim iList As New System.Windows.Forms.ImageList()
        iList.Images.Add("Image", objImage)
        iList.Images.Add("SelecttedImage", objSelectedImage)
        TreeView1.ImageList = iList
        TreeView1.ImageKey = "Image"
        TreeView1.SelectedImageKey = "SelecttedImage"
    End Sub

    ''' <summary>
    ''' The node's Name is converted to Integer for DatagridviewSaihyoji, so a non-numeric name
    ''' throws InvalidCastException.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ''明細表示子メニューに従って画面を再表示する

        If Me.DesignMode = True Then
        Else
            'デザイン時以外実行
            Call DatagridviewSaihyoji(e.Node.Name)
        End If

    End Sub


    ''' <summary>
    ''' Rebuilds the grid from the full m_dt, which drops any filter the search box applied. All
    ''' Kubun 1 rows are passed whatever intName is; the node ID only goes on to skTreeviewClass.
    ''' </summary>
    Private Sub DatagridviewSaihyoji(ByVal intName As Integer)
        ''明細表示子メニューに従って画面を再表示する

        ''ノードをクリックによる強制（デフォルト）
        '下位の階層明細表示チェックボックス値を再現する

        'Kubun=1があるテーブルを操作する。
        Dim work = From row In m_dt Where row.Item(m_KubunKey) = 1 Order By row.Item(m_OyaKey), row.Item(m_OrderKey)

        ' CopyToDataTable throws on an empty sequence, so an empty schema-only clone is used
        ' instead. Example: Kubun 1 rows with (ParentID, Line) of (2,5), (1,9), (2,1) come out as
        ' (1,9), (2,1), (2,5).
        If work.Count > 0 Then
            '明細が１件でもある
            Dim wk_1 = work.CopyToDataTable
            Call DatagridviewSet(wk_1, intName)
        Else
            'Kubun=1がある明細がない
            Dim tempDT As DataTable = m_dt.Clone
            tempDT.Rows.Clear()
            Call DatagridviewSet(tempDT, intName)
        End If

    End Sub

    ''' <summary>
    ''' Uses DataToGridAll, given the separator mode text and display column name, when the
    ''' lower-level box is checked, and DataToGrid otherwise; intID is the selected node's key in
    ''' both.
    ''' </summary>
    Private Sub DatagridviewSet(ByVal dt As DataTable, ByVal intID As Integer)
        ''グリッドにセットする。下位の階層明細表示が押されている
        If Me.DesignMode = True Then
        Else
            'デザイン時以外実行
            Dim SkTv As New skTreeviewClass(m_OyaKey, m_MyKey, m_NameKey, m_OrderKey, m_KubunKey)
            If Me.chxTaisyo.Checked Then
                Dim dic As System.Collections.Generic.Dictionary(Of String, String)
                dic = New Dictionary(Of String, String)
                '下位の階層明細表示
                dic.Add("ノード区切タイプ", cbxSeparater.Text)
                dic.Add("データセットの表示列名", strGRVSeparateHyojiRetu)
                SkTv.DataToGridAll(dt, DataGridView1, TreeView1, intID, dic)
            Else
                '選択ノードの明細表示
                SkTv.DataToGrid(dt, DataGridView1, intID)
            End If
            m_dtWork = dt
        End If

    End Sub

    ''' <summary>
    ''' Picks the strip by the area clicked and, for data cells, preloads the search box with the
    ''' cell value.
    ''' </summary>
    Private Sub DataGridView_CellContextMenuStripNeeded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellContextMenuStripNeededEventArgs) Handles DataGridView1.CellContextMenuStripNeeded

        ' グリッドビューかつキー設定されている
        If Me.DesignMode = True Then
        Else
            '実行時のみ
            Dim dgv As DataGridView
            dgv = CType(sender, DataGridView)
            'カーソルが異動したらキー情報も異動する。
            If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
                ' Making the clicked cell current matters because GRVitemKensakuText_KeyDown reads
                ' the search column from CurrentCell.
                dgv.CurrentCell = dgv.Item(e.ColumnIndex, e.RowIndex)
            End If


            ' The top-left corner has both indexes at -1 and gets the column-header strip because
            ' RowIndex is tested first. Cells holding neither Integer nor String, such as DBNull,
            ' Decimal or dates, get no strip assigned here.
            If e.RowIndex < 0 Then
                '見出し行にカーソル移動
                e.ContextMenuStrip = ContextMenuStripGRVRetuTitle
            ElseIf e.ColumnIndex < 0 Then
                '行見出しにカーソル移動
                e.ContextMenuStrip = ContextMenuStripGRVGyoTitle
            ElseIf TypeOf dgv.Item(e.ColumnIndex, e.RowIndex).Value Is Integer Then
                ' The box width follows the column width; string cells get 100 extra pixels.
                ContextMenuStripGRVKensaku.Items(0).Width = dgv.Columns(e.ColumnIndex).Width
                e.ContextMenuStrip = ContextMenuStripGRVMeisai
                ContextMenuStripGRVKensaku.Items(0).Text = dgv.Item(e.ColumnIndex, e.RowIndex).Value.ToString
            ElseIf TypeOf dgv.Item(e.ColumnIndex, e.RowIndex).Value Is String Then
                ContextMenuStripGRVKensaku.Items(0).Width = dgv.Columns(e.ColumnIndex).Width + 100
                e.ContextMenuStrip = ContextMenuStripGRVMeisai
                ContextMenuStripGRVKensaku.Items(0).Text = CType(dgv.Item(e.ColumnIndex, e.RowIndex).Value, String)
                ContextMenuStripGRVKensaku.Items(0).Text = CType(dgv.Item(e.ColumnIndex, e.RowIndex).Value, String)
            End If
        End If

    End Sub

    ' Mono's DataGridView never raises CellContextMenuStripNeeded, so a right-click on a cell showed
    ' the form's menu; under Mono the grid takes the strip the handler above picks for that cell.
    Private Sub DataGridView1_CellMouseDown(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseDown
        If e.Button = MouseButtons.Right AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then
            Dim args As New DataGridViewCellContextMenuStripNeededEventArgs(e.ColumnIndex, e.RowIndex)
            DataGridView_CellContextMenuStripNeeded(sender, args)
            DataGridView1.ContextMenuStrip = args.ContextMenuStrip
        End If
    End Sub

#Region "コンテキストメニュー処理をここに書くことによりTOOLSSTRIPテキストBOX内の文字列の削除が早くなる"

    Private Sub ContextMenuStrip_ItemClicked(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

        ' The strip Name becomes the menu name and the clicked item's Name the command. A click on
        ' the "フォーム" strip finds no matching Case in SelectMenuStrip.
        Dim cms As ContextMenuStrip
        cms = CType(sender, ContextMenuStrip)

        Dim strMenuName As String
        strMenuName = cms.Name

        Dim ClickedMenuName As String
        ClickedMenuName = e.ClickedItem.Name


        Call SelectMenuStrip(strMenuName, ClickedMenuName)

    End Sub

    Private Sub ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim item As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim ClickedMenuName As String
        Dim strMenuName As String
        Dim tempItem As Object
        Dim tempItem2 As Object
        ' Walks up OwnerItem to the top-level item: clicking 初期化 gives owner 画面設定, whose owner is
        ' Nothing, so SelectMenuStrip receives ("画面設定", "初期化") and calls frmTreeview_Syokika. The
        ' loop runs at least once because this handler is attached only to nested items.
        tempItem = item.OwnerItem
        tempItem2 = item.OwnerItem
        Do Until tempItem Is Nothing
            tempItem2 = tempItem
            tempItem = tempItem.OwnerItem
        Loop
        strMenuName = tempItem2.Name
        ClickedMenuName = item.Name

        Call SelectMenuStrip(strMenuName, ClickedMenuName)
    End Sub

    ''' <summary>
    ''' Two-level dispatch on menu name, then item name; lower-casing changes only Latin letters.
    ''' Empty cases accept the item and do nothing; unknown item names show a message box.
    ''' </summary>
    Private Sub SelectMenuStrip(ByVal strMenuName As String, ByVal strClickedMenuName As String)

        Select Case strMenuName.ToLower
            Case "画面設定"
                Select Case strClickedMenuName.ToLower
                    Case "初期化"
                        Call frmTreeview_Syokika()
                        '初期化メソッドここから
                        '初期化メソッドここまで
                    Case "初期値保存"
                        Call frmTreeview_SyokitiHozon()
                        '初期値保存メソッドここから
                        '初期値保存メソッドここまで

                    Case "画面設定"

                    Case Else
                        MessageBox.Show("画面設定子明細不正　→" & strClickedMenuName.ToLower)
                End Select

            Case "グリッド明細"
                Select Case strClickedMenuName.ToLower
                    Case "コピー"
                    Case "貼り付け"
                    Case "切り取り"
                    Case "削除"
                    Case "明細表示"
                    Case Else
                        MessageBox.Show("グリッド明細子明細不正　→" & strClickedMenuName.ToLower)
                End Select

            ' Changing the check box or combo box here raises their changed handlers, which
            ' redisplay the grid; setting a value they already hold raises nothing.
            Case "明細表示"
                Select Case strClickedMenuName.ToLower
                    Case "なし", "ノード名", "ノードフルパス"
                        chxTaisyo.Checked = True
                        cbxSeparater.Text = strClickedMenuName.ToLower

                    Case "選択フォルダー"
                        chxTaisyo.Checked = False

                    Case "明細表示"

                    Case "下位階層全明細"
                    Case Else
                        MessageBox.Show("明細表示子明細不正　→" & strClickedMenuName.ToLower)
                End Select

            Case "グリッド列"
                Select Case strClickedMenuName.ToLower
                    Case "コピー"
                    Case "貼り付け"
                    Case "切り取り"
                    Case "削除"
                    Case Else
                        MessageBox.Show("グリッド列子明細不正　→" & strClickedMenuName.ToLower)
                End Select

            Case "グリッド行"
                Select Case strClickedMenuName.ToLower
                    Case "コピー"
                    Case "貼り付け"
                    Case "切り取り"
                    Case "削除"
                    Case Else
                        MessageBox.Show("グリッド行子明細不正　→" & strClickedMenuName.ToLower)
                End Select

            Case "ツリー"
                Select Case strClickedMenuName.ToLower
                    Case "コピー"
                    Case "貼り付け"
                    Case "切り取り"
                    Case "削除"
                    Case "明細表示"
                        '下位の明細がなくなる
                    Case "下位階層全明細"
                        '下位の明細が出る
                    Case Else
                        MessageBox.Show("ツリー子明細不正　→" & strClickedMenuName.ToLower)
                End Select
        End Select

    End Sub

    Private Sub ContextMenuStrip_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Me.DesignMode = True Then
        Else
            ''デザインモード以外
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Enter filters the grid rows on the current cell's column; other keys are left to the text
    ''' box. A selected tree node and a current cell are both required, since they are read without
    ''' checks.
    ''' </summary>
    Private Sub GRVitemKensakuText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


        If e.KeyValue = Keys.Enter Then
            Dim hitField As String


            Dim keySender As System.Windows.Forms.ToolStripTextBox
            keySender = sender

            'コンテキストメニューOrDropDownメニューが閉じる
            ContextMenuStripGRVMeisai.Close()

            Dim dt As DataTable

            ' Closing ContextMenuStripGRVMeisai above also closes the search dropdown opened from
            ' it. dt refers to m_dt itself, not a copy, so the DBNull replacement below changes
            ' m_dt for good.
            dt = m_dt
            hitField = DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).DataPropertyName


            ' DBNull in the search column becomes "" for string columns or 0 for types whose name
            ' contains Int, Decimal or Double, so Like compares a value in every row. The Or joins
            ' InStr positions: for System.Double it is 0 Or 0 Or 8, which is 8, nonzero, so the
            ' column counts as numeric. Other types reach Stop.
            For Each dr In dt.Rows
                'DBNullの置換

                If TypeOf dr.item(hitField) Is System.DBNull Then

                    If InStr(dt.Columns(hitField).DataType.ToString, "String") <> 0 Then
                        dr.item(hitField) = ""
                    ElseIf InStr(dt.Columns(hitField).DataType.ToString, "Int") _
                            Or InStr(dt.Columns(hitField).DataType.ToString, "Decimal") _
                            Or InStr(dt.Columns(hitField).DataType.ToString, "Double") _
                    Then
                        dr.item(hitField) = 0
                    Else
                        Stop
                    End If

                End If

            Next

            Dim work As System.Data.EnumerableRowCollection(Of System.Data.DataRow)

            ' The text is trimmed and wrapped as "*text*", so " ab " matches "cabin"; characters
            ' such as ?, # and [ in the text act as Like pattern characters.
            If Trim(keySender.Text) <> "" Then
                work = From row In dt _
                    Where row.Item(m_KubunKey) = 1 _
                    And row.Item(hitField) Like "*" & Trim(keySender.Text) & "*" _
                    Order By row.Item(m_OyaKey), row.Item(m_OrderKey)
                If work.Count > 0 Then
                    dt = work.CopyToDataTable
                Else
                    ' Clone gives an empty table with the same columns, since CopyToDataTable
                    ' throws when no rows match.
                    dt = dt.Clone
                End If

            Else
                ' Blank text shows all Kubun 1 rows, in the same order DatagridviewSaihyoji uses.
                Dim work2 = From row In dt _
                    Where row.Item(m_KubunKey) = 1 _
                    Order By row.Item(m_OyaKey), row.Item(m_OrderKey)
                dt = work2.CopyToDataTable

            End If

            '明細表示
            Call DatagridviewSet(dt, TreeView1.SelectedNode.Name)

        End If
    End Sub


    ''' <summary>
    ''' Redisplays from m_dt only when a node is selected, so a search filter is dropped whenever
    ''' this box changes.
    ''' </summary>
    Private Sub chxTaisyo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chxTaisyo.CheckedChanged
        If TreeView1.SelectedNode Is Nothing Then
        Else
            Call DatagridviewSaihyoji(TreeView1.SelectedNode.Name)
        End If

    End Sub

    ''' <summary>
    ''' Same redisplay for a new separator mode; the initial selection made in setContextMenuAdd
    ''' arrives before any node is selected and is ignored.
    ''' </summary>
    Private Sub cbxSeparater_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxSeparater.SelectedIndexChanged
        If TreeView1.SelectedNode Is Nothing Then
        Else
            Call DatagridviewSaihyoji(TreeView1.SelectedNode.Name)
        End If

    End Sub

End Class

End Namespace
