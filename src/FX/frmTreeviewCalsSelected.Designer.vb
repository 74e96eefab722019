Namespace FX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTreeviewCalsSelected
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.flpSelected = New System.Windows.Forms.FlowLayoutPanel()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.VScroll1 = New System.Windows.Forms.VScrollBar()
        Me.cbxMaisu = New System.Windows.Forms.ComboBox()
        Me.PImageKakudai = New System.Windows.Forms.PictureBox()
        CType(Me.PImageKakudai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'flpSelected
        '
        Me.flpSelected.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.flpSelected.Location = New System.Drawing.Point(1, 21)
        Me.flpSelected.Name = "flpSelected"
        Me.flpSelected.Size = New System.Drawing.Size(473, 427)
        Me.flpSelected.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.Location = New System.Drawing.Point(372, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(102, 113)
        Me.TreeView1.TabIndex = 3
        Me.TreeView1.Visible = False
        '
        'VScroll1
        '
        Me.VScroll1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScroll1.Location = New System.Drawing.Point(477, 21)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(22, 427)
        Me.VScroll1.TabIndex = 1
        '
        'cbxMaisu
        '
        Me.cbxMaisu.FormattingEnabled = True
        Me.cbxMaisu.Location = New System.Drawing.Point(1, 0)
        Me.cbxMaisu.Name = "cbxMaisu"
        Me.cbxMaisu.Size = New System.Drawing.Size(121, 20)
        Me.cbxMaisu.TabIndex = 4
        Me.cbxMaisu.Visible = False
        '
        'PImageKakudai
        '
        Me.PImageKakudai.Location = New System.Drawing.Point(297, -9)
        Me.PImageKakudai.Name = "PImageKakudai"
        Me.PImageKakudai.Size = New System.Drawing.Size(100, 50)
        Me.PImageKakudai.TabIndex = 0
        Me.PImageKakudai.TabStop = False
        '
        'frmTreeviewCalsSelected
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(499, 450)
        Me.Controls.Add(Me.PImageKakudai)
        Me.Controls.Add(Me.cbxMaisu)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.flpSelected)
        Me.Name = "frmTreeviewCalsSelected"
        Me.Text = "選択済ウィンドウ"
        CType(Me.PImageKakudai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents flpSelected As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents VScroll1 As System.Windows.Forms.VScrollBar
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents cbxMaisu As System.Windows.Forms.ComboBox
    Friend WithEvents PImageKakudai As System.Windows.Forms.PictureBox
End Class
End Namespace
