Namespace FX
''' <summary>
''' A dialog that gathers estimate-selection settings. The caller fills it through properties before
''' showing it: the project name, the estimate number, the tree depth, the two option flags, the
''' DataSet and DataID. Each setter stores its value in a field and copies it into the matching
''' control. On Load, the settings row for DataID decides which of the four radio buttons are shown
''' and what they say. Change handlers write user edits back into the same fields, so the caller
''' reads the properties after ShowDialog returns. SekisanDataSet must be set before the form loads.
''' </summary>
Public Class frmTreeview_GI_Sub
    Inherits System.Windows.Forms.Form
    Private m_ds As DataSet
    Protected m_OyaKey As String
    Protected m_MyKey As String
    Protected m_NameKey As String
    Protected m_OrderKey As String
    Protected m_KubunKey As String

    Protected m_dt As DataTable
    Private str_Koujimei As String
    Private int_SekiNo As Integer
    Private int_Level As Integer?
    Private bln_TokutanMeisai As Boolean?
    Private bln_Keihi As Boolean?
    Dim int_DataID As Integer

    Public Property Cancel() As Integer
        Set(ByVal Value As Integer)
            m_Cancel = Value
        End Set
        Get
            Return m_Cancel
        End Get
    End Property
    ''' <summary>
    ''' Declared without a type, so it holds whatever the buttons assign. The Integer getter
    ''' converts it: -1 after OK (True), 0 after the cancel button (False), and 0 when neither
    ''' button has run (Nothing).
    ''' </summary>
    Private m_Cancel

    Public Overridable Property Koujimei() As String
        Set(ByVal Value As String)
            str_Koujimei = Value
            ImText.Text = Value
        End Set
        Get
            Return (str_Koujimei)
        End Get
    End Property

    Public Overridable Property DataID() As Integer
        Set(ByVal Value As Integer)
            int_DataID = Value
        End Set
        Get
            Return int_DataID
        End Get
    End Property

    Public Property SekisanNo() As Integer
        Set(ByVal Value As Integer)
            int_SekiNo = Value
            ' Any value outside 0–3 falls back to the first option. For example, 7 checks
            ' _Option_0 and SekisanNo then returns 0. Checking a button also raises the shared
            ' CheckedChanged handler, which writes the same index again.
            Select Case Value
                Case 0 : _Option_0.Checked = True
                Case 1 : _Option_1.Checked = True
                Case 2 : _Option_2.Checked = True
                Case 3 : _Option_3.Checked = True
                Case Else
                    _Option_0.Checked = True
                    int_SekiNo = 0
            End Select
        End Set
        Get
            Return int_SekiNo
        End Get
    End Property

    Public Property Level() As Integer?
        Set(ByVal Value As Integer?)
            int_Level = Value
            ' Nothing is stored but leaves the spinner showing its last value. The spinner starts
            ' at 5, yet Level stays Nothing until the caller or the user sets it. The spinner uses
            ' its default 0–100 range, so larger values throw. Setting the spinner raises
            ' ValueChanged, which re-enters this setter with the same value; it does not fire
            ' again because the value is then unchanged.
            If Value.HasValue Then
                _ImNumber_0.Value = CType(Value, Decimal)
            End If
        End Set
        Get
            Return int_Level
        End Get
    End Property

    Public Property TokutanMeisai() As Boolean?
        Set(ByVal Value As Boolean?)
            bln_TokutanMeisai = Value
            ' Nothing is stored but leaves the check box as it is, so the getter can return
            ' Nothing while the box shows a state.
            If Value.HasValue Then
                _Check_0.Checked = CType(Value, Boolean)
            End If
        End Set
        Get
            Return bln_TokutanMeisai
        End Get
    End Property

    Public Property Keihi() As Boolean?
        Set(ByVal Value As Boolean?)
            bln_Keihi = Value
            If Value.HasValue Then
                _Check_1.Checked = CType(Value, Boolean)
            End If
        End Set
        Get
            Return bln_Keihi
        End Get
    End Property

    Public Overridable Property SekisanDataSet() As DataSet
        Set(ByVal Value As DataSet)
            m_ds = Value
        End Set
        Get
            Return m_ds
        End Get
    End Property

    Private int_VisKoujimei As Integer
    Public Overridable Property Visible_Koujimei() As Integer
        Set(ByVal Value As Integer)
            int_VisKoujimei = Value
            ' The Integer is converted to Boolean: 0 hides the name label and text, and any
            ' nonzero value shows them.
            Me.Label1.Visible = int_VisKoujimei
            Me.ImText.Visible = int_VisKoujimei
        End Set
        Get
            Return int_VisKoujimei
        End Get
    End Property

    Private int_VisLevel As Integer
    Public Overridable Property Visible_Level() As Integer
        Set(ByVal Value As Integer)
            int_VisLevel = Value
            Me.Label.Visible = int_VisLevel
            Me.Label3.Visible = int_VisLevel
            Me._ImNumber_0.Visible = int_VisLevel
        End Set
        Get
            Return int_VisLevel
        End Get
    End Property

    Private int_VisToku As Integer
    Public Overridable Property Visible_TokutanMeisai() As Integer
        Set(ByVal Value As Integer)
            int_VisToku = Value
            _Check_0.Visible = int_VisToku
        End Set
        Get
            Return int_VisToku
        End Get
    End Property

    Private int_VisKeihi As Integer
    Public Overridable Property Visible_Keihi() As Integer
        Set(ByVal Value As Integer)
            int_VisKeihi = Value
            _Check_1.Visible = int_VisKeihi
        End Set
        Get
            Return int_VisKeihi
        End Get
    End Property

    Private Sub frmTreeview_GI_Sub_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim da As fxDataSetTableAdapters.T_XMLTest_GI2TableAdapter = New fxDataSetTableAdapters.T_XMLTest_GI2TableAdapter
        Dim ds As DataSet
        ds = New DataSet
        ds = m_ds
        ' Fails with a NullReferenceException if SekisanDataSet was not set before the form was
        ' shown.
        m_dt = ds.Tables("Table_KaisouKihon")
        Call SekisanOpt(m_dt, int_DataID)
    End Sub

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        m_OyaKey = "ParentID"
        m_MyKey = "ID1"
        m_NameKey = "t000_0000_vch010"
        m_OrderKey = "Line"
        m_KubunKey = "Kubun"
    End Sub

    Sub SekisanOpt(ByVal dt As DataTable, ByVal intDataId As Integer)
        ' Only rows with a non-null T030_L000 equal to intDataId are used. If several rows match,
        ' the last one wins. If none match, the four options keep their designer state: visible,
        ' with no text.
        For Each dataRow1 As DataRow In From dataRow2 In dt Where _
            (Not (dataRow2("T030_L000") Is DBNull.Value) AndAlso CType( _
            (dataRow2("T030_L000") = intDataId), Boolean))
            ' Each Y column decides whether an option is shown, and its A column gives the
            ' option's label. A hidden option keeps its Checked state.
            _Option_0.Visible = dataRow1("T030_Y010")
            If CBool(dataRow1("T030_Y010")) Then _Option_0.Text = dataRow1("T030_A010")
            _Option_1.Visible = dataRow1("T030_Y011")
            If CBool(dataRow1("T030_Y011")) Then _Option_1.Text = dataRow1("T030_A011")
            _Option_2.Visible = dataRow1("T030_Y012")
            If CBool(dataRow1("T030_Y012")) Then _Option_2.Text = dataRow1("T030_A012")
            _Option_3.Visible = dataRow1("T030_Y013")
            If CBool(dataRow1("T030_Y013")) Then _Option_3.Text = dataRow1("T030_A013")
        Next
    End Sub

    Private Sub _Command_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Command_1.Click
        m_Cancel = False
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub _Command_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Command_0.Click
        m_Cancel = True
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub _ImNumber_0_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _ImNumber_0.ValueChanged
        ' Late-bound: the spinner's Decimal value is converted to Integer for the Level setter.
        Level = CInt(sender.Value)
    End Sub

    Private Sub _Check_0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Check_0.CheckedChanged
        TokutanMeisai = sender.Checked
    End Sub

    Private Sub _Check_1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Check_1.CheckedChanged
        Keihi = sender.Checked
    End Sub

    Private Sub _Option_0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _Option_0.CheckedChanged, _Option_1.CheckedChanged, _Option_2.CheckedChanged, _Option_3.CheckedChanged
        Try
            Dim Index As Integer
            Dim rb As RadioButton = DirectCast(sender, RadioButton)
            ' All four buttons share this handler. When one is checked, the one being unchecked
            ' also raises the event, and that call is ignored here. Only the newly checked button
            ' sets the index.
            If rb.Checked Then
                Select Case True
                    Case rb.Equals(_Option_0) : Index = 0
                    Case rb.Equals(_Option_1) : Index = 1
                    Case rb.Equals(_Option_2) : Index = 2
                    Case rb.Equals(_Option_3) : Index = 3
                End Select
                int_SekiNo = Index
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

End Class
End Namespace
