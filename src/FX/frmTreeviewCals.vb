Namespace FX
Partial Public Class frmTreeviewCals

    ''' <summary>
    ''' Detail window for the photo under the mouse. PictureBox1_MouseHover fills its list and
    ''' picture, frmTreeview_SetControl restores its position and split ratio, setOtherPrm reads its
    ''' geometry back for saving, and both exit paths dispose it.
    ''' </summary>
    Dim frmTVCalsSub As New frmTreeviewCalSub
    ''' <summary>
    ''' Window that lists only the checked photos. It gets its own grid of thumbnail controls from
    ''' CtlMakeAll in main and is redrawn through Saihyoji_selected whenever checks or display
    ''' options change.
    ''' </summary>
    Dim frmTVCalsSelected As New frmTreeviewCalsSelected
    ''' <summary>
    ''' Holds the paging state the form shares with its helpers: m_SNwind and m_SNwind_Selected
    ''' (page layout), m_strYoso and m_strYoso_selected (the photo rows behind each grid),
    ''' m_dicYosoKey and m_dicYosoKey_Selected, and the control lists. Every thumbnail, scroll and
    ''' check operation goes through this object.
    ''' </summary>
    Dim skTVCC As New skTreeviewClaClass
    ''' <summary>
    ''' Used only for PrmGet, which reads a named value out of a "name=value;" parameter string,
    ''' such as "title" from m_dicTVKensaku entries and "DataType" from the root node's Tag.
    ''' </summary>
    Dim skMath As New SkClasses.Common.SkStringMath.SkStringData
    ''' <summary>
    ''' Shared tree helper used to step through search hits (TVKensakuMove) and to find the node for
    ''' a thumbnail (getNodePosition).
    ''' </summary>
    Dim skTV As New SkClasses.Win.SkWinControls.skTreeview
    '   === CONST定義 ===
    '   === 構造体定義 ===
    '   === DB定義 ===
    Dim m_ads_FJ As New DataSet_FJ
    ''' <summary>
    ''' Result holder for FI data, handled the same way as m_ads_FJ.
    ''' </summary>
    Dim m_ads_FI As New DataSet_FI
    '   === スタティック変数定義 ===
    Dim m_PhotoMode As Boolean
    ''' <summary>
    ''' Starts as an empty string and is passed unchanged as the root path to every skTVCC display
    ''' call in this class.
    ''' </summary>
    Dim m_strRootPath As String = ""
    ''' <summary>
    ''' Re-entrancy flag. A handler sets it to 1 while it changes the tree, check boxes or combos,
    ''' so that the AfterCheck, CheckedChanged and SelectedIndexChanged events raised by those
    ''' changes return at once. The handler resets it to 0 when it is done.
    ''' </summary>
    Dim m_intEventF As Integer
    ''' <summary>
    ''' Click-lock flag for the tree. It is 1 while the 800 ms Timer1 lock is running, or after an
    ''' expand or select has already re-enabled the tree. Timer1_Tick clears it.
    ''' </summary>
    Dim m_intEventTreevieCheckF As Integer

    ''' <summary>
    ''' Only its Height is read, at the end of main, to push the split area, scroll bar and panels
    ''' down below the menu bar.
    ''' </summary>
    Protected menuS As New MenuStrip
    ''' <summary>
    ''' Form, grid, tree and panel context menus. setContextMenuAdd sets each one's Name, and
    ''' SelectMenuStrip uses that Name as the dispatch key when an item is clicked.
    ''' </summary>
    Protected ContextMenuStripForm As New ContextMenuStrip
    Protected ContextMenuStripGRVRetuTitle As New ContextMenuStrip
    Protected ContextMenuStripGRVGyoTitle As New ContextMenuStrip
    Protected ContextMenuStripGRVMeisai As New ContextMenuStrip
    Protected ContextMenuStripGRVKensaku As New ContextMenuStrip
    ''' <summary>
    ''' Filled only when the menu parameter set contains "データセットの表示列名".
    ''' </summary>
    Protected strGRVSeparateHyojiRetu As String
    Protected ContextMenuStripTRV As New ContextMenuStrip
    Protected TRVitemKensakuText As New ToolStripTextBox
    Protected TRVitemKensakuLabel As New ToolStripLabel
    Protected ContextMenuStripTRVNode As New ContextMenuStrip
    ''' <summary>
    ''' Both tree-search strips serve as drop-downs, one for the node context menu and one for the
    ''' menu bar. Clicks on their 次へ/前へ items arrive through ItemClicked under the strip Name
    ''' "ツリー検索".
    ''' </summary>
    Protected ContextMenuStripTRVKensaku As New ContextMenuStrip
    Protected ContextMenuStripTRVKensakuM As New ContextMenuStrip
    Protected ContextMenuStripFLP As New ContextMenuStrip
    ''' <summary>
    ''' Catalogue of searchable fields. Each key is a field name and each value is a "title=...;..."
    ''' parameter string. It is seeded in main and extended from T_Hanyo rows, then used to build
    ''' the 検索対象 submenu and to label search summaries.
    ''' </summary>
    Protected m_dicTVKensaku As New Dictionary(Of String, String)
    ''' <summary>
    ''' Hits from the last tree search. TVKensakuResult fills it, and TVKensakuMove steps through it
    ''' with +1 (next) or -1 (previous).
    ''' </summary>
    Protected m_dikKensakResult As New Dictionary(Of String, String)
    ''' <summary>
    ''' The form's option and window-geometry values. setSystemSyokiti seeds it, saved settings
    ''' overwrite it, menu clicks update it, and SaveMySetthing serialises it on every exit.
    ''' </summary>
    Protected m_dicPrm As New Dictionary(Of String, String)

    ''' <summary>
    ''' WinForms reads CreateParams each time the window handle is created, so the extra class style
    ''' is in effect from the first show onward.
    ''' </summary>
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ClassStyle = cp.ClassStyle Or &H200 ' CS_NOCLOSE(閉じるボタンを無効化)
            Return cp
        End Get
    End Property

    ''' <summary>
    ''' The dialog blocks inside main, in ShowDialog, until a button or menu item closes it. After
    ''' that, the caller's variable is replaced with m_ads_FI whatever the result, so after Cancel
    ''' or Retry it receives whatever btnCloseClick last stored there.
    ''' </summary>
    Public Function frmTVCals(ByRef ads_FI As DataSet_FI) As DialogResult
        Dim strings() As String
        ' If the conversion returns Abort, the dialog is never shown and the caller gets Cancel.
        If skTVCC.dt_FX_toStr(ads_FI, strings) <> DialogResult.Abort Then

            Me.DataGridView1.DataSource = ads_FI.Table_Photo
            main(strings, "FI")
            ads_FI = m_ads_FI
        Else
            Me.DialogResult = DialogResult.Cancel
        End If

        ' OK comes from btnCloseClick, Cancel from btnCancel, and Retry from btnSaisentaku (all
        ' through btnCancel_ReturyClick except OK).
        Return Me.DialogResult

    End Function

    ''' <summary>
    ''' FJ variant of the entry point. It runs the same flow but does not bind the hidden grid
    ''' before showing the dialog.
    ''' </summary>
    Public Function frmTVCals(ByRef ads_FJ As DataSet_FJ) As DialogResult
        Dim strings() As String
        If skTVCC.dt_FX_toStr(ads_FJ, strings) <> DialogResult.Abort Then

            main(strings, "FJ")
            ads_FJ = m_ads_FJ
        Else
            Me.DialogResult = DialogResult.Cancel
        End If

        Return Me.DialogResult

    End Function

    'テスト用
    Public Sub frmTVCals()
        ' Parameterless variant. It loads a fixed sample file into an FJ set and runs the dialog
        ' without handing any result back.
        Dim ads_FJ As New DataSet_FJ
        ads_FJ.ReadXml("C:\fx\sample\csa_DataSet_Sample.xml")

        Dim strings() As String
        If skTVCC.dt_FX_toStr(ads_FJ, strings) <> DialogResult.Abort Then

            Me.DataGridView1.DataSource = ads_FJ.Table_Photo
            main(strings, "FJ")

        End If


    End Sub

    ''' <summary>
    ''' Setup must run in this order. Thumbnail controls are created before handlers are attached
    ''' and control lists are captured. The tree is built before the selected-photos window binds to
    ''' it. The context menus exist before frmTreeview_SetControl looks items up by name. ShowDialog
    ''' comes last because it blocks until the form closes.
    ''' </summary>
    Public Sub main(ByVal strDic() As String, ByVal strDatatype As String)

        ' The grid stays hidden unless cbxSyosai is checked, and that box is itself hidden in the
        ' designer.
        Me.DataGridView1.Visible = False


        Me.TreeView1.ShowNodeToolTips = True

        ' Node check boxes drive the selection: TreeView1_AfterCheck turns each user check into
        ' the photo selection.
        Me.TreeView1.CheckBoxes = True

        Me.PImageKakudai.Visible = False
        Me.Width = 900
        Me.Height = 800
        Me.frmTVCalsSelected.Width = 900
        Me.frmTVCalsSelected.Height = 800
        Me.SplitContainer1.SplitterDistance = 200
        ' PictureBox1_MouseHover switches this Tag between "image" and "noimage" depending on
        ' whether the hovered thumbnail is a photo or a folder.
        Me.frmTVCalsSub.SplitContainer1.Tag = "image"
        ' This maximum is passed on to the selected-photos window through setHyoPrm below.
        skTVCC.m_intYosoMax = 10000
        ' Creating the tooltip on Me.components makes it disposed together with the form.
        Dim toolTip1 As New System.Windows.Forms.ToolTip(Me.components)


        '  ToolTipの起動時間を設定する
        toolTip1.InitialDelay = 500
        '再表示時間 (ReshowDelay) の設定
        toolTip1.ReshowDelay = 500
        '表示時間 (AutoPopDelay) の設定
        toolTip1.AutoPopDelay = 10000
        ' 常に表示する (ToolTip は各コントロールが非アクティブでも表示されている) 
        toolTip1.ShowAlways = True
        '  ToolTipを表示するコントロールを設定する
        toolTip1.SetToolTip(btnSaisentaku, "キャルスタジオのCSAファイルを再選択します")
        toolTip1.SetToolTip(Me.btnClose, "選択結果を保存して終了します")
        toolTip1.SetToolTip(Me.btnCancel, "選択結果を破棄して終了します")
        toolTip1.SetToolTip(Me.TreeView1, "□をチェックする以下の階層に" & vbCrLf & "含まれる全ての写真が選択対象となります。")

        ' Keeps the flag at 1 for the rest of setup, so the combo and check-box changes made below
        ' do not run their handlers. TreeView1_AfterSelect is what first resets it to 0.
        m_intEventF = 1

        skTVCC.set_SNwind_init(cbxMaisu, "frmTreeviewCals", "表示枚数")
        ' Reads the page size for the main grid from the "表示枚数" combo. Scrollver_int then sets up
        ' the scroll bar for zero items, because no photos are loaded yet.
        skTVCC.get_SNwind(skTVCC.m_SNwind, cbxMaisu, "frmTreeviewCals", "表示枚数", 0) ' 表示枚数
        skTVCC.Scrollver_int(VScroll1, skTVCC.m_SNwind, 0)

        '選択された写真の表示枚数
        frmTVCalsSelected.set_SNwind_Selected_init(cbxMaisu_selected.Text)
        ' The selected-photos window takes its page size from its own combo text and a fixed limit
        ' of 1000.
        frmTVCalsSelected.get_SNwind_Selected(skTVCC.m_SNwind_Selected, 1000, cbxMaisu_selected.Text)

        ' Makes "all photos" the default target of tree checks. cbxAllCheck_CheckedChanged returns
        ' at once here because m_intEventF is 1.
        cbxAllCheck.Checked = True

        Me.InitializeListView()

        ' Seeds every key that later code writes through Item(). frmTreeview_SetControl and the
        ' menu handlers assign into existing keys, so this must run before saved settings are
        ' applied.
        setSystemSyokiti(frmTVCalsSub, frmTVCalsSelected, m_dicPrm)


        skTVCC.CtlTeigi()
        frmTVCalsSub.setcbxMode()
        frmTVCalsSub.InitializeListView()
        frmTVCalsSub.InitializeBottom()

        '   画像写真の表示設定
        frmTVCalsSub.Picture1.Visible = False

        Dim PhotoMode As Boolean
        PhotoMode = False
        Dim PhotoProperty As New Dictionary(Of String, String)

        ' Builds the main grid's thumbnail controls in flpPhoto, starting at index intKaishi.
        ' GetAllControls must follow, so that its snapshot includes the new controls.
        skTVCC.CtlMakeAll(Me, Me.flpPhoto, skTVCC.m_SNwind.intKaishi) ' コントロールのコンストラクションと設定項目数で切り替える
        skTVCC.allControl = skTVCC.GetAllControls(Me)

        ' Builds the second grid the same way inside the selected-photos window, with its own
        ' start index.
        skTVCC.CtlMakeAll(Me.frmTVCalsSelected, Me.frmTVCalsSelected.flpSelected, skTVCC.m_SNwind_Selected.intKaishi) ' コントロールのコンストラクションと設定項目数で切り替える
        skTVCC.allControl_selected = skTVCC.GetAllControls(frmTVCalsSelected)

        ' Attaches mouse and click handlers to 25 slots, 0 To 24 inclusive, counted from the main
        ' grid's start index.
        AddHandl(skTVCC.m_SNwind.intKaishi, 24)
        frmTVCalsSelected.AddHandl(skTVCC.m_SNwind_Selected.intKaishi, 24, skTVCC.allControl_selected)

        Dim dicPrm1 As New Dictionary(Of String, String)
        ' getCBX also pushes the four display flags to the selected-photos window before returning
        ' them.
        getCBX(dicPrm1)
        skTVCC.CtlResize(dicPrm1, skTVCC.m_strYoso_selected, skTVCC.m_dicYosoKey_Selected, TreeView1, Me.frmTVCalsSelected.flpSelected, Me.frmTVCalsSelected.VScroll1, skTVCC.m_SNwind_Selected, m_strRootPath)
        ' Both grids are laid out here while the tree is still empty. They are filled later by
        ' Saihyoji when a node is selected.
        skTVCC.CtlResize(dicPrm1, skTVCC.m_strYoso, skTVCC.m_dicYosoKey, TreeView1, Me.flpPhoto, Me.VScroll1, skTVCC.m_SNwind, m_strRootPath)
        '   TREEVIEW

        skTreeviewClass.TreeViewMake(TreeView1, strDic, strDatatype)

        frmTVCalsSelected.setHyoPrm(skTVCC.m_SNwind.strBunkatu, skTVCC.m_SNwind_Selected.strBunkatu, m_strRootPath, skTVCC.m_intYosoMax)

        ' Show creates the window handle so the selected-photos window can bind to the tree. The
        ' form is then hidden again, because ShowDialog below throws if the form is already
        ' visible.
        Me.Show()
        ' Under Mono the focus stays on SplitContainer1, so the tree does not select its first node
        ' on showing as it does on Windows; focusing it selects that node.
        TreeView1.Focus()

        frmTVCalsSelected.setTreeviewSelectedNode(TreeView1)

        Me.Visible = False

        ' From here on, flpPhoto_Resize re-lays-out the main grid whenever the panel changes size.
        skTVCC.m_bolResizeF = False

        frmTVCalsSelected.setm_bolResizeF(False)

        ' Clearing first keeps Add from throwing on a duplicate key if main runs again. The seeded
        ' entry makes the folder name the first searchable field.
        m_dicTVKensaku.Clear()
        m_dicTVKensaku.Add("フォルダー名", "title=" & "フォルダー名" & ";" & "width=100" & "; " & "HorizontalAlignment= " & HorizontalAlignment.Center)

        ' Appends the searchable fields defined in T_Hanyo for both photo categories. A field name
        ' that appears twice makes Add throw.
        setKensakutaisyo("frmTreeviewCals", "FI写真", m_dicTVKensaku)
        setKensakutaisyo("frmTreeviewCals", "FI写真_参考図", m_dicTVKensaku)

        Dim ImageList1 As New ImageList

        ' setContextMenuPrm must run after m_dicTVKensaku is complete, because it lists every
        ' search field as a menu item. It also fills ImageList1, whose images setContextMenuAdd
        ' uses as menu icons.
        setContextMenuPrm(dicPrm1, ImageList1)
        setContextMenuAdd(dicPrm1, ImageList1)

        Dim skImage As New SkClasses.Common.SkImage.SkImage
        ' Loads the images kept in m_dicImage, then gives the selected-photos window its image for
        ' missing files.
        skImage.GetImage_FX(skTVCC.m_dicImage)
        Me.frmTVCalsSelected.setNofileImage()

        ' ▽▽▽ Window大きさ Tab
        Dim skControl As New SkClasses.Win.SkWinControls.skControls

        dicPrm1.Clear()
        ' Captures the current working settings before the fallback chain below may replace them.
        ' This value is the base that getControlPrm uses to produce the system default.
        Dim str As String = My.Settings.FX_Cal_Prm
        ' Fallback chain for empty settings. A, the system default, is captured from the current
        ' layout; B copies A; C, the user default, copies B; the working value FX copies C. On a
        ' first run all four are empty, so every one ends up equal to the captured layout.
        If My.Settings.A_FX_Cal_Prm Is Nothing Or My.Settings.A_FX_Cal_Prm = "" Then
            My.Settings.A_FX_Cal_Prm = skControl.getControlPrm(Me, str, m_dicPrm)
            My.Settings.Save()
        End If
        If My.Settings.B_FX_Cal_Prm Is Nothing Or My.Settings.B_FX_Cal_Prm = "" Then
            My.Settings.B_FX_Cal_Prm = My.Settings.A_FX_Cal_Prm
            My.Settings.Save()
        End If
        If My.Settings.C_FX_Cal_Prm Is Nothing Or My.Settings.C_FX_Cal_Prm = "" Then
            My.Settings.C_FX_Cal_Prm = My.Settings.B_FX_Cal_Prm
            My.Settings.Save()
        End If
        If My.Settings.FX_Cal_Prm Is Nothing Or My.Settings.FX_Cal_Prm = "" Then
            My.Settings.FX_Cal_Prm = My.Settings.C_FX_Cal_Prm
            My.Settings.Save()
        End If

        ' Applies the saved layout and options. This needs the menus built above, because it sets
        ' check marks on menu items it looks up by name.
        frmTreeview_SetControl(My.Settings.FX_Cal_Prm)

        'MDI関係
        Me.SplitContainer1.Height = Me.SplitContainer1.Height - menuS.Height
        Me.SplitContainer1.Top = Me.SplitContainer1.Top + menuS.Height
        Me.VScroll1.Height = Me.VScroll1.Height - menuS.Height
        Me.VScroll1.Top = Me.VScroll1.Top + menuS.Height

        Me.pnlBottom.Top = Me.pnlBottom.Top + menuS.Height
        Me.pnlPhoto.Top = Me.pnlPhoto.Top + menuS.Height
        Me.pnlSub.Top = Me.pnlSub.Top + menuS.Height
        Me.pnlTV.Top = Me.pnlTV.Top + menuS.Height


        ' Blocks here until btnCloseClick or btnCancel_ReturyClick closes the form.
        Me.ShowDialog()

    End Sub


    '   V   初期設定項目
    Public Overridable Sub setSystemSyokiti(ByVal frmTVCSub As frmTreeviewCalSub, ByVal frmTVCSelected As frmTreeviewCalsSelected, ByVal dicPrm As Dictionary(Of String, String))
        ' Every value is stored as a string, so the integer positions and sizes below are
        ' converted implicitly. The key spelling "Widtn" must match setOtherPrm and
        ' frmTreeview_SetControl.
        dicPrm.Clear()
        dicPrm.Add("検索結果表示番号", "0")
        ' Thumbnail detail popup is off, and tree search starts from the whole tree ("全ノード") by
        ' default.
        dicPrm.Add("サムネイル写真詳細", "非表示")
        dicPrm.Add("ツリーノード検索対象", "全ノード")

        dicPrm.Add("frmTreeviewCalSub_Top", frmTVCSub.Top)
        dicPrm.Add("frmTreeviewCalSub_Left", frmTVCSub.Left)
        dicPrm.Add("frmTreeviewCalSub_Height", frmTVCSub.Height)
        dicPrm.Add("frmTreeviewCalSub_Widtn", frmTVCSub.Width)
        dicPrm.Add("frmTreeviewCalSub_スプリット位置率", frmTVCSub.getSplitDistance)

        dicPrm.Add("frmTreeviewCalsSelected_Top", frmTVCSelected.Top)
        dicPrm.Add("frmTreeviewCalsSelected_Left", frmTVCSelected.Left)
        dicPrm.Add("frmTreeviewCalsSelected_Height", frmTVCSelected.Height)
        dicPrm.Add("frmTreeviewCalsSelected_Widtn", frmTVCSelected.Width)
        ' The folder-name field starts out as a search target.
        dicPrm.Add("検索対象\フォルダー名", "対象")
        dicPrm.Add("詳細画面の表示機能を利用する", "利用する")
        dicPrm.Add("選択写真表示画面機能を利用する", "利用する")

    End Sub
    '   A   初期設定項目

    '   V   初期設定項目（コンテキストメニュー）
    Public Overridable Sub setContextMenuPrm(ByRef dicPrm As Dictionary(Of String, String), ByRef imagelist1 As ImageList)
        ' Each key is a menu path joined with "\", and each value is a ";"-separated list of
        ' "name,caption,iconKey" entries. A child list is found by appending "\name" to its
        ' parent's key. For example, "ツリーノード\階層" gives the 全て開く and 全て閉じる items under 階層.
        dicPrm.Clear()
        Dim skImage As New SkClasses.Common.SkImage.SkImage
        skImage.GetImage_ContextMenu(imagelist1)
        dicPrm.Add("ツリーノード", "階層,ツリー階層, ;検索対象,検索対象, ")
        dicPrm.Add("ツリーノード\階層", "全て開く,下位階層を全て開く(&O),FolderOpen_lightgreen;" & _
                        "全て閉じる,下位階層をすべて閉じる(&C),FolderClosed")
        ' The first entry is always 選択されたノード, followed by one entry per search field with its
        ' title and an empty icon field. For example, the seeded field adds ";フォルダー名,フォルダー名,".
        Dim strM As String = "選択されたノード,[選択されたフォルダー以下を対象], "
        For Each sKey In m_dicTVKensaku
            If strM = "" Then
                strM = sKey.Key & "," & skMath.PrmGet(sKey.Value, "title") & ","
            Else
                strM = strM & ";" & sKey.Key & "," & skMath.PrmGet(sKey.Value, "title") & ","
            End If
        Next
        dicPrm.Add("ツリーノード\検索対象", strM)
        ' Only one child is defined here, "詳細表示する". SelectMenuStrip toggles it.
        dicPrm.Add("フローレイアウトパネル", "詳細表示,写真詳細表示, ")
        dicPrm.Add("フローレイアウトパネル\詳細表示", "詳細表示する,詳細表示する(&Y),  ")

        dicPrm.Add("ファイル", "file,file(&F),")
        dicPrm.Add("ファイル\file", "選択結果を保存して終了,選択結果を保存して終了,Save_FloppyDisk;" & _
                        "選択結果を破棄して終了,選択結果を破棄して終了,Delete")
        dicPrm.Add("オプション", "オプション,オプション(&O),")
        ' These names are the keys that frmTreeview_SetControl and SelectMenuStrip use to find the
        ' feature toggles and the layout commands.
        dicPrm.Add("オプション\オプション", "機能選択,機能選択(&O), ;" & _
                    "画面設定,画面設定(&K), ")
        dicPrm.Add("オプション\オプション\機能選択", "詳細画面の表示機能を利用する,詳細画面の表示機能を利用する, ;" & _
        "選択写真表示画面機能を利用する,選択(写真)表示ウィンドウ機能を利用する,")
        dicPrm.Add("オプション\オプション\画面設定", "ユーザー初期値に戻す,ユーザー初期値に戻す, ;" & _
        "システム初期値に戻す,システム初期値に戻す, ;" & _
        "ユーザー初期値に保存,ユーザー初期値に保存(&S),Save_FloppyDisk")

    End Sub


    Private Sub frmTreeview_Syokika_yuser()


        Dim skControl As New SkClasses.Win.SkWinControls.skControls


        ' Copies the user default (C) into the working settings and applies it immediately.
        My.Settings.FX_Cal_Prm = My.Settings.C_FX_Cal_Prm
        My.Settings.Save()
        frmTreeview_SetControl(My.Settings.FX_Cal_Prm)
        MessageBox.Show("ユーザー初期値設定に戻しました。")

    End Sub

    Private Sub frmTreeview_Syokika_system()

        Dim skControl As New SkClasses.Win.SkWinControls.skControls

        ' Copies the system default (A) into the working settings and applies it.
        My.Settings.FX_Cal_Prm = My.Settings.A_FX_Cal_Prm
        My.Settings.Save()
        frmTreeview_SetControl(My.Settings.FX_Cal_Prm)
        MessageBox.Show("システム初期値設定に戻しました。")

    End Sub

    Private Sub frmTreeview_SyokitiHozon()

        Dim skControl As New SkClasses.Win.SkWinControls.skControls
        ' Serialises the current layout on top of the working string and stores the result as both
        ' the working value and the user default (C). The system default (A) is left alone.
        Dim str As String = skControl.getControlPrm(Me, My.Settings.FX_Cal_Prm, m_dicPrm)

        My.Settings.FX_Cal_Prm = str
        My.Settings.C_FX_Cal_Prm = str
        My.Settings.Save()

        MessageBox.Show(" 現在の設定をユーザー初期値にしました。")

    End Sub

    ''' <summary>
    ''' Saved settings are records separated by CRLF TAB CRLF. Each record is "key TAB TAB value".
    ''' For example, "K1\t\tV1" + CRLF TAB CRLF + "K2\t\tV2" yields two entries. Nothing is applied
    ''' if the separator is missing.
    ''' </summary>
    Private Sub frmTreeview_SetControl(ByVal strSetting As String)

        Dim skControl As New SkClasses.Win.SkWinControls.skControls

        Dim dictParam1 As New Dictionary(Of String, String)

        ' The separator test reads My.Settings.FX_Cal_Prm while the split uses strSetting; every
        ' caller passes FX_Cal_Prm.
        If InStr(My.Settings.FX_Cal_Prm, vbCrLf & vbTab & vbCrLf) <> 0 Then
            Dim strDic() As String = Split(strSetting, vbCrLf & vbTab & vbCrLf)
            Dim intI As Integer
            For intI = 0 To strDic.Count - 1
                Dim str1 As String = Split(strDic(intI), vbTab & vbTab)(1)
                ' For the tree record, only the part before the first ";" is kept.
                If Split(strDic(intI), vbTab & vbTab)(0).Trim.ToLower = "FX_frmTreeview_GI\TreeView1".ToLower Then
                    str1 = Split(str1, ";")(0)


                End If

                ' A key that appears twice in the saved string makes Add throw.
                dictParam1.Add(Split(strDic(intI), vbTab & vbTab)(0), str1)

            Next

            ' Applies control properties first. setOtherParameter then returns, in dicL, the keys
            ' that are not control properties; the loop below handles those.
            skControl.setControlPrm(Me, dictParam1)

            Dim dicL As New Dictionary(Of String, String)
            skControl.setOtherParameter(Me, dictParam1, dicL)

            For Each sKey As KeyValuePair(Of String, String) In dicL
                ' Both the key and the case labels are lowercased, so keys match regardless of
                ' case.
                Select Case sKey.Key.ToLower
                    ' Keeps the context-menu copy and the menu-bar copy of "詳細表示する" in step with
                    ' the saved value.
                    Case "サムネイル写真詳細"
                        m_dicPrm.Item("サムネイル写真詳細") = sKey.Value
                        Dim tms1 As ToolStripMenuItem = ContextMenuStripFLP.Items("詳細表示")
                        Dim tms2 As ToolStripMenuItem = tms1.DropDownItems("詳細表示する")
                        Dim tms3 As ToolStripMenuItem = MenuStrip1.Items("詳細表示")
                        Dim tms4 As ToolStripMenuItem = tms3.DropDownItems("詳細表示する")

                        If sKey.Value = "表示" Then
                            tms2.Checked = True
                            tms4.Checked = True
                        Else
                            tms2.Checked = False
                            tms4.Checked = False
                        End If
                    Case "frmTreeviewCalSub_Top".ToLower
                        ' Values are strings here and are converted implicitly to the integer
                        ' properties.
                        frmTVCalsSub.Top = sKey.Value
                    Case "frmTreeviewCalSub_Left".ToLower
                        frmTVCalsSub.Left = sKey.Value
                    Case "frmTreeviewCalSub_Height".ToLower
                        frmTVCalsSub.Height = sKey.Value
                    Case "frmTreeviewCalSub_Widtn".ToLower
                        frmTVCalsSub.Width = sKey.Value
                    Case "frmTreeviewCalSub_スプリット位置率".ToLower
                        If m_dicPrm.ContainsKey(sKey.Key) Then
                            m_dicPrm(sKey.Key) = sKey.Value
                        Else
                            m_dicPrm.Add(sKey.Key, sKey.Value)
                        End If
                        ' The saved split ratio is applied to the detail window through its own
                        ' setter.
                        frmTVCalsSub.setSplitDistance(sKey.Value)
                    Case "frmTreeviewCalsSelected_Top".ToLower
                        frmTVCalsSelected.Top = sKey.Value
                    Case "frmTreeviewCalsSelected_Left".ToLower
                        frmTVCalsSelected.Left = sKey.Value
                    Case "frmTreeviewCalsSelected_Height".ToLower
                        frmTVCalsSelected.Height = sKey.Value
                    Case "frmTreeviewCalsSelected_Widtn".ToLower
                        frmTVCalsSelected.Width = sKey.Value

                End Select


                ' For search-target keys ("検索対象\name"), the value is stored in both dictionaries
                ' and the check marks on both menu copies are set. A saved name with no matching
                ' menu item (a field no longer in T_Hanyo) sets no check mark.
                If InStr(sKey.Key.ToLower, "検索対象\") <> 0 Then
                    If m_dicTVKensaku.ContainsKey(sKey.Key) Then
                        m_dicTVKensaku(sKey.Key) = sKey.Value
                    Else
                        m_dicTVKensaku.Add(sKey.Key, sKey.Value)
                    End If

                    If m_dicPrm.ContainsKey(sKey.Key.ToLower) Then
                        m_dicPrm(sKey.Key.ToLower) = sKey.Value
                    Else
                        m_dicPrm.Add(sKey.Key.ToLower, sKey.Value)
                    End If
                    Dim tms1 As ToolStripMenuItem = ContextMenuStripTRVNode.Items("検索対象")
                    Dim tms2 As ToolStripMenuItem = tms1.DropDownItems(Replace(sKey.Key, "検索対象\", ""))
                    If tms2 IsNot Nothing Then
                        If sKey.Value = "対象" Then
                            tms2.Checked = True
                        Else
                            tms2.Checked = False
                        End If
                        Dim tms3 As ToolStripMenuItem = MenuStrip1.Items("検索対象")
                        Dim tms4 As ToolStripMenuItem = tms3.DropDownItems(Replace(sKey.Key, "検索対象\", ""))
                        If sKey.Value = "対象" Then
                            tms4.Checked = True
                        Else
                            tms4.Checked = False
                        End If
                    End If
                End If

                ' Feature toggles are checked when their value is "利用する". pnlSub is forced visible
                ' here, and pnlSub_visible after the loop decides the final visibility.
                Select Case sKey.Key
                    Case "詳細画面の表示機能を利用する", "選択写真表示画面機能を利用する"

                        If m_dicPrm.ContainsKey(sKey.Key.ToLower) Then
                            m_dicPrm(sKey.Key.ToLower) = sKey.Value
                        Else
                            m_dicPrm.Add(sKey.Key.ToLower, sKey.Value)
                        End If

                        Dim tms1 As ToolStripMenuItem = MenuStrip1.Items("オプション")
                        Dim tms11 As ToolStripMenuItem = tms1.DropDownItems("機能選択")
                        Dim tms2 As ToolStripMenuItem = tms11.DropDownItems("詳細画面の表示機能を利用する")
                        Dim tms3 As ToolStripMenuItem = tms11.DropDownItems("選択写真表示画面機能を利用する")

                        If sKey.Key = "詳細画面の表示機能を利用する" Then
                            tms2.Checked = "利用する" = sKey.Value
                            If tms2.Checked = True Then
                                Me.pnlSub.Visible = True
                            End If
                        End If
                        If sKey.Key = "選択写真表示画面機能を利用する" Then
                            tms3.Checked = "利用する" = sKey.Value
                            If tms3.Checked = True Then
                                Me.pnlSub.Visible = True
                            End If

                        End If

                End Select

            Next

            ' Recomputes which sub-window check boxes are shown once all toggles are applied.
            pnlSub_visible()

        End If


    End Sub
    ''' <summary>
    ''' Copies the current geometry of the two child windows into m_dicPrm just before saving. Each
    ''' value overwrites its key when the key exists and is added otherwise.
    ''' </summary>
    Private Sub setOtherPrm(ByRef dicPrm As Dictionary(Of String, String))


        If dicPrm.ContainsKey("frmTreeviewCalSub_スプリット位置率") Then
            m_dicPrm.Item("frmTreeviewCalSub_スプリット位置率") = frmTVCalsSub.getSplitDistance
        Else
            m_dicPrm.Add("frmTreeviewCalSub_Top", frmTVCalsSub.Top)
        End If

        If dicPrm.ContainsKey("frmTreeviewCalSub_Top") Then
            m_dicPrm.Item("frmTreeviewCalSub_Top") = frmTVCalsSub.Top
        Else
            m_dicPrm.Add("frmTreeviewCalSub_Top", frmTVCalsSub.Top)
        End If
        If dicPrm.ContainsKey("frmTreeviewCalSub_Left") Then
            m_dicPrm.Item("frmTreeviewCalSub_Left") = frmTVCalsSub.Left
        Else
            m_dicPrm.Add("frmTreeviewCalSub_Left", frmTVCalsSub.Left)
        End If
        If dicPrm.ContainsKey("frmTreeviewCalSub_Height") Then
            m_dicPrm.Item("frmTreeviewCalSub_Height") = frmTVCalsSub.Height
        Else
            m_dicPrm.Add("frmTreeviewCalSub_Height", frmTVCalsSub.Height)
        End If
        If dicPrm.ContainsKey("frmTreeviewCalSub_Widtn") Then
            m_dicPrm.Item("frmTreeviewCalSub_Widtn") = frmTVCalsSub.Width
        Else
            m_dicPrm.Add("frmTreeviewCalSub_Widtn", frmTVCalsSub.Width)
        End If

        If dicPrm.ContainsKey("frmTreeviewCalsSelected_Top") Then
            m_dicPrm.Item("frmTreeviewCalsSelected_Top") = frmTVCalsSelected.Top
        Else
            m_dicPrm.Add("frmTreeviewCalsSelected_Top", frmTVCalsSelected.Top)
        End If
        If dicPrm.ContainsKey("frmTreeviewCalsSelected_Left") Then
            m_dicPrm.Item("frmTreeviewCalsSelected_Left") = frmTVCalsSelected.Left
        Else
            m_dicPrm.Add("frmTreeviewCalsSelected_Left", frmTVCalsSelected.Left)
        End If
        If dicPrm.ContainsKey("frmTreeviewCalsSelected_Height") Then
            m_dicPrm.Item("frmTreeviewCalsSelected_Height") = frmTVCalsSelected.Height
        Else
            m_dicPrm.Add("frmTreeviewCalsSelected_Height", frmTVCalsSelected.Height)
        End If
        If dicPrm.ContainsKey("frmTreeviewCalsSelected_Widtn") Then
            m_dicPrm.Item("frmTreeviewCalsSelected_Widtn") = frmTVCalsSelected.Width
        Else
            m_dicPrm.Add("frmTreeviewCalsSelected_Widtn", frmTVCalsSelected.Width)
        End If

    End Sub


    Public Sub InitializeListView()

        ' 行全体を選択するようにする
        ListView1.FullRowSelect = True
        ' グリッド線を表示する
        ListView1.GridLines = True
        ' 項目をソートする
        ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending

        ' View をレポートに変更
        Me.ListView1.View = View.Details
        ' Two columns, 項目 at 100 px and 内容 at 200 px. Ascending sort orders the rows by the 項目
        ' text.
        Dim col As New ColumnHeader(), ch As New ColumnHeader() ' 列全体を表す ColumnHeader オブジェクトを生成
        col.Text = "項目"
        col.Width = 100
        ch.Text = "内容"
        ch.Width = 200
        Dim headers() As ColumnHeader = {col, ch} ' 生成した ColumnHeader オブジェクト配列の生成
        Me.ListView1.Columns.AddRange(headers)        ' ColumnHeader オブジェクト配列をListViewコントロールに追加


    End Sub

    '   V   初期設定項目
    Public Sub setContextMenuAdd(ByRef dicPrm As Dictionary(Of String, String), ByVal ImageList1 As ImageList)

        ' Form, tree and thumbnail panel get their default menus. TreeView1_MouseUp later swaps
        ' the tree's menu between the node menu and the blank-area menu.
        Me.ContextMenuStrip = Me.ContextMenuStripForm
        Me.TreeView1.ContextMenuStrip = Me.ContextMenuStripTRV
        Me.flpPhoto.ContextMenuStrip = Me.ContextMenuStripFLP

        ' All strips share two handlers. ItemClicked passes the strip's Name to SelectMenuStrip as
        ' the menu key, and Opening lets the tree-search strips refuse to open.
        AddHandler ContextMenuStripForm.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripForm.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripForm.Name = "フォーム"
        AddHandler ContextMenuStripGRVMeisai.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripGRVMeisai.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripGRVMeisai.Name = "グリッド明細"
        AddHandler ContextMenuStripGRVRetuTitle.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripGRVRetuTitle.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripGRVRetuTitle.Name = "グリッド列"
        AddHandler ContextMenuStripGRVGyoTitle.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripGRVGyoTitle.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripGRVGyoTitle.Name = "グリッド行"
        AddHandler ContextMenuStripTRV.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripTRV.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripTRV.Name = "ツリー"
        AddHandler ContextMenuStripTRVKensaku.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripTRVKensaku.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripTRVKensaku.Name = "ツリー検索"
        AddHandler ContextMenuStripTRVKensakuM.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripTRVKensakuM.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripTRVKensakuM.Name = "ツリー検索"
        AddHandler ContextMenuStripTRVNode.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripTRVNode.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripTRVNode.Name = "ツリーノード"
        AddHandler ContextMenuStripFLP.ItemClicked, AddressOf ContextMenuStrip_ItemClicked
        AddHandler ContextMenuStripFLP.Opening, AddressOf ContextMenuStrip_Opening
        Me.ContextMenuStripFLP.Name = "フローレイアウトパネル"

        ' Builds the tree-search submenu for the node menu. The text box is item 0, and 次へ and 前へ
        ' are added as items 1 and 2, so the names are assigned by index and depend on that order.
        ' Enter in the box runs TRVitemKensakuText_KeyDown.
        Dim tsI As New ToolStripMenuItem
        Dim tmsI1 As ToolStripMenuItem
        Dim strDicKey As String
        Dim strDic As String
        Dim TSB_File As ToolStripTextBox = New ToolStripTextBox
        AddHandler TSB_File.KeyDown, AddressOf TRVitemKensakuText_KeyDown
        TSB_File.Text = "ここに検索文字を入力"


        tsI.Text = "ツリー検索文字列"
        Me.ContextMenuStripTRVKensaku.Items.Add(TSB_File)
        ' Making the named strip the drop-down routes clicks on 次へ and 前へ through its ItemClicked
        ' handler under "ツリー検索".
        tsI.DropDown = Me.ContextMenuStripTRVKensaku
        tsI.DropDownItems.Add("次へ(&N)")
        tsI.DropDownItems.Item(1).Name = "次へ"
        tsI.DropDownItems.Add("前へ(&)")
        tsI.DropDownItems.Item(2).Name = "前へ"
        Me.ContextMenuStripTRVNode.Items.Add(tsI)
        ' Next and previous stay hidden until a search finds at least one hit.
        Me.ContextMenuStripTRVKensaku.Items.Item("次へ").Visible = False
        Me.ContextMenuStripTRVKensaku.Items.Item("前へ").Visible = False
        ' A second, independent copy of the search submenu for the menu bar, built in the same
        ' index order.
        tmsI1 = New ToolStripMenuItem
        Dim TSB_File1 As ToolStripTextBox = New ToolStripTextBox
        AddHandler TSB_File1.KeyDown, AddressOf TRVitemKensakuText_KeyDown
        TSB_File1.Text = "ここに検索文字を入力"

        tmsI1.Text = "ツリー検索文字列"
        Me.ContextMenuStripTRVKensakuM.Items.Add(TSB_File1)
        tmsI1.DropDown = Me.ContextMenuStripTRVKensakuM
        tmsI1.DropDownItems.Add("次へ(&N)")
        tmsI1.DropDownItems.Item(1).Name = "次へ"
        tmsI1.DropDownItems.Add("前へ(&B)")
        tmsI1.DropDownItems.Item(2).Name = "前へ"

        Me.ContextMenuStripTRVKensakuM.Items.Item("次へ").Available = False
        Me.ContextMenuStripTRVKensakuM.Items.Item("前へ").Available = False

        strDicKey = ""
        strDic = ""


        ' The order of the calls below decides the order of the menu bar: ファイル, the ツリーノード entries
        ' (階層, 検索対象), the search box, 詳細表示, then オプション. The tree-node and panel menus exist twice,
        ' as separate item objects with the same names, which is why their check marks are always
        ' set on both copies.
        If dicPrm.ContainsKey("ツリーノード") Then
            strDicKey = "ツリーノード"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripTRVNode, strDicKey, strDic, dicPrm, ImageList1)
        End If


        If dicPrm.ContainsKey("フォーム") Then
            strDicKey = "フォーム"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripForm, strDicKey, strDic, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("グリッド明細") Then
            strDicKey = "グリッド明細"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripGRVMeisai, strDicKey, strDic, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("グリッド列") Then
            strDicKey = "グリッド列"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripGRVRetuTitle, strDicKey, strDic, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("グリッド行") Then
            strDicKey = "グリッド行"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripGRVGyoTitle, strDicKey, strDic, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("ツリー") Then
            strDicKey = "ツリー"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripTRV, strDicKey, strDic, dicPrm, ImageList1)
        End If
        If dicPrm.ContainsKey("フローレイアウトパネル") Then
            strDicKey = "フローレイアウトパネル"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.ContextMenuStripFLP, strDicKey, strDic, dicPrm, ImageList1)
            Me.ContextMenuStripFLP.ShowCheckMargin = True  '  チェックできるようにする

        End If

        If dicPrm.ContainsKey("ファイル") Then
            strDicKey = "ファイル"
            strDic = dicPrm.Item(strDicKey)
            ' MenuStrip1 is passed where a context strip is expected. This works because
            ' setContextMenuAddSub takes the strip as a late-bound Object.
            setContextMenuAddSub(Me.MenuStrip1, strDicKey, strDic, dicPrm, ImageList1)
        End If

        If dicPrm.ContainsKey("ツリーノード") Then
            strDicKey = "ツリーノード"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.MenuStrip1, strDicKey, strDic, dicPrm, ImageList1)
        End If
        Me.MenuStrip1.Items.Add(tmsI1)

        If dicPrm.ContainsKey("フローレイアウトパネル") Then
            strDicKey = "フローレイアウトパネル"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.MenuStrip1, strDicKey, strDic, dicPrm, ImageList1)
            Me.ContextMenuStripFLP.ShowCheckMargin = True  '  チェックできるようにする
        End If



        If dicPrm.ContainsKey("フォーム") Then
            strDicKey = "フォーム"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.MenuStrip1, strDicKey, strDic, dicPrm, ImageList1)
        End If

        If dicPrm.ContainsKey("オプション") Then
            strDicKey = "オプション"
            strDic = dicPrm.Item(strDicKey)
            setContextMenuAddSub(Me.MenuStrip1, strDicKey, strDic, dicPrm, ImageList1)
        End If

        If dicPrm.ContainsKey("データセットの表示列名") Then
            strGRVSeparateHyojiRetu = dicPrm.Item("データセットの表示列名")
        End If

    End Sub

    '   V   初期設定項目
    Private Sub setContextMenuAddSub(ByRef contextM As Object, ByVal strDicKey As String, ByVal strDic As String, ByVal dic As Dictionary(Of String, String), ByVal ImageList1 As ImageList)

        ' Top-level entries get no Click handler of their own. Only nested entries built by
        ' setContextMenuAddSubItem do. Every entry needs three comma-separated fields, or indexing
        ' strDicLs(2) fails.
        Dim strDic1() As String = Split(strDic, ";")
        Dim strDicL As String
        Dim strDicLs() As String
        For Each strDicL In strDic1
            strDicLs = Split(strDicL, ",")
            ' The index is captured before Add, so it points at the new item when the item is
            ' named.
            Dim int_ As Integer = contextM.Items.Count
            contextM.Items.Add(strDicLs(1), ImageList1.Images(strDicLs(2)))
            contextM.Items(int_).Name = strDicLs(0)
            If dic.ContainsKey(strDicKey & "\" & strDicLs(0)) Then
                setContextMenuAddSubItem(contextM.Items(int_), strDicKey & "\" & strDicLs(0), dic.Item(strDicKey & "\" & strDicLs(0)), dic, ImageList1)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recursive. Every nested item gets ToolStripMenuItem_Click, including items that have their
    ''' own children, and its children are added when the dictionary has a key for its path.
    ''' </summary>
    Private Sub setContextMenuAddSubItem(ByRef TSI As ToolStripMenuItem, ByVal strDicKey As String, ByVal strDic As String, ByVal dic As Dictionary(Of String, String), ByVal ImageList1 As ImageList)
        Dim strDic1() As String = Split(strDic, ";")
        Dim strDicL As String
        Dim strDicLs() As String
        For Each strDicL In strDic1
            strDicLs = Split(strDicL, ",")

            Dim int_ As Integer = TSI.DropDownItems.Count
            TSI.DropDownItems.Add(strDicLs(1), ImageList1.Images(strDicLs(2)))
            TSI.DropDownItems.Item(int_).Name = strDicLs(0)
            AddHandler TSI.DropDownItems.Item(int_).Click, AddressOf ToolStripMenuItem_Click

            If dic.ContainsKey(strDicKey & "\" & strDicLs(0)) Then
                setContextMenuAddSubItem(TSI.DropDownItems.Item(int_), strDicKey & "\" & strDicLs(0), dic.Item(strDicKey & "\" & strDicLs(0)), dic, ImageList1)
            End If
        Next

    End Sub


    Private Sub setKensakutaisyo(ByVal strKeiretu As String, ByVal strKubun As String, ByRef dicPrm As Dictionary(Of String, String))


        '   V   実行部
        Dim T_HanyoTableAdapter As New T_HanyoDataSetTableAdapters.T_HanyoTableAdapter
        Dim T_Hanyo_DS As New T_HanyoDataSet
        ' Loads the rows for the given series and category. Each row adds a search field keyed by
        ' name2, with its name as the title followed by its biko parameters, directly into
        ' m_dicTVKensaku.
        T_HanyoTableAdapter.FillBy_Kubun(T_Hanyo_DS.T_Hanyo, strKeiretu, strKubun)
        Dim rowItem
        For Each rowItem In T_Hanyo_DS.T_Hanyo.Rows
            m_dicTVKensaku.Add(rowItem.name2, "title=" & rowItem.name & ";" & rowItem.biko)
        Next

        '   A   実行部

    End Sub
    '   A   初期設定項目（コンテキストメニュー）

    Private Sub getCBX(ByRef dicPrm As Dictionary(Of String, String))

        ' Flags are stored as lowercase "true"/"false". The set is built once for the
        ' selected-photos window and then rebuilt, so the caller always receives a fresh copy
        ' whatever setCBX did to the first one.
        dicPrm.Clear()
        dicPrm.Add("下位階層すべて", LCase(CheckHyojiSubFolder.Checked.ToString))
        dicPrm.Add("参考図も表示", LCase(CheckHyojiSankozu.Checked.ToString))
        dicPrm.Add("選択写真のみ表示", LCase(CheckHyojiSelected.Checked.ToString))
        dicPrm.Add("代表写真のみ表示", LCase(CheckHyojiDaihyo.Checked.ToString))

        Me.frmTVCalsSelected.setCBX(dicPrm)

        dicPrm.Clear()
        dicPrm.Add("下位階層すべて", LCase(CheckHyojiSubFolder.Checked.ToString))
        dicPrm.Add("参考図も表示", LCase(CheckHyojiSankozu.Checked.ToString))
        dicPrm.Add("選択写真のみ表示", LCase(CheckHyojiSelected.Checked.ToString))
        dicPrm.Add("代表写真のみ表示", LCase(CheckHyojiDaihyo.Checked.ToString))

    End Sub

    Private Sub getCBX_heck(ByRef dicPrm As Dictionary(Of String, String))
        ' チェックボックスの初期値

        dicPrm.Clear()
        ' Tells TreeView1AfterCheck which photos a tree check should select: representative,
        ' submission-frequency or all. The three check-box handlers keep at least one of them on.
        dicPrm.Add("代表写真にチェック", LCase(cbxDaihyoCheck.Checked.ToString))
        dicPrm.Add("提出頻度写真にチェック", LCase(cbx提出頻度写真Check.Checked.ToString))
        dicPrm.Add("全写真にチェック", LCase(cbxAllCheck.Checked.ToString))

    End Sub
    Private Sub flpPhoto_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles flpPhoto.Resize

        ' main sets this flag to False once setup is done, so resizes during setup do not trigger
        ' a re-layout.
        If skTVCC.m_bolResizeF = False Then

            Dim dicPrm1 As New Dictionary(Of String, String)

            getCBX(dicPrm1)

            skTVCC.CtlResize(dicPrm1, skTVCC.m_strYoso, skTVCC.m_dicYosoKey, TreeView1, flpPhoto, VScroll1, skTVCC.m_SNwind, m_strRootPath)
        End If
    End Sub

    ''' <summary>
    ''' Slot index = intKaishi + intTemp, and the loop is inclusive, so intSu + 1 slots are wired.
    ''' For example, intKaishi 0 and intSu 24 give slots 0 to 24. CtlHairetu looks up a control by
    ''' base name and slot.
    ''' </summary>
    Private Sub AddHandl(ByRef intKaishi As Integer, ByRef intSu As Integer)
        Dim PButton1 As Button
        Dim PCheck1 As CheckBox
        Dim PCheck2 As CheckBox
        Dim PImage1 As PictureBox
        Dim PText1 As TextBox
        Dim PHozon As Integer
        Dim intTemp As Integer

        'リサイズ時の再構築

        For intTemp = 0 To intSu

            PHozon = intTemp + intKaishi ' 表示する横の数

            PImage1 = skTVCC.CtlHairetu("PImage1", PHozon)
            AddHandler PImage1.MouseDown, AddressOf PictureBox1_MouseDown
            AddHandler PImage1.MouseUp, AddressOf PictureBox1_MouseUp
            AddHandler PImage1.MouseHover, AddressOf PictureBox1_MouseHover

            PButton1 = skTVCC.CtlHairetu("Pbutton1", PHozon)
            AddHandler PButton1.Click, AddressOf Pbutton1_click

            PText1 = skTVCC.CtlHairetu("PText1", PHozon)
            ' The text box and both check boxes are wired to Click rather than to their change
            ' events, so changes made in code do not reach these handlers.
            AddHandler PText1.Click, AddressOf PText1_TextChanged

            PCheck1 = skTVCC.CtlHairetu("PCheck1", PHozon)
            AddHandler PCheck1.Click, AddressOf PCheck1_CheckedChanged

            PCheck2 = skTVCC.CtlHairetu("PCheck2", PHozon)
            AddHandler PCheck2.Click, AddressOf PCheck2_CheckedChanged

        Next


    End Sub

    Private Sub PText1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' The slot number is the last six characters of the control name converted to Integer; a
        ' name ending in "000012" gives 12.
        Dim intTemp As Integer = sender.name.Substring(Len(sender.name) - 6)
        If m_intEventF = 1 Then
            Exit Sub
        End If

        m_intEventF = 1

        Dim AYoko, ATate, AHiduke As Integer
        Dim Scp1 As New VScrollBar ' スクロールバー


        skTVCC.getContoRol(intTemp, AYoko, ATate, AHiduke)
        m_intEventF = 0

    End Sub

    Private Sub Pbutton1_click(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim intTemp As Integer = sender.name.Substring(Len(sender.name) - 6)
        If m_intEventF = 1 Then
            Exit Sub
        End If

        m_intEventF = 1




        Dim AYoko, ATate, AHiduke As Integer

        skTVCC.getContoRol(intTemp, AYoko, ATate, AHiduke)
        m_intEventF = 0

    End Sub

    Private Sub PCheck1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim intTemp As Integer = sender.name.Substring(Len(sender.name) - 6)


        If m_intEventF = 1 Then
            Exit Sub
        End If

        m_intEventF = 1


        Dim AYoko, ATate, AHiduke As Integer

        skTVCC.getContoRol(intTemp, AYoko, ATate, AHiduke)
        m_intEventF = 0

    End Sub
    ''' <summary>
    ''' Handles a user click on a thumbnail's check box: it updates the data row, mirrors the change
    ''' onto the matching tree node and redraws the selected-photos window.
    ''' </summary>
    Private Sub PCheck2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim intTemp As Integer = sender.name.Substring(Len(sender.name) - 6)
        If m_intEventF = 1 Then
            Exit Sub
        End If

        m_intEventF = 1
        Dim AYoko, ATate, AHiduke As Integer

        Dim dicPrm1 As Dictionary(Of String, String)
        Dim TNR As Windows.Forms.TreeNode

        Dim strKey As String
        skTVCC.getContoRol(intTemp, AYoko, ATate, AHiduke)
        ' getContoRol supplies the columns per page (AYoko). The scroll value counts page rows
        ' from 1.
        skTVCC.DBUpdate(TreeView1, skTVCC.m_strYoso, VScroll1, intTemp, AYoko)
        ' Row in m_strYoso = (scroll value - 1) × columns + slot. For example, value 3, 4 columns
        ' and slot 2 give row 10. Column 0 of that row is the key getNodePosition searches for.
        strKey = skTVCC.m_strYoso((VScroll1.Value - 1) * AYoko + intTemp, 0)
        TNR = skTV.getNodePosition(TreeView1.Nodes(0), strKey)

        dicPrm1 = New Dictionary(Of String, String)

        getCBX_heck(dicPrm1)


        ' Propagates the check with the same target flags (representative, frequency, all) that a
        ' tree check uses.
        skTVCC.TreeView1AfterCheck(VScroll1, AYoko, ATate, TNR, m_strRootPath, dicPrm1)

        Call Saihyoji_selected(TreeView1.SelectedNode, m_strRootPath)

        m_intEventF = 0

    End Sub

    Private Sub TreeView1_AfterCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterCheck


        ' A check change made while the flag is 1 returns here, so only a user's own check reaches
        ' TreeView1AfterCheck.
        If m_intEventF = 1 Then
            Exit Sub
        End If

        m_intEventF = 1


        Dim dicPrm1 As New Dictionary(Of String, String)

        getCBX_heck(dicPrm1)


        ' Uses the main grid's columns and rows, then redraws both grids and re-binds the
        ' selected-photos window to the tree.
        skTVCC.TreeView1AfterCheck(VScroll1, skTVCC.m_SNwind.intYoko, skTVCC.m_SNwind.intTate, e.Node, m_strRootPath, dicPrm1)

        Call Saihyoji(TreeView1.SelectedNode, m_strRootPath)

        Me.frmTVCalsSelected.setTreeviewSelectedNode(TreeView1)
        m_intEventF = 0

    End Sub

    Private Sub TreeView1_BeforeCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeCheck

    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        ' Re-enables the tree, which may still be disabled by the click lock. Setting the flag to
        ' 0 at the end also ends the setup guard held since main.
        TreeView1.Enabled = True
        m_intEventF = 1
        frmTVCalsSelected.setTreeviewSelectedNode(TreeView1)


        Call Saihyoji(e.Node, m_strRootPath)
        e.Node.Expand()
        m_intEventF = 0
    End Sub

    ''' <summary>
    ''' Redraws the main grid for the node with the current display flags, then redraws the
    ''' selected-photos grid for the same node.
    ''' </summary>
    Private Sub Saihyoji(ByVal NodeX As Windows.Forms.TreeNode, ByVal strRootPath As String)

        Dim dicPrm1 As New Dictionary(Of String, String)

        getCBX(dicPrm1)
        skTVCC.TreeView1AfterSelect(TreeView1, NodeX, dicPrm1, flpPhoto, skTVCC.m_strYoso, skTVCC.m_dicYosoKey, skTVCC.m_SNwind, VScroll1, strRootPath)
        Call Saihyoji_selected(NodeX, strRootPath)


    End Sub
    Private Sub Saihyoji_selected(ByVal NodeX As Windows.Forms.TreeNode, ByVal strRootPath As String)

        ' Keeps the selected-photos window on the same node as the main tree.
        Me.frmTVCalsSelected.TreeView1.SelectedNode = TreeView1.SelectedNode
        Dim dicPrm1 As New Dictionary(Of String, String)


        ' Subfolders and "selected only" are forced on, so this grid shows every checked photo
        ' under the node whatever the main check boxes say. The reference-drawing and
        ' representative flags follow the main form.
        dicPrm1.Add("下位階層すべて", "true")
        dicPrm1.Add("参考図も表示", LCase(CheckHyojiSankozu.Checked.ToString))
        dicPrm1.Add("選択写真のみ表示", "true")
        dicPrm1.Add("代表写真のみ表示", LCase(CheckHyojiDaihyo.Checked.ToString))


        skTVCC.TreeView1AfterSelect(TreeView1, NodeX, dicPrm1, frmTVCalsSelected.flpSelected, skTVCC.m_strYoso_selected, skTVCC.m_dicYosoKey_Selected, skTVCC.m_SNwind_Selected, frmTVCalsSelected.VScroll1, m_strRootPath)

        frmTVCalsSelected.setstryoso(skTVCC.m_strYoso_selected)

    End Sub

    Private Sub VScroll_Scroll1(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScroll1.Scroll


        Dim ListView As New TreeView
        ListView = TreeView1

        Dim scr As ScrollBar = sender

        ' Highlights the tree nodes for the rows now on screen.
        skTVCC.TreeviewSelectColorChange(scr, TreeView1, skTVCC.m_strYoso)


        ' Shows the first photo of the page, using the same row formula as PCheck2: (value - 1) ×
        ' columns.
        lblScroll.Text = skTVCC.m_strYoso((scr.Value - 1) * skTVCC.m_SNwind.intYoko, 1) & vbCrLf & skTVCC.m_strYoso((scr.Value - 1) * skTVCC.m_SNwind.intYoko, 0)

    End Sub

    Private Sub VScroll1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScroll1.ValueChanged

        ' Loads the photos for the new scroll position into the main grid's existing controls.
        skTVCC.VScrollValueChanged(TreeView1, flpPhoto, VScroll1, skTVCC.m_strYoso, skTVCC.m_intHyojiS, skTVCC.m_SNwind, m_strRootPath)

    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Nothing to do when the detail window is hidden and the hover popup is off.
        If Not frmTVCalsSub.Visible And Not m_dicPrm.Item("サムネイル写真詳細") = "表示" Then
            Exit Sub
        End If
        m_dicPrm.Item("frmTreeviewCalSub_スプリット位置率") = frmTVCalsSub.getSplitDistance


        Dim intI As Integer = sender.name.Substring(Len(sender.name) - 6)
        Dim AYoko, ATate, AHiduke As Integer
        Dim intXX As Integer
        Dim number As Integer


        skTVCC.getContoRol(intI, AYoko, ATate, AHiduke)

        ' Hovering the same control again does nothing. The stored hash is compared as a string
        ' and reset to -1 by flpPhoto_MouseLeave.
        If skTVCC.m_strindexOld = sender.GetHashCode().ToString Then

            Exit Sub
        End If
        skTVCC.m_strindexOld = sender.GetHashCode()
        '   V   一覧表示
        If m_dicPrm.Item("サムネイル写真詳細") = "表示" Then

            FLPPhotoSyosai.Width = 310
            FLPPhotoSyosai.Height = 300

            ' Column = slot Mod columns. The popup opens to the right of the thumbnail except in
            ' the last two columns, where it opens to the left so it stays inside the panel. With
            ' 4 columns, columns 0 and 1 open right and 2 and 3 open left.
            intXX = intI Mod AYoko

            If intXX = 0 Then

                FLPPhotoSyosai.Left = SplitContainer1.Panel2.Left + skTVCC.CtlHairetu("PFrame1", intI).Left + skTVCC.CtlHairetu("PFrame1", intI).Width / 3

            ElseIf intXX = AYoko - 1 OrElse
                intXX = AYoko - 2 Then
                FLPPhotoSyosai.Left = SplitContainer1.Panel2.Left + skTVCC.CtlHairetu("PFrame1", intI).Left - FLPPhotoSyosai.Width + (skTVCC.CtlHairetu("PFrame1", intI).Width - skTVCC.CtlHairetu("PFrame1", intI).Width / 3)
            Else
                FLPPhotoSyosai.Left = SplitContainer1.Panel2.Left + skTVCC.CtlHairetu("PFrame1", intI).Left + skTVCC.CtlHairetu("PFrame1", intI).Width / 3
            End If

            ' Row = slot \ ATate. The popup goes below the thumbnail except when the row is ATate
            ' - 1 or ATate - 2, where it goes above. With ATate 4, slot 5 (row 1) opens below and
            ' slot 9 (row 2) opens above.
            number = intI \ ATate

            If number = 0 Then
                FLPPhotoSyosai.Top = Me.SplitContainer1.Top + skTVCC.CtlHairetu("PFrame1", intI).Top + skTVCC.CtlHairetu("PFrame1", intI).Height
            ElseIf number = ATate - 1 OrElse
                number = ATate - 2 Then
                FLPPhotoSyosai.Top = Me.SplitContainer1.Top + skTVCC.CtlHairetu("PFrame1", intI).Top - FLPPhotoSyosai.Height
            Else
                FLPPhotoSyosai.Top = Me.SplitContainer1.Top + skTVCC.CtlHairetu("PFrame1", intI).Top + skTVCC.CtlHairetu("PFrame1", intI).Height
            End If

            ListView1.Width = FLPPhotoSyosai.Width
            ListView1.Height = FLPPhotoSyosai.Height
            FLPPhotoSyosai.Visible = True

            skTVCC.setZokuseiItiran(TreeView1, skTVCC.m_strYoso, VScroll1, ListView1, intI, AYoko)

        Else

            FLPPhotoSyosai.Visible = False

        End If


        ' The detail window's list is refilled on every hover, whether or not the popup is shown.
        skTVCC.getContoRol(intI, AYoko, ATate, AHiduke)
        skTVCC.setZokuseiItiran(TreeView1, skTVCC.m_strYoso, VScroll1, frmTVCalsSub.ListView1, intI, AYoko)

        Dim strStr As String

        ' A Tag ending in "_" marks a folder entry; any other non-empty Tag marks a photo.
        strStr = skTVCC.CtlHairetu("PImage1", intI).tag

        If strStr.Length > 0 Then

            ' 表示する(ListView.row)の設定
            If strStr.Substring(strStr.Length - 1, 1) = "_" Then
                'タグのフォルダー
                frmTVCalsSub.PimageKakudai.Visible = False
                frmTVCalsSub.GroupBox1.Visible = False

                If frmTVCalsSub.SplitContainer1.Tag = "image" Then

                End If

                ' For a folder entry, the image pane collapses to zero and the Tag is marked
                ' "noimage". For a photo, the saved split ratio is restored and the image is shown
                ' zoomed.
                frmTVCalsSub.SplitContainer1.SplitterDistance = 0
                frmTVCalsSub.SplitContainer1.Tag = "noimage"
            Else
                PImageKakudai.Image = sender.Image
                PImageKakudai.Visible = False
                frmTVCalsSub.setSplitDistance(m_dicPrm.Item("frmTreeviewCalSub_スプリット位置率"))
                frmTVCalsSub.SplitContainer1.Tag = "image"
                frmTVCalsSub.GroupBox1.Visible = True

                frmTVCalsSub.PimageKakudai.Visible = False
                frmTVCalsSub.PimageKakudai.SizeMode = PictureBoxSizeMode.Zoom
                frmTVCalsSub.PimageKakudai.Image = sender.Image
                frmTVCalsSub.PimageKakudai.Visible = True
                frmTVCalsSub.Picture2.SizeMode = PictureBoxSizeMode.Zoom
                frmTVCalsSub.Picture2.Image = sender.Image
                frmTVCalsSub.Picture2.Visible = False



            End If
        End If

    End Sub

    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Right button is left to the context menu.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Exit Sub
        End If
        Dim intI As Integer = sender.name.Substring(Len(sender.name) - 6)
        Dim strString As String = skTVCC.CtlHairetu("PImage1", intI).tag

        If strString.Length = 0 Then
            Exit Sub
        End If

        ' 表示する(ListView.row)の設定
        If strString.Substring(strString.Length - 1, 1) <> "_" Then
            Dim str1 As String = DirectCast(sender, PictureBox).Name
            PImageKakudai.Image = DirectCast(sender, PictureBox).Image

            PImageKakudai.Visible = False


            PImageKakudai.Top = Me.SplitContainer1.Top
            PImageKakudai.Height = SplitContainer1.Height
            PImageKakudai.Width = SplitContainer1.Width
            PImageKakudai.Left = SplitContainer1.Left

            PImageKakudai.BringToFront()
            PImageKakudai.SizeMode = PictureBoxSizeMode.Zoom
            PImageKakudai.Visible = True


        Else
            System.Diagnostics.Process.Start(strString.Substring(0, strString.Length - 1))

        End If

    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        PImageKakudai.Visible = False

    End Sub

    Private Sub flpPhoto_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles flpPhoto.MouseLeave
        FLPPhotoSyosai.Visible = False
        skTVCC.m_strindexOld = -1
    End Sub

    ''' <summary>
    ''' Wired to both check boxes, but it only reads cbxSubWindow. The detail window is kept TopMost
    ''' so it stays above this dialog.
    ''' </summary>
    Private Sub cbxSubWindow_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxSubWindow.CheckedChanged, cbxSelected.CheckedChanged

        If cbxSubWindow.Checked = True Then

            frmTVCalsSub.Visible = True
            frmTVCalsSub.TopMost = True


        Else
            frmTVCalsSub.Visible = False
        End If


    End Sub

    Private Sub cbxSelected_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbxSelected.CheckedChanged

        If cbxSelected.Checked = True Then

            frmTVCalsSelected.Visible = True
            frmTVCalsSelected.TopMost = True


        Else
            frmTVCalsSelected.Visible = False
        End If
    End Sub

    Private Sub TreeView1_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseDoubleClick

    End Sub

    Private Sub TreeView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.Click

        ' The first click disables the tree for 800 ms, and Timer1_Tick re-enables it. While the
        ' flag is 1, further clicks do not restart the lock.
        If m_intEventTreevieCheckF = 0 Then
            TreeView1.Enabled = False
            Timer1.Interval = 800

            Timer1.Enabled = True
            m_intEventTreevieCheckF = 1
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        TreeView1.Enabled = True
        m_intEventTreevieCheckF = 0
        Timer1.Enabled = False

    End Sub

    Private Sub TreeView1_AfterExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterExpand
        ' Expanding re-enables the tree at once and restarts the 800 ms timer, so the flag is
        ' cleared on the next tick.
        TreeView1.Enabled = True
        Timer1.Interval = 800

        Timer1.Enabled = True
        m_intEventTreevieCheckF = 1
    End Sub

    Private Sub TreeView1_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeExpand
        TreeView1.Enabled = True
        Timer1.Interval = 800

        Timer1.Enabled = True
        m_intEventTreevieCheckF = 1
    End Sub

    Private Sub TreeView1_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles TreeView1.BeforeSelect
        ' Selecting re-enables the tree and marks the lock as taken, so the click that caused the
        ' selection does not disable the tree.
        TreeView1.Enabled = True

        m_intEventTreevieCheckF = 1

    End Sub

    Private Sub CheckHyojiDaihyo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckHyojiDaihyo.CheckedChanged
        TreeView1.Enabled = True
        ' Each display-option box redraws both grids for the selected node under the guard, so the
        ' tree and check events this raises are ignored.
        m_intEventF = 1
        Call Saihyoji(TreeView1.SelectedNode, m_strRootPath)

        Dim dicPrm1 As New Dictionary(Of String, String)

        getCBX(dicPrm1)

        m_intEventF = 0

    End Sub

    Private Sub CheckHyojiSankozu_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckHyojiSankozu.CheckedChanged
        TreeView1.Enabled = True
        m_intEventF = 1
        Call Saihyoji(TreeView1.SelectedNode, m_strRootPath)

        m_intEventF = 0
    End Sub

    Private Sub CheckHyojiSelected_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckHyojiSelected.CheckedChanged
        TreeView1.Enabled = True

        m_intEventF = 1
        Call Saihyoji(TreeView1.SelectedNode, m_strRootPath)
        m_intEventF = 0


    End Sub


    Private Sub CheckHyojiSubFolder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckHyojiSubFolder.CheckedChanged
        TreeView1.Enabled = True
        m_intEventF = 1
        Call Saihyoji(TreeView1.SelectedNode, m_strRootPath)
        m_intEventF = 0

    End Sub

    Private Sub cbxMaisu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxMaisu.SelectedIndexChanged
        ' Ignored during setup and during other guarded updates.
        If m_intEventF = 1 Then
            Exit Sub
        End If

        TreeView1.Enabled = True
        m_intEventF = 1
        ' Re-reads the page size, resizes the scroll bar to the current number of items, rebuilds
        ' the grid controls and then reloads the node's photos into them.
        skTVCC.get_SNwind(skTVCC.m_SNwind, cbxMaisu, Me.Name.ToString, "表示枚数", 0)
        skTVCC.Scrollver_int(Me.VScroll1, skTVCC.m_SNwind, skTVCC.m_dicYosoKey.Count)

        Dim dicPrm1 As New Dictionary(Of String, String)

        getCBX(dicPrm1)
        skTVCC.CtlResize(dicPrm1, skTVCC.m_strYoso, skTVCC.m_dicYosoKey, TreeView1, Me.flpPhoto, Me.VScroll1, skTVCC.m_SNwind, m_strRootPath)

        Call Saihyoji(TreeView1.SelectedNode, m_strRootPath)
        m_intEventF = 0

    End Sub

    Private Sub cbxMaisu_selected_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxMaisu_selected.SelectedIndexChanged

        If m_intEventF = 1 Then
            Exit Sub
        End If
        TreeView1.Enabled = True
        m_intEventF = 1
        ' Same sequence as cbxMaisu for the selected-photos grid, using its own combo, its own
        ' state and its own scroll bar.
        frmTVCalsSelected.get_SNwind_Selected(skTVCC.m_SNwind_Selected, 1000, cbxMaisu_selected.Text)

        skTVCC.Scrollver_int(Me.frmTVCalsSelected.VScroll1, skTVCC.m_SNwind_Selected, skTVCC.m_dicYosoKey_Selected.Count)

        Dim dicPrm1 As New Dictionary(Of String, String)

        getCBX(dicPrm1)
        skTVCC.CtlResize(dicPrm1, skTVCC.m_strYoso_selected, skTVCC.m_dicYosoKey_Selected, TreeView1, Me.frmTVCalsSelected.flpSelected, Me.frmTVCalsSelected.VScroll1, skTVCC.m_SNwind_Selected, m_strRootPath)
        Call Saihyoji_selected(TreeView1.SelectedNode, m_strRootPath)
        m_intEventF = 0

    End Sub


    Private Sub btnSaisentaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaisentaku.Click

        ' Closes with Retry, which frmTVCals returns to the caller. Settings are saved the same
        ' way as on Cancel.
        btnCancel_ReturyClick(DialogResult.Retry)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        btnCloseClick()

    End Sub
    Private Sub btnCloseClick()
        ' The root node's Tag chooses the result type. A fresh data set is filled from the checked
        ' nodes under the root and becomes the result. Any other type shows a message, but the
        ' form still closes with OK.
        Dim strDataType As String = skMath.PrmGet(TreeView1.Nodes.Item(0).Tag, "DataType")

        Dim dataFI_s As DataSet_FI
        Dim dataFJ_s As DataSet_FJ
        Select Case skMath.PrmGet(TreeView1.Nodes.Item(0).Tag, "DataType")
            Case "FI"

                dataFI_s = New DataSet_FI
                skTVCC.TVChktodataTabl(TreeView1.Nodes.Item(0), dataFI_s)

                Me.DataGridView1.DataSource = dataFI_s.Table_Photo
                m_ads_FI = dataFI_s

            Case "FJ"

                dataFJ_s = New DataSet_FJ
                skTVCC.TVChktodataTabl(TreeView1.Nodes.Item(0), dataFJ_s)

                Me.DataGridView1.DataSource = dataFJ_s.Table_Photo
                m_ads_FJ = dataFJ_s

            Case Else
                MessageBox.Show("DataTypeが指定されていないので、選択結果を返すことができません。")
        End Select

        ' Settings are saved on every exit path, before the child windows are disposed and the
        ' form closes.
        Call SaveMySetthing()
        Me.DialogResult = Windows.Forms.DialogResult.OK

        frmTVCalsSub.Dispose()
        frmTVCalsSelected.Dispose()

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        btnCancel_ReturyClick(DialogResult.Cancel)
    End Sub
    Private Sub btnCancel_ReturyClick(ByVal dialogR As DialogResult)

        ' Cancel and Retry save window settings but leave the result fields untouched.
        Call SaveMySetthing()
        Me.DialogResult = dialogR
        frmTVCalsSub.Dispose()
        frmTVCalsSelected.Dispose()
        Me.Close()
    End Sub
    Private Sub SaveMySetthing()
        ' ▽▽▽ Window大きさ Tab
        Dim skControl As New SkClasses.Win.SkWinControls.skControls

        ' Geometry is copied into m_dicPrm first so that getControlPrm serialises current values
        ' on top of the working string.
        setOtherPrm(m_dicPrm)
        Dim str As String = skControl.getControlPrm(Me, My.Settings.FX_Cal_Prm, m_dicPrm)

        My.Settings.FX_Cal_Prm = str
        My.Settings.Save()

    End Sub

    Private Sub cbxAllCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxAllCheck.CheckedChanged

        If m_intEventF <> 0 Then
            Exit Sub
        End If
        m_intEventF = 1

        ' Keeps the three check targets consistent: "all" turns the other two off, and unticking
        ' "all" while both others are off turns it back on. The resulting CheckedChanged events
        ' return early because the flag is 1.
        If cbxAllCheck.Checked Then
            cbxDaihyoCheck.Checked = False
            cbx提出頻度写真Check.Checked = False
        Else
            If Not cbxDaihyoCheck.Checked And Not cbx提出頻度写真Check.Checked Then
                sender.checked = True
            End If
        End If

        m_intEventF = 0

    End Sub

    Private Sub cbxDaihyoCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxDaihyoCheck.CheckedChanged


        If m_intEventF <> 0 Then
            Exit Sub
        End If
        m_intEventF = 1
        ' Turning on representative or frequency clears "all", and turning both off sets "all"
        ' again, so at least one target is always checked.
        If cbxDaihyoCheck.Checked Or cbx提出頻度写真Check.Checked Then
            cbxAllCheck.Checked = False
        End If
        If Not cbxDaihyoCheck.Checked And Not cbx提出頻度写真Check.Checked Then
            cbxAllCheck.Checked = True
        End If

        m_intEventF = 0

    End Sub

    Private Sub cbx提出頻度写真Check_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx提出頻度写真Check.CheckedChanged


        If m_intEventF <> 0 Then
            Exit Sub
        End If
        m_intEventF = 1
        ' Same rule as cbxDaihyoCheck, seen from the frequency box.
        If cbxDaihyoCheck.Checked Or cbx提出頻度写真Check.Checked Then
            cbxAllCheck.Checked = False
        End If
        If Not cbxDaihyoCheck.Checked And Not cbx提出頻度写真Check.Checked Then
            cbxAllCheck.Checked = True
        End If
        m_intEventF = 0

    End Sub


    Private Sub ContextMenuStrip_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)


        ' Only context strips have this handler, so the cast holds. The strip's Name is the menu
        ' key, and the clicked item's Name is the command.
        Dim contS As ContextMenuStrip = CType(sender, ContextMenuStrip)

        Dim strClickedMenuName As String = e.ClickedItem.Name
        Call SelectMenuStrip(contS.Name, strClickedMenuName, contS)


    End Sub


    Private Sub ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim TMS As ToolStripMenuItem = CType(sender, ToolStripMenuItem)
        Dim OnerItem As Object = TMS.OwnerItem
        Dim ONMS As Object = TMS.OwnerItem
        Dim strMenuName As String
        ' Walks up the OwnerItem chain to the top-level item, whose Name becomes the menu key. For
        ' example, 詳細画面の表示機能を利用する → 機能選択 → オプション gives "オプション".
        Do Until OnerItem Is Nothing
            ONMS = OnerItem
            OnerItem = OnerItem.OwnerItem

        Loop
        strMenuName = ONMS.Name
        Dim strClickedMenuName As String = TMS.Name
        Call SelectMenuStrip(strMenuName, strClickedMenuName, TMS)

    End Sub

    Private Sub SelectMenuStrip(ByVal strMenuName As String, ByVal strClickedMenuName As String, ByVal TMS As Object)
        Dim tmsM As ToolStripMenuItem
        Dim tms1 As ToolStripMenuItem
        Dim tms2 As ToolStripMenuItem
        Dim tms3 As ToolStripMenuItem
        Dim tms4 As ToolStripMenuItem
        Dim tms5 As ToolStripMenuItem
        ' Keys are lowercased before matching.
        Select Case strMenuName.ToLower
            Case "ツリー検索"

                Select Case strClickedMenuName.ToLower
                    Case "次へ"

                        skTV.TVKensakuMove(TreeView1, m_dikKensakResult, 1, m_dicPrm)

                    Case "前へ"
                        skTV.TVKensakuMove(TreeView1, m_dikKensakResult, -1, m_dicPrm)
                    Case Else
                        MessageBox.Show("ツリー子明細不正　→" & strClickedMenuName.ToLower)
                End Select

            ' These items do not check themselves on click, so TMS.Checked is still the state
            ' before the click. Both menu copies are flipped together, and the value is stored
            ' either as a search-field target or, for 選択されたノード, as the search start (whole tree or
            ' selected node).
            Case "検索対象"

                tms2 = MenuStrip1.Items("検索対象")
                tmsM = tms2.DropDownItems(strClickedMenuName.ToLower)

                tms1 = ContextMenuStripTRVNode.Items("検索対象")
                tms3 = tms1.DropDownItems(strClickedMenuName.ToLower)

                If TMS.Checked = True Then
                    tms3.Checked = False
                    tmsM.Checked = False
                    If "選択されたノード" <> strClickedMenuName.ToLower Then
                        m_dicPrm.Item("検索対象\" & strClickedMenuName.ToLower) = "非対象"
                    Else
                        m_dicPrm.Item("ツリーノード検索対象") = "全ノード"

                    End If
                Else
                    tms3.Checked = True
                    tmsM.Checked = True
                    If "選択されたノード" <> strClickedMenuName.ToLower Then
                        m_dicPrm.Item("検索対象\" & strClickedMenuName.ToLower) = "対象"
                    Else
                        m_dicPrm.Item("ツリーノード検索対象") = "選択されたノード"
                    End If


                End If

            Case "階層"
                Select Case strClickedMenuName.ToLower
                    Case "全て開く"
                        ' Expands every level below the selected node but collapses only the node
                        ' itself.
                        TreeView1.SelectedNode.ExpandAll()
                    Case "全て閉じる"
                        TreeView1.SelectedNode.Collapse()
                    Case "切り取り", "削除", "明細表示", "下位階層全明細"
                        skTV.TVKensakuMove(TreeView1, m_dikKensakResult, -1, m_dicPrm)

                    Case Else
                        MessageBox.Show("ツリー子明細不正　→" & strClickedMenuName.ToLower)
                End Select
            Case "詳細表示"

                tms3 = MenuStrip1.Items("詳細表示")
                tmsM = tms3.DropDownItems(strClickedMenuName.ToLower)

                tms4 = ContextMenuStripFLP.Items("詳細表示")
                tms5 = tms4.DropDownItems(strClickedMenuName.ToLower)

                Select Case strClickedMenuName.ToLower

                    ' Toggles the hover popup on both menu copies and stores the new state.
                    ' Turning it off also hides the popup at once.
                    Case "詳細表示する"
                        If TMS.Checked = True Then
                            TMS.Checked = False
                            tms5.Checked = False
                            tmsM.Checked = False
                            m_dicPrm.Item("サムネイル写真詳細") = "非表示"
                            FLPPhotoSyosai.Visible = False
                        Else
                            TMS.Checked = True
                            tms5.Checked = True
                            tmsM.Checked = True
                            m_dicPrm.Item("サムネイル写真詳細") = "表示"
                        End If


                    Case "詳細表示しない"
                        skTV.TVKensakuMove(TreeView1, m_dikKensakResult, -1, m_dicPrm)

                    Case Else
                        MessageBox.Show("ツリー子明細不正　→" & strClickedMenuName.ToLower)
                End Select
            Case "file"

                Select Case strClickedMenuName.ToLower
                    Case "選択結果を保存して終了"
                        btnCloseClick()

                    Case "選択結果を破棄して終了"
                        btnCancel_ReturyClick(DialogResult.Cancel)
                    Case "キャルスタジオCSAファイル再選択"
                        btnCancel_ReturyClick(DialogResult.Retry)


                End Select

            Case "オプション"

                ' The name is looked up in a space-separated list, so only these two toggle
                ' commands enter this branch.
                If InStr(" 詳細画面の表示機能を利用する 選択写真表示画面機能を利用する ", strClickedMenuName.ToLower) <> 0 Then
                    Select Case strClickedMenuName.ToLower
                        Case "詳細画面の表示機能を利用する"
                            If TMS.checked = True Then
                                TMS.checked = False
                                m_dicPrm.Item(strClickedMenuName.ToLower) = "利用しない"
                            Else
                                TMS.checked = True
                                m_dicPrm.Item(strClickedMenuName.ToLower) = "利用する"
                            End If

                        Case "選択写真表示画面機能を利用する"
                            If TMS.checked = True Then
                                TMS.checked = False
                                m_dicPrm.Item(strClickedMenuName.ToLower) = "利用しない"
                            Else
                                TMS.checked = True
                                m_dicPrm.Item(strClickedMenuName.ToLower) = "利用する"
                            End If
                            ' Only the selected-photos toggle hides its check box directly.
                            ' pnlSub_visible then recomputes both boxes and the panel.
                            Me.cbxSelected.Visible = CBool(TMS.checked)
                    End Select
                    Call pnlSub_visible()

                End If
                ' ▽▽▽ Window大きさ Tab

                If InStr(" ユーザー初期値に戻す システム初期値に戻す ユーザー初期値に保存 ", strClickedMenuName.ToLower) <> 0 Then

                    'チェックを外す
                    cbxSelected.Checked = False
                    cbxSubWindow.Checked = False

                    Select Case strClickedMenuName.ToLower
                        Case "ユーザー初期値に戻す"
                            Call frmTreeview_Syokika_yuser()
                        Case "システム初期値に戻す"
                            Call frmTreeview_Syokika_system()
                        Case "ユーザー初期値に保存"
                            Call frmTreeview_SyokitiHozon()
                    End Select

                End If

        End Select

    End Sub

    Private Sub pnlSub_visible()

        Dim tms2 As ToolStripMenuItem
        Dim tms3 As ToolStripMenuItem

        tms2 = MenuStrip1.Items("オプション")
        Dim tms11 As ToolStripMenuItem = tms2.DropDownItems("機能選択")
        tms3 = tms11.DropDownItems("詳細画面の表示機能を利用する")

        Dim tms31 As ToolStripMenuItem
        tms31 = tms11.DropDownItems("選択写真表示画面機能を利用する")
        ' Each sub-window check box is visible only while its feature toggle is checked, and the
        ' panel is hidden when both toggles are off.
        pnlSub.Visible = True

        cbxSubWindow.Visible = tms3.Checked
        cbxSelected.Visible = tms31.Checked

        If tms3.Checked = False And tms31.Checked = False Then
            pnlSub.Visible = False
        Else
            pnlSub.Visible = True
        End If

    End Sub

    Private Sub ContextMenuStrip_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Not Me.DesignMode Then

            ' Both tree-search strips share this Name. A non-empty message from TVMenuSentakuCheck
            ' means the current search settings do not allow a search, so the message is shown and
            ' the menu does not open.
            If sender.name = "ツリー検索" Then

                Dim skTV As New SkClasses.Win.SkWinControls.skTreeview
                Dim strChk As String

                strChk = skTV.TVMenuSentakuCheck(m_dicPrm)
                If strChk <> "" Then
                    MessageBox.Show(strChk)
                    e.Cancel = True

                    ' Cancel=trueでメニューを非表示にする

                End If
            End If
        End If
    End Sub

    Private Sub TRVitemKensakuText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Enter (key value 13) starts a search; blank text is ignored.
        If e.KeyValue = 13 Then
            Dim tstb As ToolStripTextBox = sender
            Dim NodeStart As TreeNode
            If Trim(tstb.Text) = "" Then
                Exit Sub
            End If

            ContextMenuStripTRVNode.Close()



            ' The search starts at the first visible node when nothing is selected or the start
            ' setting is "全ノード", otherwise at the selected node. Or evaluates both sides, so the
            ' start setting must exist in m_dicPrm.
            If TreeView1.SelectedNode Is Nothing _
                                         Or m_dicPrm.Item("ツリーノード検索対象") = "全ノード" Then
                NodeStart = Me.TreeView1.TopNode
            Else
                NodeStart = Me.TreeView1.SelectedNode
            End If

            Dim oTv1 As SkClasses.Win.SkWinControls.skTreeview = New SkClasses.Win.SkWinControls.skTreeview
            Dim NodeResult As TreeNode

            Dim strMessage As String
            strMessage = "検索対象項目"
            Dim strMessage1 As String
            strMessage1 = ""

            m_dikKensakResult.Clear()
            ' Fills m_dikKensakResult with every hit and selects the first one returned.
            NodeResult = oTv1.TVKensakuResult(Me.TreeView1.Nodes.Item(0), NodeStart, tstb.Text, m_dikKensakResult, m_dicPrm)
            If Not NodeResult Is Nothing Then
                Me.TreeView1.SelectedNode = NodeResult
            End If

            ' Builds the summary: every field marked "対象" is listed by its title. A target missing
            ' from the catalogue is reported.
            For Each sRowItem As KeyValuePair(Of String, String) In m_dicPrm


                If InStr(sRowItem.Key, "検索対象\") <> 0 _
                                    And sRowItem.Value = "対象" Then
                    If m_dicTVKensaku.ContainsKey(Replace(sRowItem.Key, "検索対象\", "")) = False Then
                        MessageBox.Show("検索対象項目が不正です。")
                    Else
                        strMessage1 = m_dicTVKensaku(Replace(sRowItem.Key, "検索対象\", ""))
                    End If
                    strMessage = strMessage & vbCrLf & " ・" & skMath.PrmGet(strMessage1, "title")
                End If

            Next

            ' Next and previous are shown on both search menus only when there is at least one
            ' hit.
            If m_dikKensakResult.Keys.Count = 0 Then
                MessageBox.Show("該当データはありませんでした。" & vbCrLf & vbCrLf & strMessage)
                Me.ContextMenuStripTRVKensaku.Items.Item("次へ").Visible = False
                Me.ContextMenuStripTRVKensaku.Items.Item("前へ").Visible = False
                Me.ContextMenuStripTRVKensakuM.Items.Item("次へ").Visible = False
                Me.ContextMenuStripTRVKensakuM.Items.Item("前へ").Visible = False
            Else
                MessageBox.Show("該当データは[" & m_dikKensakResult.Keys.Count & "]件あります。" & vbCrLf & vbCrLf & strMessage)
                Me.ContextMenuStripTRVKensaku.Items.Item("次へ").Visible = True
                Me.ContextMenuStripTRVKensaku.Items.Item("前へ").Visible = True
                Me.ContextMenuStripTRVKensakuM.Items.Item("次へ").Visible = True
                Me.ContextMenuStripTRVKensakuM.Items.Item("前へ").Visible = True
            End If
        End If
    End Sub

    Private Sub TreeView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TreeView1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then

            Dim Node1 As TreeNode

            'マウスのある場所のTreeNodeを取得
            Dim tv1 As TreeView
            tv1 = sender
            ' A right-click on a node opens the node menu; elsewhere in the tree it opens the tree
            ' menu, shown at the cursor.
            Node1 = tv1.GetNodeAt(e.X, e.Y)

            If Not Node1 Is Nothing Then
                Me.TreeView1.ContextMenuStrip = Me.ContextMenuStripTRVNode

            Else
                Me.TreeView1.ContextMenuStrip = Me.ContextMenuStripTRV

            End If
            Me.TreeView1.ContextMenuStrip.Show(Me.TreeView1, New Point(e.X, e.Y))

        End If

    End Sub

    Private Sub cbxSyosai_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxSyosai.CheckedChanged

        ' When checked, the data grid covers the split area; when unchecked, it is hidden.
        If cbxSyosai.Checked = False Then
            Me.DataGridView1.Visible = False

            Exit Sub
        End If

        ' グリッドの移動
        Me.DataGridView1.Location = SplitContainer1.Location



        Me.DataGridView1.Width = SplitContainer1.Width
        Me.DataGridView1.Height = SplitContainer1.Height
        Me.DataGridView1.Visible = True

    End Sub

    ' Mono's ShowDialog leaves a form that was shown before (main shows it once) disabled, so the
    ' dialog enables itself when it appears; on Windows it is enabled already.
    Private Sub frmTreeviewCals_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then Me.Enabled = True
    End Sub

    Private Sub frmTreeviewCals_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Ctrl+N and Ctrl+B step to the next and previous search hit, the same as the 次へ and 前へ
        ' menu items.
        If e.Control = True Then

            If e.KeyCode = Keys.N Then
                skTV.TVKensakuMove(TreeView1, m_dikKensakResult, 1, m_dicPrm)
            End If
            If e.KeyCode = Keys.B Then
                skTV.TVKensakuMove(TreeView1, m_dikKensakResult, -1, m_dicPrm)
            End If

        End If
    End Sub

End Class
End Namespace
