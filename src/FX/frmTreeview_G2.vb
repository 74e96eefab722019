Imports SkClasses.Common.SkImage
Imports SkClasses.Win.SkWinControls
Namespace FX
Public Class frmTreeview_G2
    Inherits FX.frmTreeview
    Public Property Cancel() As Integer
        Get
            Return m_Cancel
        End Get
        Set(ByVal value As Integer)
            m_Cancel = value
        End Set
    End Property
    ''' <summary>
    ''' Has no declared type, so it holds Object; the Cancel property converts it to Integer on
    ''' read, so the True set in btnOpen_Click reads as -1 and the False set in btnCancel_Click
    ''' reads as 0.
    ''' </summary>
    Private m_Cancel
    Private _strDataBasePath As String = ""
    Public Property DataBasePath As String
        Get
            Return _strDataBasePath
        End Get
        Set(ByVal value As String)
            _strDataBasePath = value
        End Set
    End Property
    ''' <summary>
    ''' Builds the context menus, loads the tree and the grid from one shared table, seeds the
    ''' stored settings chain and then applies the current settings to the controls.
    ''' </summary>
    Protected Overrides Sub frmTreeview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dt As skTreeviewClass
        Dim Table_Kaisou As DataSet
        Dim adpt_Kaisou As fxDataSetTableAdapters.T_XMLTest_GI2TableAdapter
        Dim dic_PrmValue As New Dictionary(Of String, String)

        '-親子関係 --キー項目の設定-----------
        '場所指定文字列＋パラメータ＋取得レコード列名とする
        '-- 指定していないものは、探さない。
        dic_PrmValue.Clear()

        ' Each key is a menu path whose levels are joined by "\", and each value lists items
        ' separated by ";", each written as three comma fields: name, caption with access key, and
        ' a third field.
        dic_PrmValue.Add("フォーム", "画面設定,画面設定(&G),  ")
        dic_PrmValue.Add("フォーム\画面設定", "初期化,初期化(&S),  ;初期値保存,初期値保存(&S),  ")

        dic_PrmValue.Add("グリッド明細", "明細表示,明細表示(&M),meisaihyoji")
        dic_PrmValue.Add("グリッド明細\明細表示", "選択フォルダー,選択フォルダー(&S),  ;下位階層全明細,下位階層全明細(&K),kaimeisaizennhyouj")

        dic_PrmValue.Add("グリッド明細\明細表示\下位階層全明細", "なし,区切りなし(&N),kugirinashi;ノード名,親階層(&O),oyakaiso;ノードフルパス,フルパス(&F),fullpath")

        dic_PrmValue.Add("ツリー", "明細表示,明細表示(&M),FolderOpen")
        dic_PrmValue.Add("ツリー\明細表示", "選択フォルダー,選択フォルダー(&S),  ;下位階層全明細,下位階層全明細(&K),kaimeisaizennhyouj")
        dic_PrmValue.Add("ツリー\明細表示\下位階層全明細", "なし,区切りなし(&N),kugirinashi;ノード名,親階層(&O),oyakaiso;ノードフルパス,フルパス(&F),fullpath")
        ' This entry names a column rather than menu items, and it is passed to setContextMenuAdd
        ' with the others.
        dic_PrmValue.Add("データセットの表示列名", "t_0036_vch001")
        Dim ImgLst As New System.Windows.Forms.ImageList
        Dim skImg As New SkClasses.Common.SkImage.SkImage
        skImg.GetImage_TreeView(ImgLst)
        setContextMenuAdd(dic_PrmValue, ImgLst)
        Dim skContorls As skControls
        ' The column names come from the fields set in New, so New must run before this load.
        dt = New skTreeviewClass(m_OyaKey, m_MyKey, m_NameKey, m_OrderKey, m_KubunKey)
        adpt_Kaisou = New fxDataSetTableAdapters.T_XMLTest_GI2TableAdapter
        '--------------データセットの取得
        Table_Kaisou = New DataSet
        Table_Kaisou = TreeDataSet
        m_dt = Table_Kaisou.Tables("Table_KaisouKihon")
        '--------------------------------
        setTreeviewImage()
        dic_PrmValue.Clear()
        ' "ID1" matches m_MyKey, and "t_0000_vch010" matches m_NameKey, so each node's key and
        ' text come from the same columns the tree class was built with.
        dic_PrmValue.Add("key", "ID1")
        dic_PrmValue.Add("text", "t_0000_vch010")
        dic_PrmValue.Add("tag", "")
        dt.DataToTreeview(m_dt, TreeView1, 0, dic_PrmValue)

        ' Loads the grid's column layout from the database before the data is bound, keyed by "FX"
        ' and this form's file name.
        skGrid.GridRetuTeigi_Load(My.Settings.DatabaseConnectionString_FX, "FX", "frmTreeview_G2.vb", DataGridView1)
        DataGridView1.DataSource = m_dt
        skContorls = New skControls
        dic_PrmValue.Clear()

        '----[初期値]よみ
        Dim strSetting As String = My.Settings.FX_G2_Prm
        ' The chain fills only empty slots: A comes from strSetting (which starts as FX_G2_Prm),
        ' then B copies A and C copies B. On a first run all three end up equal, and later runs
        ' leave them untouched.
        If My.Settings.A_FX_G2_Prm Is Nothing Or My.Settings.A_FX_G2_Prm = "" Then
            skContorls.getControlPrm(Me, strSetting)
            My.Settings.A_FX_G2_Prm = strSetting
            My.Settings.Save()
        End If
        If My.Settings.B_FX_G2_Prm Is Nothing Or My.Settings.B_FX_G2_Prm = "" Then
            My.Settings.B_FX_G2_Prm = My.Settings.A_FX_G2_Prm
            My.Settings.Save()
        End If
        If My.Settings.C_FX_G2_Prm Is Nothing Or My.Settings.C_FX_G2_Prm = "" Then
            My.Settings.C_FX_G2_Prm = My.Settings.B_FX_G2_Prm
            My.Settings.Save()
        End If
        '------------------------------------------------------
        'パラメータのコントロールへの設定
        frmTreeview_SetControl(My.Settings.FX_G2_Prm)
        ' These two controls are hidden after the settings are applied, so they stay hidden
        ' whatever the stored state says.
        chxTaisyo.Visible = False
        cbxSeparater.Visible = False

    End Sub
    ''' <summary>
    '''   画面消去時
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub frmTreeview_Syokika()
        '　現在のコントロール値の取得
        Dim skControls As New skControls
        Dim strSetting As String

        strSetting = skControls.getControlPrm(Me, My.Settings.FX_G2_Prm)
        '  初期値をパラメータに設定
        My.Settings.FX_G2_Prm = My.Settings.C_FX_G2_Prm
        My.Settings.Save()
        '    パラメータから画面に設定する
        frmTreeview_SetControl(My.Settings.FX_G2_Prm)
    End Sub
    Protected Overrides Sub frmTreeview_SyokitiHozon()
        Dim skControls As New skControls
        Dim strSettingValue As String
        strSettingValue = skControls.getControlPrm(Me, My.Settings.FX_G2_Prm)
        My.Settings.FX_G2_Prm = strSettingValue
        ' Saving the starting state writes the same string to both the current and the C slot, so
        ' a later reset returns to this exact state.
        My.Settings.C_FX_G2_Prm = strSettingValue
        My.Settings.Save()
    End Sub
    Private Sub frmTreeview_SetControl(ByVal strSetting As String)
        'Tree ノードの画面状態をセットする
        Dim skControls As New skControls
        Dim dic As New Dictionary(Of String, String)
        ' Returns without change unless the stored string contains at least one record separator.
        If InStr(My.Settings.FX_G2_Prm, "[改行]" & vbCr & "[改行]") = 0 Then Exit Sub
        ' パラメータの内容をDictionaryに設定
        Dim strSettings As String()
        strSettings = Split(strSetting, "[改行]" & vbCr & "[改行]")
        Dim settingValue As String
        For ii As Integer = 0 To strSettings.Count - 1
            ' Each record is "key[タブ]<tab>[タブ]value"; a record without this separator makes index
            ' (1) throw.
            settingValue = Split(strSettings(ii), "[タブ]" & vbTab & "[タブ]")(1)
            If Split(strSettings(ii), "[タブ]" & vbTab & "[タブ]")(0).Trim.ToLower = "FX_frmTreeview_G2\TreeView1".ToLower Then
                ' For the tree, only the text before the first ";" is kept, so "a;b" becomes "a".
                settingValue = Split(settingValue, ";")(0)
            End If
            ' Dictionary.Add throws if two records carry the same key.
            dic.Add(Split(strSettings(ii), "[タブ]" & vbTab & "[タブ]")(0), settingValue)
        Next

        skControls.setControlPrm(Me, dic)
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        ' Takes the record number from the data row bound to the grid's current row; with no
        ' current row, the click throws before any setting is saved.
        DataID = CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView)("t_0020_int000")
        m_Cancel = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Dim skControls As New skControls
        Dim strSetting As String
        ' Both Open and Cancel store the current control state, so the next load restores it.
        strSetting = skControls.getControlPrm(Me, My.Settings.FX_G2_Prm)
        My.Settings.FX_G2_Prm = strSetting
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        '  現在のコントロール値の取得
        Dim skControls As New skControls
        Dim strSetting As String
        strSetting = skControls.getControlPrm(Me, My.Settings.FX_G2_Prm)
        My.Settings.FX_G2_Prm = strSetting
        My.Settings.Save()
        m_Cancel = False
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' These key column names must be set here, because the Load handler passes them to the tree
    ''' class.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_OyaKey = "ParentID"      'キー項目でエイリアスの可能性がある項目名の指定
        m_MyKey = "ID1"            'キー項目でエイリアスの可能性がある項目名の指定
        m_NameKey = "t_0000_vch010"        'キー項目でエイリアスの可能性がある項目名の指定
        m_OrderKey = "Line"
        m_KubunKey = "Kubun"
    End Sub
End Class
End Namespace
