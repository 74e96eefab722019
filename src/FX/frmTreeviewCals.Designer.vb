Namespace FX
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTreeviewCals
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.flpPhoto = New System.Windows.Forms.FlowLayoutPanel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.lblMes = New System.Windows.Forms.Label
        Me.lblScroll = New System.Windows.Forms.Label
        Me.lblintChildren = New System.Windows.Forms.Label
        Me.lblYososu = New System.Windows.Forms.Label
        Me.VScroll1 = New System.Windows.Forms.VScrollBar
        Me.lblParent = New System.Windows.Forms.Label
        Me.lblSelstatusCount = New System.Windows.Forms.Label
        Me.lblMes1 = New System.Windows.Forms.Label
        Me.lblSelstatusFile = New System.Windows.Forms.Label
        Me.CheckHyojiSubFolder = New System.Windows.Forms.CheckBox
        Me.CheckHyojiSankozu = New System.Windows.Forms.CheckBox
        Me.CheckHyojiSelected = New System.Windows.Forms.CheckBox
        Me.CheckHyojiDaihyo = New System.Windows.Forms.CheckBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.PImageKakudai = New System.Windows.Forms.PictureBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.cbxSubWindow = New System.Windows.Forms.CheckBox
        Me.cbxSelected = New System.Windows.Forms.CheckBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cbxMaisu = New System.Windows.Forms.ComboBox
        Me.pnlPhoto = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.pnlTV = New System.Windows.Forms.Panel
        Me.cbxAllCheck = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbx提出頻度写真Check = New System.Windows.Forms.CheckBox
        Me.cbxDaihyoCheck = New System.Windows.Forms.CheckBox
        Me.pnlSub = New System.Windows.Forms.Panel
        Me.cbxMaisu_selected = New System.Windows.Forms.ComboBox
        Me.cbxSyosai = New System.Windows.Forms.CheckBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.FLPPhotoSyosai = New System.Windows.Forms.FlowLayoutPanel
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.btnSaisentaku = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PImageKakudai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPhoto.SuspendLayout()
        Me.pnlTV.SuspendLayout()
        Me.pnlSub.SuspendLayout()
        Me.FLPPhotoSyosai.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 45)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.flpPhoto)
        Me.SplitContainer1.Size = New System.Drawing.Size(884, 477)
        Me.SplitContainer1.SplitterDistance = 173
        Me.SplitContainer1.TabIndex = 0
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.LineColor = System.Drawing.Color.Gold
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(173, 477)
        Me.TreeView1.TabIndex = 0
        '
        'flpPhoto
        '
        Me.flpPhoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.flpPhoto.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.flpPhoto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpPhoto.Location = New System.Drawing.Point(0, 0)
        Me.flpPhoto.Name = "flpPhoto"
        Me.flpPhoto.Size = New System.Drawing.Size(707, 477)
        Me.flpPhoto.TabIndex = 0
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(598, 524)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.Size = New System.Drawing.Size(327, 320)
        Me.DataGridView1.TabIndex = 46
        '
        'lblMes
        '
        Me.lblMes.AutoSize = True
        Me.lblMes.Location = New System.Drawing.Point(148, 18)
        Me.lblMes.Name = "lblMes"
        Me.lblMes.Size = New System.Drawing.Size(38, 12)
        Me.lblMes.TabIndex = 37
        Me.lblMes.Text = "Label1"
        Me.lblMes.Visible = False
        '
        'lblScroll
        '
        Me.lblScroll.AutoSize = True
        Me.lblScroll.Location = New System.Drawing.Point(98, 6)
        Me.lblScroll.Name = "lblScroll"
        Me.lblScroll.Size = New System.Drawing.Size(46, 12)
        Me.lblScroll.TabIndex = 36
        Me.lblScroll.Text = "lblScroll"
        Me.lblScroll.Visible = False
        '
        'lblintChildren
        '
        Me.lblintChildren.AutoSize = True
        Me.lblintChildren.Location = New System.Drawing.Point(0, 30)
        Me.lblintChildren.Name = "lblintChildren"
        Me.lblintChildren.Size = New System.Drawing.Size(72, 12)
        Me.lblintChildren.TabIndex = 35
        Me.lblintChildren.Text = "lblintChildren"
        Me.lblintChildren.Visible = False
        '
        'lblYososu
        '
        Me.lblYososu.AutoSize = True
        Me.lblYososu.Location = New System.Drawing.Point(1, 18)
        Me.lblYososu.Name = "lblYososu"
        Me.lblYososu.Size = New System.Drawing.Size(54, 12)
        Me.lblYososu.TabIndex = 34
        Me.lblYososu.Text = "lblYososu"
        Me.lblYososu.Visible = False
        '
        'VScroll1
        '
        Me.VScroll1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScroll1.Location = New System.Drawing.Point(886, 45)
        Me.VScroll1.Name = "VScroll1"
        Me.VScroll1.Size = New System.Drawing.Size(19, 476)
        Me.VScroll1.TabIndex = 33
        '
        'lblParent
        '
        Me.lblParent.AutoSize = True
        Me.lblParent.Location = New System.Drawing.Point(98, 18)
        Me.lblParent.Name = "lblParent"
        Me.lblParent.Size = New System.Drawing.Size(50, 12)
        Me.lblParent.TabIndex = 32
        Me.lblParent.Text = "lblParent"
        Me.lblParent.Visible = False
        '
        'lblSelstatusCount
        '
        Me.lblSelstatusCount.AutoSize = True
        Me.lblSelstatusCount.Location = New System.Drawing.Point(1, 7)
        Me.lblSelstatusCount.Name = "lblSelstatusCount"
        Me.lblSelstatusCount.Size = New System.Drawing.Size(95, 12)
        Me.lblSelstatusCount.TabIndex = 31
        Me.lblSelstatusCount.Text = "lblSelstatusCount"
        Me.lblSelstatusCount.Visible = False
        '
        'lblMes1
        '
        Me.lblMes1.AutoSize = True
        Me.lblMes1.Location = New System.Drawing.Point(98, 30)
        Me.lblMes1.Name = "lblMes1"
        Me.lblMes1.Size = New System.Drawing.Size(44, 12)
        Me.lblMes1.TabIndex = 30
        Me.lblMes1.Text = "lblMes1"
        Me.lblMes1.Visible = False
        '
        'lblSelstatusFile
        '
        Me.lblSelstatusFile.AutoSize = True
        Me.lblSelstatusFile.Location = New System.Drawing.Point(146, 5)
        Me.lblSelstatusFile.Name = "lblSelstatusFile"
        Me.lblSelstatusFile.Size = New System.Drawing.Size(84, 12)
        Me.lblSelstatusFile.TabIndex = 29
        Me.lblSelstatusFile.Text = "lblSelstatusFile"
        Me.lblSelstatusFile.Visible = False
        '
        'CheckHyojiSubFolder
        '
        Me.CheckHyojiSubFolder.AutoSize = True
        Me.CheckHyojiSubFolder.Location = New System.Drawing.Point(152, 18)
        Me.CheckHyojiSubFolder.Name = "CheckHyojiSubFolder"
        Me.CheckHyojiSubFolder.Size = New System.Drawing.Size(121, 16)
        Me.CheckHyojiSubFolder.TabIndex = 26
        Me.CheckHyojiSubFolder.Text = "サブフォルダーも表示"
        Me.CheckHyojiSubFolder.UseVisualStyleBackColor = True
        '
        'CheckHyojiSankozu
        '
        Me.CheckHyojiSankozu.AutoSize = True
        Me.CheckHyojiSankozu.Location = New System.Drawing.Point(152, 3)
        Me.CheckHyojiSankozu.Name = "CheckHyojiSankozu"
        Me.CheckHyojiSankozu.Size = New System.Drawing.Size(93, 16)
        Me.CheckHyojiSankozu.TabIndex = 25
        Me.CheckHyojiSankozu.Text = "参考図を表示"
        Me.CheckHyojiSankozu.UseVisualStyleBackColor = True
        '
        'CheckHyojiSelected
        '
        Me.CheckHyojiSelected.AutoSize = True
        Me.CheckHyojiSelected.Location = New System.Drawing.Point(57, 3)
        Me.CheckHyojiSelected.Name = "CheckHyojiSelected"
        Me.CheckHyojiSelected.Size = New System.Drawing.Size(93, 16)
        Me.CheckHyojiSelected.TabIndex = 28
        Me.CheckHyojiSelected.Text = "選択写真のみ"
        Me.CheckHyojiSelected.UseVisualStyleBackColor = True
        '
        'CheckHyojiDaihyo
        '
        Me.CheckHyojiDaihyo.AutoSize = True
        Me.CheckHyojiDaihyo.Location = New System.Drawing.Point(57, 18)
        Me.CheckHyojiDaihyo.Name = "CheckHyojiDaihyo"
        Me.CheckHyojiDaihyo.Size = New System.Drawing.Size(93, 16)
        Me.CheckHyojiDaihyo.TabIndex = 27
        Me.CheckHyojiDaihyo.Text = "代表写真のみ"
        Me.CheckHyojiDaihyo.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(73, 5)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 23)
        Me.btnClose.TabIndex = 24
        Me.btnClose.Text = "OK"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'PImageKakudai
        '
        Me.PImageKakudai.Location = New System.Drawing.Point(375, 461)
        Me.PImageKakudai.Name = "PImageKakudai"
        Me.PImageKakudai.Size = New System.Drawing.Size(217, 138)
        Me.PImageKakudai.TabIndex = 19
        Me.PImageKakudai.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(137, 5)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(66, 23)
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'cbxSubWindow
        '
        Me.cbxSubWindow.AutoSize = True
        Me.cbxSubWindow.Location = New System.Drawing.Point(6, 3)
        Me.cbxSubWindow.Name = "cbxSubWindow"
        Me.cbxSubWindow.Size = New System.Drawing.Size(105, 16)
        Me.cbxSubWindow.TabIndex = 44
        Me.cbxSubWindow.Text = "詳細画面を表示"
        Me.cbxSubWindow.UseVisualStyleBackColor = True
        '
        'cbxSelected
        '
        Me.cbxSelected.AutoSize = True
        Me.cbxSelected.Location = New System.Drawing.Point(6, 18)
        Me.cbxSelected.Name = "cbxSelected"
        Me.cbxSelected.Size = New System.Drawing.Size(105, 16)
        Me.cbxSelected.TabIndex = 44
        Me.cbxSelected.Text = "選択画面を表示"
        Me.cbxSelected.UseVisualStyleBackColor = True
        '
        'cbxMaisu
        '
        Me.cbxMaisu.FormattingEnabled = True
        Me.cbxMaisu.Items.AddRange(New Object() {"4枚", "9枚", "16枚", "25枚"})
        Me.cbxMaisu.Location = New System.Drawing.Point(276, 14)
        Me.cbxMaisu.Name = "cbxMaisu"
        Me.cbxMaisu.Size = New System.Drawing.Size(46, 20)
        Me.cbxMaisu.TabIndex = 45
        '
        'pnlPhoto
        '
        Me.pnlPhoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlPhoto.Controls.Add(Me.cbxMaisu)
        Me.pnlPhoto.Controls.Add(Me.CheckHyojiSubFolder)
        Me.pnlPhoto.Controls.Add(Me.Label4)
        Me.pnlPhoto.Controls.Add(Me.CheckHyojiDaihyo)
        Me.pnlPhoto.Controls.Add(Me.CheckHyojiSankozu)
        Me.pnlPhoto.Controls.Add(Me.CheckHyojiSelected)
        Me.pnlPhoto.Location = New System.Drawing.Point(187, 5)
        Me.pnlPhoto.Name = "pnlPhoto"
        Me.pnlPhoto.Size = New System.Drawing.Size(329, 37)
        Me.pnlPhoto.TabIndex = 47
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 49
        Me.Label4.Text = "写真表示"
        '
        'pnlTV
        '
        Me.pnlTV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlTV.Controls.Add(Me.cbxAllCheck)
        Me.pnlTV.Controls.Add(Me.Label1)
        Me.pnlTV.Controls.Add(Me.cbx提出頻度写真Check)
        Me.pnlTV.Controls.Add(Me.cbxDaihyoCheck)
        Me.pnlTV.Location = New System.Drawing.Point(3, 5)
        Me.pnlTV.Name = "pnlTV"
        Me.pnlTV.Size = New System.Drawing.Size(178, 37)
        Me.pnlTV.TabIndex = 48
        '
        'cbxAllCheck
        '
        Me.cbxAllCheck.AutoSize = True
        Me.cbxAllCheck.Location = New System.Drawing.Point(29, 19)
        Me.cbxAllCheck.Name = "cbxAllCheck"
        Me.cbxAllCheck.Size = New System.Drawing.Size(69, 16)
        Me.cbxAllCheck.TabIndex = 44
        Me.cbxAllCheck.Text = "全て対象"
        Me.cbxAllCheck.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 12)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "ツリーチェックの対象"
        '
        'cbx提出頻度写真Check
        '
        Me.cbx提出頻度写真Check.AutoSize = True
        Me.cbx提出頻度写真Check.Location = New System.Drawing.Point(103, 3)
        Me.cbx提出頻度写真Check.Name = "cbx提出頻度写真Check"
        Me.cbx提出頻度写真Check.Size = New System.Drawing.Size(72, 16)
        Me.cbx提出頻度写真Check.TabIndex = 42
        Me.cbx提出頻度写真Check.Text = "提出頻度"
        Me.cbx提出頻度写真Check.UseVisualStyleBackColor = True
        '
        'cbxDaihyoCheck
        '
        Me.cbxDaihyoCheck.AutoSize = True
        Me.cbxDaihyoCheck.Location = New System.Drawing.Point(103, 19)
        Me.cbxDaihyoCheck.Name = "cbxDaihyoCheck"
        Me.cbxDaihyoCheck.Size = New System.Drawing.Size(72, 16)
        Me.cbxDaihyoCheck.TabIndex = 41
        Me.cbxDaihyoCheck.Text = "代表写真"
        Me.cbxDaihyoCheck.UseVisualStyleBackColor = True
        '
        'pnlSub
        '
        Me.pnlSub.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.pnlSub.Controls.Add(Me.cbxMaisu_selected)
        Me.pnlSub.Controls.Add(Me.cbxSyosai)
        Me.pnlSub.Controls.Add(Me.cbxSubWindow)
        Me.pnlSub.Controls.Add(Me.cbxSelected)
        Me.pnlSub.Location = New System.Drawing.Point(523, 5)
        Me.pnlSub.Name = "pnlSub"
        Me.pnlSub.Size = New System.Drawing.Size(173, 37)
        Me.pnlSub.TabIndex = 50
        '
        'cbxMaisu_selected
        '
        Me.cbxMaisu_selected.FormattingEnabled = True
        Me.cbxMaisu_selected.Items.AddRange(New Object() {"4枚", "9枚", "16枚", "25枚"})
        Me.cbxMaisu_selected.Location = New System.Drawing.Point(116, 14)
        Me.cbxMaisu_selected.Name = "cbxMaisu_selected"
        Me.cbxMaisu_selected.Size = New System.Drawing.Size(46, 20)
        Me.cbxMaisu_selected.TabIndex = 45
        '
        'cbxSyosai
        '
        Me.cbxSyosai.AutoSize = True
        Me.cbxSyosai.Location = New System.Drawing.Point(117, 0)
        Me.cbxSyosai.Name = "cbxSyosai"
        Me.cbxSyosai.Size = New System.Drawing.Size(48, 16)
        Me.cbxSyosai.TabIndex = 50
        Me.cbxSyosai.Text = "詳細"
        Me.cbxSyosai.UseVisualStyleBackColor = True
        Me.cbxSyosai.Visible = False
        '
        'ListView1
        '
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(3, 3)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(71, 72)
        Me.ListView1.TabIndex = 52
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'FLPPhotoSyosai
        '
        Me.FLPPhotoSyosai.Controls.Add(Me.ListView1)
        Me.FLPPhotoSyosai.Location = New System.Drawing.Point(168, 413)
        Me.FLPPhotoSyosai.Name = "FLPPhotoSyosai"
        Me.FLPPhotoSyosai.Size = New System.Drawing.Size(102, 89)
        Me.FLPPhotoSyosai.TabIndex = 53
        Me.FLPPhotoSyosai.Visible = False
        '
        'pnlBottom
        '
        Me.pnlBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.Controls.Add(Me.btnSaisentaku)
        Me.pnlBottom.Controls.Add(Me.btnCancel)
        Me.pnlBottom.Controls.Add(Me.btnClose)
        Me.pnlBottom.Location = New System.Drawing.Point(697, 8)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.Size = New System.Drawing.Size(205, 32)
        Me.pnlBottom.TabIndex = 54
        '
        'btnSaisentaku
        '
        Me.btnSaisentaku.BackColor = System.Drawing.Color.Cyan
        Me.btnSaisentaku.Location = New System.Drawing.Point(5, 5)
        Me.btnSaisentaku.Name = "btnSaisentaku"
        Me.btnSaisentaku.Size = New System.Drawing.Size(64, 23)
        Me.btnSaisentaku.TabIndex = 42
        Me.btnSaisentaku.Text = "再選択"
        Me.btnSaisentaku.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(914, 24)
        Me.MenuStrip1.TabIndex = 55
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'frmTreeviewCals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(914, 553)
        Me.Controls.Add(Me.pnlBottom)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.FLPPhotoSyosai)
        Me.Controls.Add(Me.pnlSub)
        Me.Controls.Add(Me.pnlTV)
        Me.Controls.Add(Me.pnlPhoto)
        Me.Controls.Add(Me.PImageKakudai)
        Me.Controls.Add(Me.lblMes)
        Me.Controls.Add(Me.lblScroll)
        Me.Controls.Add(Me.lblintChildren)
        Me.Controls.Add(Me.lblYososu)
        Me.Controls.Add(Me.VScroll1)
        Me.Controls.Add(Me.lblParent)
        Me.Controls.Add(Me.lblSelstatusCount)
        Me.Controls.Add(Me.lblMes1)
        Me.Controls.Add(Me.lblSelstatusFile)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmTreeviewCals"
        Me.Text = "frmTreeviewCals"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PImageKakudai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPhoto.ResumeLayout(False)
        Me.pnlPhoto.PerformLayout()
        Me.pnlTV.ResumeLayout(False)
        Me.pnlTV.PerformLayout()
        Me.pnlSub.ResumeLayout(False)
        Me.pnlSub.PerformLayout()
        Me.FLPPhotoSyosai.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents flpPhoto As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblMes As System.Windows.Forms.Label
    Friend WithEvents lblScroll As System.Windows.Forms.Label
    Friend WithEvents lblintChildren As System.Windows.Forms.Label
    Friend WithEvents lblYososu As System.Windows.Forms.Label
    Friend WithEvents VScroll1 As System.Windows.Forms.VScrollBar
    Friend WithEvents lblParent As System.Windows.Forms.Label
    Friend WithEvents lblSelstatusCount As System.Windows.Forms.Label
    Friend WithEvents lblMes1 As System.Windows.Forms.Label
    Friend WithEvents lblSelstatusFile As System.Windows.Forms.Label
    Friend WithEvents CheckHyojiSubFolder As System.Windows.Forms.CheckBox
    Friend WithEvents CheckHyojiSankozu As System.Windows.Forms.CheckBox
    Public WithEvents CheckHyojiSelected As System.Windows.Forms.CheckBox
    Friend WithEvents CheckHyojiDaihyo As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PImageKakudai As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents cbxSubWindow As System.Windows.Forms.CheckBox
    Friend WithEvents cbxSelected As System.Windows.Forms.CheckBox
    Public WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cbxMaisu As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents pnlPhoto As System.Windows.Forms.Panel
    Friend WithEvents pnlTV As System.Windows.Forms.Panel
    Friend WithEvents cbx提出頻度写真Check As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDaihyoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbxAllCheck As System.Windows.Forms.CheckBox
    Friend WithEvents pnlSub As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbxSyosai As System.Windows.Forms.CheckBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents FLPPhotoSyosai As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cbxMaisu_selected As System.Windows.Forms.ComboBox
    Friend WithEvents pnlBottom As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents btnSaisentaku As System.Windows.Forms.Button
End Class
End Namespace
