Namespace FX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTreeviewCalSub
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
   Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
      Get
         Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
         'ウインドウのデフォルトの閉じるボタン「x」を表示しないように変更する。
         cp.ClassStyle = cp.ClassStyle Or &H200   'CS_NOCLOSE
         Return cp
      End Get
   End Property

   'Windows フォーム デザイナで必要です。
   Private components As System.ComponentModel.IContainer

   'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
   'Windows フォーム デザイナを使用して変更できます。  
   'コード エディタを使って変更しないでください。
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Me.cmbMode = New System.Windows.Forms.ComboBox()
      Me.btnKaiten180 = New System.Windows.Forms.Button()
      Me.btnKaiten90 = New System.Windows.Forms.Button()
      Me.btnSyuksyou = New System.Windows.Forms.Button()
      Me.btnKakudai = New System.Windows.Forms.Button()
      Me.ListView1 = New System.Windows.Forms.ListView()
      Me.PimageKakudai = New System.Windows.Forms.PictureBox()
      Me.Picture1 = New System.Windows.Forms.PictureBox()
      Me.Picture2 = New System.Windows.Forms.PictureBox()
      Me.Picture3 = New System.Windows.Forms.PictureBox()
      Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
      Me.btnKaiten270 = New System.Windows.Forms.Button()
      Me.btnFill = New System.Windows.Forms.Button()
      Me.GroupBox1 = New System.Windows.Forms.GroupBox()
      CType(Me.PimageKakudai, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SplitContainer1.Panel1.SuspendLayout()
      Me.SplitContainer1.Panel2.SuspendLayout()
      Me.SplitContainer1.SuspendLayout()
      Me.GroupBox1.SuspendLayout()
      Me.SuspendLayout()
      '
      'cmbMode
      '
      Me.cmbMode.FormattingEnabled = True
      Me.cmbMode.Location = New System.Drawing.Point(-7, -2)
      Me.cmbMode.Name = "cmbMode"
      Me.cmbMode.Size = New System.Drawing.Size(59, 20)
      Me.cmbMode.TabIndex = 1
      Me.cmbMode.Visible = False
      '
      'btnKaiten180
      '
      Me.btnKaiten180.Location = New System.Drawing.Point(194, 8)
      Me.btnKaiten180.Name = "btnKaiten180"
      Me.btnKaiten180.Size = New System.Drawing.Size(40, 40)
      Me.btnKaiten180.TabIndex = 3
      Me.btnKaiten180.Text = "180"
      Me.btnKaiten180.UseVisualStyleBackColor = True
      '
      'btnKaiten90
      '
      Me.btnKaiten90.Location = New System.Drawing.Point(153, 8)
      Me.btnKaiten90.Name = "btnKaiten90"
      Me.btnKaiten90.Size = New System.Drawing.Size(40, 40)
      Me.btnKaiten90.TabIndex = 3
      Me.btnKaiten90.Text = "90"
      Me.btnKaiten90.UseVisualStyleBackColor = True
      '
      'btnSyuksyou
      '
      Me.btnSyuksyou.Location = New System.Drawing.Point(96, 8)
      Me.btnSyuksyou.Name = "btnSyuksyou"
      Me.btnSyuksyou.Size = New System.Drawing.Size(40, 40)
      Me.btnSyuksyou.TabIndex = 2
      Me.btnSyuksyou.Text = "縮小"
      Me.btnSyuksyou.UseVisualStyleBackColor = True
      '
      'btnKakudai
      '
      Me.btnKakudai.Location = New System.Drawing.Point(55, 8)
      Me.btnKakudai.Name = "btnKakudai"
      Me.btnKakudai.Size = New System.Drawing.Size(40, 40)
      Me.btnKakudai.TabIndex = 0
      Me.btnKakudai.Text = "拡大"
      Me.btnKakudai.UseVisualStyleBackColor = True
      '
      'ListView1
      '
      Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
      Me.ListView1.Location = New System.Drawing.Point(0, 0)
      Me.ListView1.Name = "ListView1"
      Me.ListView1.Size = New System.Drawing.Size(284, 190)
      Me.ListView1.TabIndex = 3
      Me.ListView1.UseCompatibleStateImageBehavior = False
      Me.ListView1.View = System.Windows.Forms.View.Details
      '
      'PimageKakudai
      '
      Me.PimageKakudai.Dock = System.Windows.Forms.DockStyle.Fill
      Me.PimageKakudai.Location = New System.Drawing.Point(0, 0)
      Me.PimageKakudai.Name = "PimageKakudai"
      Me.PimageKakudai.Size = New System.Drawing.Size(284, 188)
      Me.PimageKakudai.TabIndex = 4
      Me.PimageKakudai.TabStop = False
      '
      'Picture1
      '
      Me.Picture1.Location = New System.Drawing.Point(23, 79)
      Me.Picture1.Name = "Picture1"
      Me.Picture1.Size = New System.Drawing.Size(57, 52)
      Me.Picture1.TabIndex = 5
      Me.Picture1.TabStop = False
      '
      'Picture2
      '
      Me.Picture2.Location = New System.Drawing.Point(280, 58)
      Me.Picture2.Name = "Picture2"
      Me.Picture2.Size = New System.Drawing.Size(14, 37)
      Me.Picture2.TabIndex = 5
      Me.Picture2.TabStop = False
      '
      'Picture3
      '
      Me.Picture3.Location = New System.Drawing.Point(280, 101)
      Me.Picture3.Name = "Picture3"
      Me.Picture3.Size = New System.Drawing.Size(14, 41)
      Me.Picture3.TabIndex = 5
      Me.Picture3.TabStop = False
      '
      'SplitContainer1
      '
      Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.SplitContainer1.Location = New System.Drawing.Point(3, 58)
      Me.SplitContainer1.Name = "SplitContainer1"
      Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
      '
      'SplitContainer1.Panel1
      '
      Me.SplitContainer1.Panel1.AutoScroll = True
      Me.SplitContainer1.Panel1.Controls.Add(Me.Picture1)
      Me.SplitContainer1.Panel1.Controls.Add(Me.PimageKakudai)
      '
      'SplitContainer1.Panel2
      '
      Me.SplitContainer1.Panel2.Controls.Add(Me.ListView1)
      Me.SplitContainer1.Size = New System.Drawing.Size(284, 382)
      Me.SplitContainer1.SplitterDistance = 188
      Me.SplitContainer1.TabIndex = 6
      '
      'btnKaiten270
      '
      Me.btnKaiten270.Location = New System.Drawing.Point(235, 8)
      Me.btnKaiten270.Name = "btnKaiten270"
      Me.btnKaiten270.Size = New System.Drawing.Size(40, 40)
      Me.btnKaiten270.TabIndex = 3
      Me.btnKaiten270.Text = "270"
      Me.btnKaiten270.UseVisualStyleBackColor = True
      '
      'btnFill
      '
      Me.btnFill.ImageIndex = 0
      Me.btnFill.Location = New System.Drawing.Point(9, 9)
      Me.btnFill.Name = "btnFill"
      Me.btnFill.Size = New System.Drawing.Size(40, 40)
      Me.btnFill.TabIndex = 4
      Me.btnFill.UseVisualStyleBackColor = True
      '
      'GroupBox1
      '
      Me.GroupBox1.Controls.Add(Me.btnFill)
      Me.GroupBox1.Controls.Add(Me.btnKaiten270)
      Me.GroupBox1.Controls.Add(Me.btnKaiten180)
      Me.GroupBox1.Controls.Add(Me.btnKaiten90)
      Me.GroupBox1.Controls.Add(Me.btnSyuksyou)
      Me.GroupBox1.Controls.Add(Me.btnKakudai)
      Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
      Me.GroupBox1.Name = "GroupBox1"
      Me.GroupBox1.Size = New System.Drawing.Size(282, 52)
      Me.GroupBox1.TabIndex = 7
      Me.GroupBox1.TabStop = False
      '
      'frmTreeviewCalSub
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(296, 442)
      Me.Controls.Add(Me.GroupBox1)
      Me.Controls.Add(Me.SplitContainer1)
      Me.Controls.Add(Me.Picture3)
      Me.Controls.Add(Me.Picture2)
      Me.Controls.Add(Me.cmbMode)
      Me.Name = "frmTreeviewCalSub"
      Me.Text = "サブウィンドウ"
      CType(Me.PimageKakudai, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
      Me.SplitContainer1.Panel1.ResumeLayout(False)
      Me.SplitContainer1.Panel2.ResumeLayout(False)
      Me.SplitContainer1.ResumeLayout(False)
      Me.GroupBox1.ResumeLayout(False)
      Me.ResumeLayout(False)

   End Sub
   Friend WithEvents cmbMode As System.Windows.Forms.ComboBox
   Friend WithEvents btnKaiten90 As System.Windows.Forms.Button
   Friend WithEvents btnSyuksyou As System.Windows.Forms.Button
   Friend WithEvents ListView1 As System.Windows.Forms.ListView
   Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
   Friend WithEvents Picture2 As System.Windows.Forms.PictureBox
   Friend WithEvents Picture3 As System.Windows.Forms.PictureBox
   Public WithEvents PimageKakudai As System.Windows.Forms.PictureBox
   Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
   Private WithEvents btnKakudai As System.Windows.Forms.Button
   Friend WithEvents btnKaiten180 As System.Windows.Forms.Button
   Friend WithEvents btnKaiten270 As System.Windows.Forms.Button
   Friend WithEvents btnFill As System.Windows.Forms.Button
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
End Namespace
