Imports SkClasses.Win.SkWinControls
Imports SkClasses.Common

Namespace FX
''' <summary>
''' TreeView_GI. FXフォーム用.
''' </summary>
''' <remarks></remarks>
Public Class frmTreeview_GI
    Inherits frmTreeview

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        m_OyaKey = "ParentID"            '自身のテーブルの自分を指すキーとは別の、自分の保護者のキー。
        m_MyKey = "ID1"                '自身のテーブルの一意キー
        m_NameKey = "t000_0000_vch010"               '自身のテーブルの見出し表示項目名
        m_OrderKey = "Line"              '表示順指定項目名。
        m_KubunKey = "Kubun"             '明細区分キー項目

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub


#Region "プロパティ"
    Public Event DataSelectRetry(sender As Object, e As SelectDataSetInfoEventArgs)

#End Region

#Region "終了"

    ''' <summary>
    ''' Backing store for Cancel: btnOpen_Click sets it to True, and btnCancel_Click and
    ''' btnReSelect_Click set it to False. Under Visual Basic conversion rules, Cancel therefore
    ''' reads -1 after Open and 0 after Cancel or mdb selection.
    ''' </summary>
    Dim m_Cancel As Object
    Public Property Cancel As Integer
        Get
            Return m_Cancel
        End Get
        Set(ByVal value As Integer)
            m_Cancel = value
        End Set
    End Property


#End Region


#Region "フォーム処理"

    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub frmTreeview_Load(sender As Object, e As System.EventArgs)

        Dim ds As DataSet
        ' Each entry maps a menu path, with levels joined by backslashes, to its items. Items are
        ' separated by semicolons, and each item has three comma-separated fields: an identifier,
        ' the caption with its access key, and a third value. The last entry is not a menu path;
        ' it names a dataset display column.
        Dim CtxPrm As New Dictionary(Of String, String)
        CtxPrm.Clear()
        CtxPrm.Add("フォーム", "画面設定,画面設定(&G),  ")
        CtxPrm.Add("フォーム\画面設定", "初期化,初期化(&S),  ;初期値保存,初期値保存(&S),  ")
        CtxPrm.Add("グリッド明細", "明細表示,明細表示(&M),meisaihyoji")
        CtxPrm.Add("グリッド明細\明細表示", "選択フォルダー,選択フォルダー(&S),  ;下位階層全明細,下位階層全明細(&K),kaimeisaizennhyouj")
        CtxPrm.Add("グリッド明細\明細表示\下位階層全明細", "なし,区切りなし(&N),kugirinashi;ノード名,親階層(&O),oyakaiso;ノードフルパス,フルパス(&F),fullpath") '20120706
        CtxPrm.Add("ツリー", "明細表示,明細表示(&M),FolderOpen")
        CtxPrm.Add("ツリー\明細表示", "選択フォルダー,選択フォルダー(&S),  ;下位階層全明細,下位階層全明細(&K),kaimeisaizennhyouj")
        CtxPrm.Add("ツリー\明細表示\下位階層全明細", "なし,区切りなし(&N),kugirinashi;ノード名,親階層(&O),oyakaiso;ノードフルパス,フルパス(&F),fullpath") '20120706
        CtxPrm.Add("データセットの表示列名", "T030_A021A022")

        Dim imglist As New ImageList

        ' The tree images and then the context menu images go into one image list before
        ' setContextMenuAdd uses it, so both sets are available to the menus.
        Dim objSkImage As New SkImage.SkImage
        objSkImage.GetImage_TreeView(imglist)
        objSkImage.GetImage_ContextMenu(imglist)

        setContextMenuAdd(CtxPrm, imglist)

        ' Built from the five column names set in the constructor, so those names must exist in
        ' Table_KaisouKihon.
        Dim skTree As New skTreeviewClass(m_OyaKey, m_MyKey, m_NameKey, m_OrderKey, m_KubunKey)

        ds = New DataSet
        ds = TreeDataSet

        m_dt = ds.Tables("Table_KaisouKihon")

        'mdb内、最初の１は nullデータがある場合がある。
        For Each r In m_dt.Rows
            If IsDBNull(r.item("T030_I000")) Then
                r.item("T030_I000") = 0
            End If
        Next
        ' Keeps only rows whose T030_I000 is 0; for example, rows holding 0, 0 and 3 leave two
        ' rows. CopyToDataTable builds a new table apart from TreeDataSet. If no row matches, it
        ' throws InvalidOperationException and loading stops.
        Dim dtSelect = From row In m_dt Where row("T030_I000") = 0
        m_dt = dtSelect.CopyToDataTable()


        setTreeviewImage()

        'Treeviewの根ノードの追加
        CtxPrm.Clear()
        ' CtxPrm is reused as the node mapping for DataToTreeview: the key comes from ID1, the
        ' text from T090_M010, and the tag is empty.
        CtxPrm.Add("key", "ID1")
        CtxPrm.Add("text", "T090_M010")
        CtxPrm.Add("tag", "")

        ' Clearing first means the tree holds only nodes built from this m_dt.
        TreeView1.Nodes.Clear()

        '20130517①
        skTree.DataToTreeview(m_dt, TreeView1, 2, CtxPrm)

        '20130517①
        Call skGrid.GridRetuTeigi_Load( _
                                               My.MySettings.Default.DatabaseConnectionString_FX, _
                                               "LORSANIA", _
                                               "frmTreeview_GI.vb", _
                                              DataGridView1 _
                                               )

        ' The grid is bound to the same filtered table the tree was built from; btnOpen_Click
        ' reads rows back through DataSource.
        DataGridView1.DataSource = m_dt

        Dim clsControl As New skControls

        CtxPrm.Clear()

        ' The A, B and C settings are seeded in a chain, each saved at once. An empty A takes the
        ' layout string after getControlPrm, an empty B copies A, and an empty C copies B. On
        ' first run all three end up equal, and C then serves as the defaults restored by
        ' frmTreeview_Syokika.
        Dim SettingString = My.MySettings.Default.FX_GI_Prm

        If My.MySettings.Default.A_FX_GI_Prm Is Nothing Or My.MySettings.Default.A_FX_GI_Prm = "" Then
            clsControl.getControlPrm(Me, SettingString)
            My.MySettings.Default.A_FX_GI_Prm = SettingString
            My.MySettings.Default.Save()
        End If

        If My.MySettings.Default.B_FX_GI_Prm Is Nothing Or My.MySettings.Default.B_FX_GI_Prm = "" Then
            My.MySettings.Default.B_FX_GI_Prm = My.MySettings.Default.A_FX_GI_Prm
            My.MySettings.Default.Save()
        End If

        If My.MySettings.Default.C_FX_GI_Prm Is Nothing Or My.MySettings.Default.C_FX_GI_Prm = "" Then
            My.MySettings.Default.C_FX_GI_Prm = My.MySettings.Default.B_FX_GI_Prm
            My.MySettings.Default.Save()
        End If


        frmTreeview_SetControl(My.MySettings.Default.FX_GI_Prm)

        ' These base-form controls are not used in this dialog and stay hidden.
        chxTaisyo.Visible = False
        cbxSeparater.Visible = False

    End Sub
    ''' <summary>
    ''' 初期化
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub frmTreeview_Syokika()
        Dim clsControl As New skControls
        Dim MySettingString = clsControl.getControlPrm(Me, My.MySettings.Default.FX_GI_Prm)
        ' FX_GI_Prm is replaced by the defaults in C_FX_GI_Prm, saved, and then applied to the
        ' controls.
        My.MySettings.Default.FX_GI_Prm = My.MySettings.Default.C_FX_GI_Prm
        My.MySettings.Default.Save()
        frmTreeview_SetControl(My.MySettings.Default.FX_GI_Prm)

    End Sub
    ''' <summary>
    ''' 初期値保存
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub frmTreeview_SyokitiHozon()
        Dim clsControl As New skControls
        Dim MySettingString = clsControl.getControlPrm(Me, My.MySettings.Default.FX_GI_Prm)
        ' The current layout is stored both as the working setting and as the default, so a later
        ' reset returns to this layout.
        My.MySettings.Default.FX_GI_Prm = MySettingString
        My.MySettings.Default.C_FX_GI_Prm = MySettingString
        My.MySettings.Default.Save()
    End Sub
    ''' <summary>
    ''' 退避設定をフォームに反映。
    ''' </summary>
    ''' <param name="strSetting"></param>
    ''' <remarks></remarks>
    Private Sub frmTreeview_SetControl(ByVal strSetting As String)
        Dim clsControl As New skControls
        Dim dicSource As New Dictionary(Of String, String)           '設定値を含む辞書

        ' Entries are separated by "[改行]" CR "[改行]", and each entry is a name and a value joined
        ' by "[タブ]" TAB "[タブ]". Without that separator nothing is applied. All callers pass
        ' FX_GI_Prm itself, so the check and the split see the same string.
        If (InStr(My.MySettings.Default.FX_GI_Prm, "[改行]" & Chr(13) & "[改行]") <> 0) Then    '区切り文字列
            Dim sep As String = "[改行]" & Chr(13) & "[改行]"           '辞書の区切り文字。
            Dim strSettings As String() = Split(strSetting, sep)
            For i = 0 To strSettings.Count - 1
                ' An entry lacking the tab marker has no second part and raises
                ' IndexOutOfRangeException. A repeated name makes dicSource.Add throw
                ' ArgumentException.
                Dim vlu As String = Split(strSettings(i), "[タブ]" & Chr(9) & "[タブ]")(1)
                ' For the TreeView1 entry, compared case-insensitively, only the text before the
                ' first semicolon is kept; for example, "a;b" becomes "a".
                If Split(strSettings(i), "[タブ]" & Chr(9) & "[タブ]")(0).Trim.ToLower = "FX_frmTreeview_GI\TreeView1".ToLower Then
                    vlu = Split(vlu, ";")(0)
                End If
                dicSource.Add(Split(strSettings(i), "[タブ]" & Chr(9) & "[タブ]")(0), vlu)
            Next
            clsControl.setControlPrm(Me, dicSource)

        End If

    End Sub


