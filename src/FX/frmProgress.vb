' A fixed-size progress dialog shows two message lines, a bar and a progress label. It has no
' control box, so the 中止 button is the only control on it that ends the work. Callers set the
' range, value and texts through write-only properties. IsAborting reads the DialogResult that the
' button sets.
Namespace FX
''' <summary>
''' 進行状況ダイアログ(モードレス): 進捗バーとメッセージを表示し、中止ボタンで処理の中止を伝える。
''' 中止されると IsAborting が True、DialogResult が Abort になる。
''' </summary>
Public Class frmProgress
    Inherits System.Windows.Forms.Form

    Private ReadOnly lblMain As New Label With {.Dock = DockStyle.Top, .Height = 24}
    Private ReadOnly lblSub As New Label With {.Dock = DockStyle.Top, .Height = 24}
    ''' <summary>
    ''' Step 1 makes each PerformStep add one to the value.
    ''' </summary>
    Private ReadOnly pgbProgress As New ProgressBar With {.Dock = DockStyle.Top, .Height = 20, .Step = 1}
    Private ReadOnly lblProgress As New Label With {.Dock = DockStyle.Top, .Height = 24}
    Private WithEvents btnAbort As New Button With {.Text = "中止", .Dock = DockStyle.Bottom}

    Public Sub New()
        Me.Text = "処理中"
        Me.ClientSize = New Drawing.Size(360, 130)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.ControlBox = False
        ' Docked controls are laid out in reverse of their add order. Adding them in this order
        ' puts lblMain at the top, then lblSub, the bar and lblProgress, and the button at the
        ' bottom.
        Me.Controls.AddRange(New Control() {btnAbort, lblProgress, pgbProgress, lblSub, lblMain})
    End Sub

    ''' <summary>中止ボタンが押された</summary>
    Public ReadOnly Property IsAborting As Boolean
        Get
            ' On a form shown modelessly, setting DialogResult does not close it. The form stays
            ' open, and this stays True once the button is pressed.
            Return Me.DialogResult = DialogResult.Abort
        End Get
    End Property

    Public WriteOnly Property ProgressMax As Integer
        Set(ByVal value As Integer)
            pgbProgress.Maximum = value
        End Set
    End Property

    ''' <summary>
    ''' The ProgressBar throws when Value falls outside Minimum to Maximum, so set the range before
    ''' setting the value.
    ''' </summary>
    Public WriteOnly Property ProgressMin As Integer
        Set(ByVal value As Integer)
            pgbProgress.Minimum = value
        End Set
    End Property

    Public WriteOnly Property ProgressValue As Integer
        Set(ByVal value As Integer)
            pgbProgress.Value = value
        End Set
    End Property

    Public WriteOnly Property ProgressMsg As String
        Set(ByVal value As String)
            lblProgress.Text = value
        End Set
    End Property

    Public WriteOnly Property MainMsg As String
        Set(ByVal value As String)
            lblMain.Text = value
        End Set
    End Property

    Public WriteOnly Property SubMsg As String
        Set(ByVal value As String)
            lblSub.Text = value
        End Set
    End Property

    Public Sub PerformStep()
        pgbProgress.PerformStep()
    End Sub

    Private Sub btnAbort_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAbort.Click
        ' Only DialogResult is set here. The work in progress continues until its code checks
        ' IsAborting.
        Me.DialogResult = DialogResult.Abort
    End Sub
End Class
End Namespace