#End Region

#Region "フォームコントロール処理日帳" '------------------------------------------------------------------------------------------------------------------------------------



    ''' <summary>
    ''' 開くクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click

        If DataGridView1.CurrentRow Is Nothing Then
            MessageBox.Show("設計書が選択されていません。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            ' The row is read through the grid's current row's bound item, so the table row read
            ' stays the one shown even after the grid is sorted.
            Dim row As DataRow = CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row

            '階層の時はＯＫを押しても、無効とする。###1014

            If row("Kubun") <> 0 Then
                If Not row.IsNull("T030_L000") Then
                    If row("T030_L000") <= 0 Then
                        GoTo kaisou
                    End If
                Else
                    GoTo kaisou
                End If

                DataID = CInt(row("T030_L000"))
                m_Cancel = True
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                ' The layout is saved before closing, so the next opening restores it.
                Dim clsControl As New skControls
                Dim MySettingString = clsControl.getControlPrm(Me, My.MySettings.Default.FX_GI_Prm)
                My.MySettings.Default.FX_GI_Prm = MySettingString
                My.MySettings.Default.Save()
                Me.Close()

            Else

kaisou:
                MessageBox.Show("選択された行はフォルダ階層です。設計書を選択し直して下さい。", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        End If
    End Sub
    ''' <summary>
    ''' キャンセルクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancelling also saves the current layout, so window settings persist whichever button
        ' closes the form.
        Dim clsControl As New skControls
        Dim MySettingString = clsControl.getControlPrm(Me, My.MySettings.Default.FX_GI_Prm)
        My.MySettings.Default.FX_GI_Prm = MySettingString
        My.MySettings.Default.Save()
        m_Cancel = False
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' mdb選択再処理。20150603
    ''' </summary>
    ''' <remarks></remarks>
    Public Function DataSelectReView() As Boolean

        ' The event is raised with empty args, and the handler must fill them before returning.
        ' Success requires a non-empty DataBasePath, after which TreeDataSet is replaced by
        ' SelectDataSet. Exceptions from the handler propagate unchanged.
        Dim SendData As New SelectDataSetInfoEventArgs

        Dim dSelectJikou As New Dictionary(Of String, String)

        Try
            '呼び元へ項目選択
            RaiseEvent DataSelectRetry(Me, SendData)

            '選択した日帳設計書データセットの設定
            If Not String.IsNullOrEmpty(SendData.DataBasePath) Then

                TreeDataSet = SendData.SelectDataSet
                Return True


            Else
                Return False
            End If

        Catch ex As Exception
            Throw
        End Try

    End Function
    ''' <summary>
    ''' mdb選択ボタン
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnReSelect_Click(sender As Object, e As EventArgs) Handles btnReSelect.Click
        ' A Retry result tells the caller that TreeDataSet now holds the newly chosen data. If the
        ' handler leaves the path empty, the dialog stays open. Errors are rethrown wrapped in a
        ' message naming the reselection failure.
        m_Cancel = False    'データセット選択処理から返す値
        Dim SelectForm As New DataSelect_GI, SelectForm_BaseInfoSet As New DataOperator_GI


        Dim dsCyuusyutuData As New DataSet, dSelectJikou As New Dictionary(Of String, String)
        Try
            If DataSelectReView() Then
                Me.DialogResult = System.Windows.Forms.DialogResult.Retry
                Me.Close()
            End If
        Catch ex As Exception
            Throw New Exception("設計書MDBファイル再選択エラー", ex)
        End Try
    End Sub

#End Region


    Private _strDataBasePath As String = ""
    ''' <summary>
    ''' 選択されたデータベースファイルパス
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property DataBasePath() As String
        Get
            Return _strDataBasePath
        End Get
        Set(value As String)
            _strDataBasePath = value
        End Set
    End Property


End Class

''' <summary>
''' Carries the handler's answer back to DataSelectReView: the dataset is taken only when
''' DataBasePath is non-empty.
''' </summary>
Public Class SelectDataSetInfoEventArgs
    Inherits EventArgs

    Private m_ds As DataSet
    ''' <summary>
    ''' 選択されたデータベースファイルを参照するデータセット
    ''' </summary>
    ''' <value>新しいデータベースのデータセット</value>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Property SelectDataSet() As DataSet
        Get
            Return m_ds
        End Get
        Set(ByVal value As DataSet)
            m_ds = value
        End Set
    End Property

    Private m_DBPath As String
    ''' <summary>
    ''' 選択されたデータベースファイルパス
    ''' </summary>
    ''' <value>新しいデータベースのパス</value>
    ''' <returns>データベースのパス</returns>
    ''' <remarks></remarks>
    Public Property DataBasePath() As String
        Get
            Return m_DBPath
        End Get
        Set(ByVal value As String)
            m_DBPath = value
        End Set
    End Property

End Class
End Namespace
