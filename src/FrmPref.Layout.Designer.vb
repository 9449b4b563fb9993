Partial Class FrmPref
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます.  
        'コード エディタを使って変更しないでください。
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPref))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.ENDD = New System.Windows.Forms.ToolStripMenuItem
		Me.maph = New System.Windows.Forms.ToolStripMenuItem
		Me.pfail = New System.Windows.Forms.ToolStripMenuItem
		Me.nextp = New System.Windows.Forms.ToolStripMenuItem
		Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
		Me.Command4 = New System.Windows.Forms.Button
		Me.Command3 = New System.Windows.Forms.Button
		Me.kaku = New System.Windows.Forms.Button
		Me.List1 = New System.Windows.Forms.ListBox
		Me.Command1 = New System.Windows.Forms.Button
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me._mesb_50 = New System.Windows.Forms.Label
		Me._mesb_49 = New System.Windows.Forms.Label
		Me._mesb_48 = New System.Windows.Forms.Label
		Me._mesb_47 = New System.Windows.Forms.Label
		Me._mesb_46 = New System.Windows.Forms.Label
		Me._mesb_45 = New System.Windows.Forms.Label
		Me._mesb_44 = New System.Windows.Forms.Label
		Me._mesb_43 = New System.Windows.Forms.Label
		Me._mesb_42 = New System.Windows.Forms.Label
		Me._mesb_41 = New System.Windows.Forms.Label
		Me._marub_50 = New System.Windows.Forms.PictureBox
		Me._marub_49 = New System.Windows.Forms.PictureBox
		Me._marub_48 = New System.Windows.Forms.PictureBox
		Me._marub_47 = New System.Windows.Forms.PictureBox
		Me._marub_46 = New System.Windows.Forms.PictureBox
		Me._marub_45 = New System.Windows.Forms.PictureBox
		Me._marub_44 = New System.Windows.Forms.PictureBox
		Me._marub_43 = New System.Windows.Forms.PictureBox
		Me._marub_42 = New System.Windows.Forms.PictureBox
		Me._marub_41 = New System.Windows.Forms.PictureBox
		Me._marub_40 = New System.Windows.Forms.PictureBox
		Me._marub_39 = New System.Windows.Forms.PictureBox
		Me._marub_38 = New System.Windows.Forms.PictureBox
		Me._marub_37 = New System.Windows.Forms.PictureBox
		Me._marub_36 = New System.Windows.Forms.PictureBox
		Me._marub_35 = New System.Windows.Forms.PictureBox
		Me._marub_34 = New System.Windows.Forms.PictureBox
		Me._marub_33 = New System.Windows.Forms.PictureBox
		Me._marub_32 = New System.Windows.Forms.PictureBox
		Me._marub_31 = New System.Windows.Forms.PictureBox
		Me._mesb_40 = New System.Windows.Forms.Label
		Me._mesb_39 = New System.Windows.Forms.Label
		Me._mesb_38 = New System.Windows.Forms.Label
		Me._mesb_37 = New System.Windows.Forms.Label
		Me._mesb_36 = New System.Windows.Forms.Label
		Me._mesb_35 = New System.Windows.Forms.Label
		Me._mesb_34 = New System.Windows.Forms.Label
		Me._mesb_33 = New System.Windows.Forms.Label
		Me._mesb_32 = New System.Windows.Forms.Label
		Me._mesb_31 = New System.Windows.Forms.Label
		Me._mesb_30 = New System.Windows.Forms.Label
		Me._mesb_29 = New System.Windows.Forms.Label
		Me._mesb_28 = New System.Windows.Forms.Label
		Me._mesb_27 = New System.Windows.Forms.Label
		Me._mesb_26 = New System.Windows.Forms.Label
		Me._mesb_25 = New System.Windows.Forms.Label
		Me._mesb_24 = New System.Windows.Forms.Label
		Me._mesb_23 = New System.Windows.Forms.Label
		Me._mesb_22 = New System.Windows.Forms.Label
		Me._mesb_21 = New System.Windows.Forms.Label
		Me._mesb_20 = New System.Windows.Forms.Label
		Me._mesb_19 = New System.Windows.Forms.Label
		Me._mesb_18 = New System.Windows.Forms.Label
		Me._mesb_17 = New System.Windows.Forms.Label
		Me._mesb_16 = New System.Windows.Forms.Label
		Me._mesb_15 = New System.Windows.Forms.Label
		Me._mesb_14 = New System.Windows.Forms.Label
		Me._mesb_13 = New System.Windows.Forms.Label
		Me._mesb_12 = New System.Windows.Forms.Label
		Me._mesb_11 = New System.Windows.Forms.Label
		Me._mesb_10 = New System.Windows.Forms.Label
		Me._mesb_9 = New System.Windows.Forms.Label
		Me._mesb_8 = New System.Windows.Forms.Label
		Me._mesb_7 = New System.Windows.Forms.Label
		Me._mesb_6 = New System.Windows.Forms.Label
		Me._mesb_5 = New System.Windows.Forms.Label
		Me._mesb_4 = New System.Windows.Forms.Label
		Me._mesb_3 = New System.Windows.Forms.Label
		Me._mesb_2 = New System.Windows.Forms.Label
		Me._mesb_1 = New System.Windows.Forms.Label
		Me._mesb_0 = New System.Windows.Forms.Label
		Me._marub_30 = New System.Windows.Forms.PictureBox
		Me._marub_29 = New System.Windows.Forms.PictureBox
		Me._marub_28 = New System.Windows.Forms.PictureBox
		Me._marub_27 = New System.Windows.Forms.PictureBox
		Me._marub_26 = New System.Windows.Forms.PictureBox
		Me._marub_25 = New System.Windows.Forms.PictureBox
		Me._marub_24 = New System.Windows.Forms.PictureBox
		Me._marub_23 = New System.Windows.Forms.PictureBox
		Me._marub_22 = New System.Windows.Forms.PictureBox
		Me._marub_21 = New System.Windows.Forms.PictureBox
		Me._marub_20 = New System.Windows.Forms.PictureBox
		Me._marub_19 = New System.Windows.Forms.PictureBox
		Me._marub_18 = New System.Windows.Forms.PictureBox
		Me._marub_17 = New System.Windows.Forms.PictureBox
		Me._marub_16 = New System.Windows.Forms.PictureBox
		Me._marub_15 = New System.Windows.Forms.PictureBox
		Me._marub_14 = New System.Windows.Forms.PictureBox
		Me._marub_13 = New System.Windows.Forms.PictureBox
		Me._marub_12 = New System.Windows.Forms.PictureBox
		Me._marub_11 = New System.Windows.Forms.PictureBox
		Me._marub_10 = New System.Windows.Forms.PictureBox
		Me._marub_9 = New System.Windows.Forms.PictureBox
		Me._marub_8 = New System.Windows.Forms.PictureBox
		Me._marub_7 = New System.Windows.Forms.PictureBox
		Me._marub_6 = New System.Windows.Forms.PictureBox
		Me._marub_5 = New System.Windows.Forms.PictureBox
		Me._marub_4 = New System.Windows.Forms.PictureBox
		Me._marub_3 = New System.Windows.Forms.PictureBox
		Me._marub_2 = New System.Windows.Forms.PictureBox
		Me._marub_1 = New System.Windows.Forms.PictureBox
		Me._marub_0 = New System.Windows.Forms.PictureBox
		Me.marub = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
		Me.mesb = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.VScroll4 = New System.Windows.Forms.VScrollBar
		Me.HScroll1 = New System.Windows.Forms.HScrollBar
		Me.syuku = New System.Windows.Forms.Button
		Me.mkaku = New System.Windows.Forms.Button
		Me.moto = New System.Windows.Forms.Button
		Me.cmt = New System.Windows.Forms.Label
		Me.mmap = New System.Windows.Forms.PictureBox
		Me.nmchg = New System.Windows.Forms.TextBox
		Me.mback = New System.Windows.Forms.Button
		Me.pgo = New System.Windows.Forms.Button
		Me.pback = New System.Windows.Forms.Button
		Me.glist = New System.Windows.Forms.ComboBox
		Me.vgo = New System.Windows.Forms.Button
		Me.vstop = New System.Windows.Forms.Button
		Me.vpause = New System.Windows.Forms.Button
		Me.image3 = New System.Windows.Forms.PictureBox
		Me.MainMenu1.SuspendLayout()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me._marub_0, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.marub, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mesb, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.mmap, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.image3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ENDD, Me.maph, Me.pfail, Me.nextp, Me.ヘルプToolStripMenuItem})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(720, 24)
		Me.MainMenu1.TabIndex = 114
		'
		'ENDD
		'
		Me.ENDD.Name = "ENDD"
		Me.ENDD.Size = New System.Drawing.Size(90, 20)
		Me.ENDD.Text = "日本地図へ(&X)"
		'
		'maph
		'
		Me.maph.Name = "maph"
		Me.maph.Size = New System.Drawing.Size(68, 20)
		Me.maph.Text = "地図へ(&M)"
		'
		'pfail
		'
		Me.pfail.Name = "pfail"
		Me.pfail.Size = New System.Drawing.Size(79, 20)
		Me.pfail.Text = "画像登録(&L)"
		'
		'nextp
		'
		Me.nextp.Name = "nextp"
		Me.nextp.Size = New System.Drawing.Size(99, 20)
		Me.nextp.Text = "別画像・動画(&A)"
		'
		'ヘルプToolStripMenuItem
		'
		Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
		Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
		Me.ヘルプToolStripMenuItem.Text = "ヘルプ(&H)"
		'
		'Command4
		'
		Me.Command4.BackColor = System.Drawing.SystemColors.Control
		Me.Command4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command4.ForeColor = System.Drawing.Color.Black
		Me.Command4.Location = New System.Drawing.Point(663, 564)
		Me.Command4.Name = "Command4"
		Me.Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command4.Size = New System.Drawing.Size(57, 22)
		Me.Command4.TabIndex = 57
		Me.Command4.Text = "●消す"
		Me.Command4.UseVisualStyleBackColor = False
		'
		'Command3
		'
		Me.Command3.BackColor = System.Drawing.SystemColors.Control
		Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command3.Location = New System.Drawing.Point(0, 632)
		Me.Command3.Name = "Command3"
		Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command3.Size = New System.Drawing.Size(25, 15)
		Me.Command3.TabIndex = 56
		Me.Command3.Text = "Command3"
		Me.Command3.UseVisualStyleBackColor = False
		'
		'kaku
		'
		Me.kaku.BackColor = System.Drawing.SystemColors.Control
		Me.kaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.kaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.kaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kaku.Location = New System.Drawing.Point(691, 565)
		Me.kaku.Name = "kaku"
		Me.kaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kaku.Size = New System.Drawing.Size(29, 21)
		Me.kaku.TabIndex = 1
		Me.kaku.Text = "拡"
		Me.kaku.UseVisualStyleBackColor = False
		'
		'List1
		'
		Me.List1.BackColor = System.Drawing.SystemColors.Window
		Me.List1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.List1.Cursor = System.Windows.Forms.Cursors.Default
		Me.List1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.List1.ItemHeight = 12
		Me.List1.Items.AddRange(New Object() {"地点移動", "地点削除", "最背面へ", "地点名変更", "マーク変更"})
		Me.List1.Location = New System.Drawing.Point(376, 248)
		Me.List1.Name = "List1"
		Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.List1.Size = New System.Drawing.Size(69, 74)
		Me.List1.TabIndex = 54
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(12, 31)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(73, 25)
		Me.Command1.TabIndex = 55
		Me.Command1.Text = "データ保存"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Location = New System.Drawing.Point(0, 564)
		Me.Text1.MaxLength = 0
		Me.Text1.Multiline = True
		Me.Text1.Name = "Text1"
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(665, 41)
		Me.Text1.TabIndex = 0
		Me.Text1.Text = "Text1"
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Location = New System.Drawing.Point(0, 24)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(138, 61)
		Me.Image1.TabIndex = 58
		Me.Image1.TabStop = False
		'
		'Image2
		'
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(0, 120)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(138, 54)
		Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Image2.TabIndex = 59
		Me.Image2.TabStop = False
		'
		'_mesb_50
		'
		Me._mesb_50.AutoSize = True
		Me._mesb_50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_50.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_50, CType(50, Short))
		Me._mesb_50.Location = New System.Drawing.Point(648, 520)
		Me._mesb_50.Name = "_mesb_50"
		Me._mesb_50.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_50.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_50.Size = New System.Drawing.Size(37, 14)
		Me._mesb_50.TabIndex = 53
		Me._mesb_50.Text = "Label1"
		'
		'_mesb_49
		'
		Me._mesb_49.AutoSize = True
		Me._mesb_49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_49.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_49, CType(49, Short))
		Me._mesb_49.Location = New System.Drawing.Point(648, 504)
		Me._mesb_49.Name = "_mesb_49"
		Me._mesb_49.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_49.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_49.Size = New System.Drawing.Size(37, 14)
		Me._mesb_49.TabIndex = 52
		Me._mesb_49.Text = "Label1"
		'
		'_mesb_48
		'
		Me._mesb_48.AutoSize = True
		Me._mesb_48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_48.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_48, CType(48, Short))
		Me._mesb_48.Location = New System.Drawing.Point(648, 488)
		Me._mesb_48.Name = "_mesb_48"
		Me._mesb_48.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_48.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_48.Size = New System.Drawing.Size(37, 14)
		Me._mesb_48.TabIndex = 51
		Me._mesb_48.Text = "Label1"
		'
		'_mesb_47
		'
		Me._mesb_47.AutoSize = True
		Me._mesb_47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_47.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_47, CType(47, Short))
		Me._mesb_47.Location = New System.Drawing.Point(648, 472)
		Me._mesb_47.Name = "_mesb_47"
		Me._mesb_47.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_47.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_47.Size = New System.Drawing.Size(37, 14)
		Me._mesb_47.TabIndex = 50
		Me._mesb_47.Text = "Label1"
		'
		'_mesb_46
		'
		Me._mesb_46.AutoSize = True
		Me._mesb_46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_46.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_46, CType(46, Short))
		Me._mesb_46.Location = New System.Drawing.Point(648, 456)
		Me._mesb_46.Name = "_mesb_46"
		Me._mesb_46.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_46.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_46.Size = New System.Drawing.Size(37, 14)
		Me._mesb_46.TabIndex = 49
		Me._mesb_46.Text = "Label1"
		'
		'_mesb_45
		'
		Me._mesb_45.AutoSize = True
		Me._mesb_45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_45.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_45, CType(45, Short))
		Me._mesb_45.Location = New System.Drawing.Point(648, 440)
		Me._mesb_45.Name = "_mesb_45"
		Me._mesb_45.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_45.Size = New System.Drawing.Size(37, 14)
		Me._mesb_45.TabIndex = 48
		Me._mesb_45.Text = "Label1"
		'
		'_mesb_44
		'
		Me._mesb_44.AutoSize = True
		Me._mesb_44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_44.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_44, CType(44, Short))
		Me._mesb_44.Location = New System.Drawing.Point(648, 416)
		Me._mesb_44.Name = "_mesb_44"
		Me._mesb_44.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_44.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_44.Size = New System.Drawing.Size(37, 14)
		Me._mesb_44.TabIndex = 47
		Me._mesb_44.Text = "Label1"
		'
		'_mesb_43
		'
		Me._mesb_43.AutoSize = True
		Me._mesb_43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_43.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_43, CType(43, Short))
		Me._mesb_43.Location = New System.Drawing.Point(648, 400)
		Me._mesb_43.Name = "_mesb_43"
		Me._mesb_43.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_43.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_43.Size = New System.Drawing.Size(37, 14)
		Me._mesb_43.TabIndex = 46
		Me._mesb_43.Text = "Label1"
		'
		'_mesb_42
		'
		Me._mesb_42.AutoSize = True
		Me._mesb_42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_42.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_42, CType(42, Short))
		Me._mesb_42.Location = New System.Drawing.Point(648, 384)
		Me._mesb_42.Name = "_mesb_42"
		Me._mesb_42.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_42.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_42.Size = New System.Drawing.Size(37, 14)
		Me._mesb_42.TabIndex = 45
		Me._mesb_42.Text = "Label1"
		'
		'_mesb_41
		'
		Me._mesb_41.AutoSize = True
		Me._mesb_41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_41.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_41, CType(41, Short))
		Me._mesb_41.Location = New System.Drawing.Point(648, 368)
		Me._mesb_41.Name = "_mesb_41"
		Me._mesb_41.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_41.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_41.Size = New System.Drawing.Size(37, 14)
		Me._mesb_41.TabIndex = 44
		Me._mesb_41.Text = "Label1"
		'
		'_marub_50
		'
		Me._marub_50.BackColor = System.Drawing.Color.Transparent
		Me._marub_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_50.Image = CType(resources.GetObject("_marub_50.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_50, CType(50, Short))
		Me._marub_50.Location = New System.Drawing.Point(632, 520)
		Me._marub_50.Name = "_marub_50"
		Me._marub_50.Size = New System.Drawing.Size(9, 9)
		Me._marub_50.TabIndex = 60
		Me._marub_50.TabStop = False
		'
		'_marub_49
		'
		Me._marub_49.BackColor = System.Drawing.Color.Transparent
		Me._marub_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_49.Image = CType(resources.GetObject("_marub_49.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_49, CType(49, Short))
		Me._marub_49.Location = New System.Drawing.Point(632, 504)
		Me._marub_49.Name = "_marub_49"
		Me._marub_49.Size = New System.Drawing.Size(9, 9)
		Me._marub_49.TabIndex = 61
		Me._marub_49.TabStop = False
		'
		'_marub_48
		'
		Me._marub_48.BackColor = System.Drawing.Color.Transparent
		Me._marub_48.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_48.Image = CType(resources.GetObject("_marub_48.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_48, CType(48, Short))
		Me._marub_48.Location = New System.Drawing.Point(632, 488)
		Me._marub_48.Name = "_marub_48"
		Me._marub_48.Size = New System.Drawing.Size(9, 9)
		Me._marub_48.TabIndex = 62
		Me._marub_48.TabStop = False
		'
		'_marub_47
		'
		Me._marub_47.BackColor = System.Drawing.Color.Transparent
		Me._marub_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_47.Image = CType(resources.GetObject("_marub_47.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_47, CType(47, Short))
		Me._marub_47.Location = New System.Drawing.Point(632, 472)
		Me._marub_47.Name = "_marub_47"
		Me._marub_47.Size = New System.Drawing.Size(9, 9)
		Me._marub_47.TabIndex = 63
		Me._marub_47.TabStop = False
		'
		'_marub_46
		'
		Me._marub_46.BackColor = System.Drawing.Color.Transparent
		Me._marub_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_46.Image = CType(resources.GetObject("_marub_46.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_46, CType(46, Short))
		Me._marub_46.Location = New System.Drawing.Point(632, 456)
		Me._marub_46.Name = "_marub_46"
		Me._marub_46.Size = New System.Drawing.Size(9, 9)
		Me._marub_46.TabIndex = 64
		Me._marub_46.TabStop = False
		'
		'_marub_45
		'
		Me._marub_45.BackColor = System.Drawing.Color.Transparent
		Me._marub_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_45.Image = CType(resources.GetObject("_marub_45.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_45, CType(45, Short))
		Me._marub_45.Location = New System.Drawing.Point(632, 440)
		Me._marub_45.Name = "_marub_45"
		Me._marub_45.Size = New System.Drawing.Size(9, 9)
		Me._marub_45.TabIndex = 65
		Me._marub_45.TabStop = False
		'
		'_marub_44
		'
		Me._marub_44.BackColor = System.Drawing.Color.Transparent
		Me._marub_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_44.Image = CType(resources.GetObject("_marub_44.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_44, CType(44, Short))
		Me._marub_44.Location = New System.Drawing.Point(632, 416)
		Me._marub_44.Name = "_marub_44"
		Me._marub_44.Size = New System.Drawing.Size(9, 9)
		Me._marub_44.TabIndex = 66
		Me._marub_44.TabStop = False
		'
		'_marub_43
		'
		Me._marub_43.BackColor = System.Drawing.Color.Transparent
		Me._marub_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_43.Image = CType(resources.GetObject("_marub_43.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_43, CType(43, Short))
		Me._marub_43.Location = New System.Drawing.Point(632, 400)
		Me._marub_43.Name = "_marub_43"
		Me._marub_43.Size = New System.Drawing.Size(9, 9)
		Me._marub_43.TabIndex = 67
		Me._marub_43.TabStop = False
		'
		'_marub_42
		'
		Me._marub_42.BackColor = System.Drawing.Color.Transparent
		Me._marub_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_42.Image = CType(resources.GetObject("_marub_42.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_42, CType(42, Short))
		Me._marub_42.Location = New System.Drawing.Point(632, 384)
		Me._marub_42.Name = "_marub_42"
		Me._marub_42.Size = New System.Drawing.Size(9, 9)
		Me._marub_42.TabIndex = 68
		Me._marub_42.TabStop = False
		'
		'_marub_41
		'
		Me._marub_41.BackColor = System.Drawing.Color.Transparent
		Me._marub_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_41.Image = CType(resources.GetObject("_marub_41.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_41, CType(41, Short))
		Me._marub_41.Location = New System.Drawing.Point(632, 368)
		Me._marub_41.Name = "_marub_41"
		Me._marub_41.Size = New System.Drawing.Size(9, 9)
		Me._marub_41.TabIndex = 69
		Me._marub_41.TabStop = False
		'
		'_marub_40
		'
		Me._marub_40.BackColor = System.Drawing.Color.Transparent
		Me._marub_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_40.Image = CType(resources.GetObject("_marub_40.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_40, CType(40, Short))
		Me._marub_40.Location = New System.Drawing.Point(632, 344)
		Me._marub_40.Name = "_marub_40"
		Me._marub_40.Size = New System.Drawing.Size(9, 9)
		Me._marub_40.TabIndex = 71
		Me._marub_40.TabStop = False
		'
		'_marub_39
		'
		Me._marub_39.BackColor = System.Drawing.Color.Transparent
		Me._marub_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_39.Image = CType(resources.GetObject("_marub_39.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_39, CType(39, Short))
		Me._marub_39.Location = New System.Drawing.Point(632, 328)
		Me._marub_39.Name = "_marub_39"
		Me._marub_39.Size = New System.Drawing.Size(9, 9)
		Me._marub_39.TabIndex = 72
		Me._marub_39.TabStop = False
		'
		'_marub_38
		'
		Me._marub_38.BackColor = System.Drawing.Color.Transparent
		Me._marub_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_38.Image = CType(resources.GetObject("_marub_38.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_38, CType(38, Short))
		Me._marub_38.Location = New System.Drawing.Point(632, 312)
		Me._marub_38.Name = "_marub_38"
		Me._marub_38.Size = New System.Drawing.Size(9, 9)
		Me._marub_38.TabIndex = 73
		Me._marub_38.TabStop = False
		'
		'_marub_37
		'
		Me._marub_37.BackColor = System.Drawing.Color.Transparent
		Me._marub_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_37.Image = CType(resources.GetObject("_marub_37.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_37, CType(37, Short))
		Me._marub_37.Location = New System.Drawing.Point(632, 296)
		Me._marub_37.Name = "_marub_37"
		Me._marub_37.Size = New System.Drawing.Size(9, 9)
		Me._marub_37.TabIndex = 74
		Me._marub_37.TabStop = False
		'
		'_marub_36
		'
		Me._marub_36.BackColor = System.Drawing.Color.Transparent
		Me._marub_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_36.Image = CType(resources.GetObject("_marub_36.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_36, CType(36, Short))
		Me._marub_36.Location = New System.Drawing.Point(632, 280)
		Me._marub_36.Name = "_marub_36"
		Me._marub_36.Size = New System.Drawing.Size(9, 9)
		Me._marub_36.TabIndex = 75
		Me._marub_36.TabStop = False
		'
		'_marub_35
		'
		Me._marub_35.BackColor = System.Drawing.Color.Transparent
		Me._marub_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_35.Image = CType(resources.GetObject("_marub_35.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_35, CType(35, Short))
		Me._marub_35.Location = New System.Drawing.Point(632, 264)
		Me._marub_35.Name = "_marub_35"
		Me._marub_35.Size = New System.Drawing.Size(9, 9)
		Me._marub_35.TabIndex = 76
		Me._marub_35.TabStop = False
		'
		'_marub_34
		'
		Me._marub_34.BackColor = System.Drawing.Color.Transparent
		Me._marub_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_34.Image = CType(resources.GetObject("_marub_34.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_34, CType(34, Short))
		Me._marub_34.Location = New System.Drawing.Point(632, 248)
		Me._marub_34.Name = "_marub_34"
		Me._marub_34.Size = New System.Drawing.Size(9, 9)
		Me._marub_34.TabIndex = 77
		Me._marub_34.TabStop = False
		'
		'_marub_33
		'
		Me._marub_33.BackColor = System.Drawing.Color.Transparent
		Me._marub_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_33.Image = CType(resources.GetObject("_marub_33.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_33, CType(33, Short))
		Me._marub_33.Location = New System.Drawing.Point(632, 232)
		Me._marub_33.Name = "_marub_33"
		Me._marub_33.Size = New System.Drawing.Size(9, 9)
		Me._marub_33.TabIndex = 78
		Me._marub_33.TabStop = False
		'
		'_marub_32
		'
		Me._marub_32.BackColor = System.Drawing.Color.Transparent
		Me._marub_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_32.Image = CType(resources.GetObject("_marub_32.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_32, CType(32, Short))
		Me._marub_32.Location = New System.Drawing.Point(632, 216)
		Me._marub_32.Name = "_marub_32"
		Me._marub_32.Size = New System.Drawing.Size(9, 9)
		Me._marub_32.TabIndex = 79
		Me._marub_32.TabStop = False
		'
		'_marub_31
		'
		Me._marub_31.BackColor = System.Drawing.Color.Transparent
		Me._marub_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_31.Image = CType(resources.GetObject("_marub_31.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_31, CType(31, Short))
		Me._marub_31.Location = New System.Drawing.Point(632, 200)
		Me._marub_31.Name = "_marub_31"
		Me._marub_31.Size = New System.Drawing.Size(9, 9)
		Me._marub_31.TabIndex = 80
		Me._marub_31.TabStop = False
		'
		'_mesb_40
		'
		Me._mesb_40.AutoSize = True
		Me._mesb_40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_40.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_40, CType(40, Short))
		Me._mesb_40.Location = New System.Drawing.Point(648, 344)
		Me._mesb_40.Name = "_mesb_40"
		Me._mesb_40.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_40.Size = New System.Drawing.Size(37, 14)
		Me._mesb_40.TabIndex = 42
		Me._mesb_40.Text = "Label1"
		'
		'_mesb_39
		'
		Me._mesb_39.AutoSize = True
		Me._mesb_39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_39, CType(39, Short))
		Me._mesb_39.Location = New System.Drawing.Point(648, 328)
		Me._mesb_39.Name = "_mesb_39"
		Me._mesb_39.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_39.Size = New System.Drawing.Size(37, 14)
		Me._mesb_39.TabIndex = 41
		Me._mesb_39.Text = "Label1"
		'
		'_mesb_38
		'
		Me._mesb_38.AutoSize = True
		Me._mesb_38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_38.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_38, CType(38, Short))
		Me._mesb_38.Location = New System.Drawing.Point(648, 312)
		Me._mesb_38.Name = "_mesb_38"
		Me._mesb_38.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_38.Size = New System.Drawing.Size(37, 14)
		Me._mesb_38.TabIndex = 40
		Me._mesb_38.Text = "Label1"
		'
		'_mesb_37
		'
		Me._mesb_37.AutoSize = True
		Me._mesb_37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_37.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_37, CType(37, Short))
		Me._mesb_37.Location = New System.Drawing.Point(648, 296)
		Me._mesb_37.Name = "_mesb_37"
		Me._mesb_37.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_37.Size = New System.Drawing.Size(37, 14)
		Me._mesb_37.TabIndex = 39
		Me._mesb_37.Text = "Label1"
		'
		'_mesb_36
		'
		Me._mesb_36.AutoSize = True
		Me._mesb_36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_36, CType(36, Short))
		Me._mesb_36.Location = New System.Drawing.Point(648, 280)
		Me._mesb_36.Name = "_mesb_36"
		Me._mesb_36.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_36.Size = New System.Drawing.Size(37, 14)
		Me._mesb_36.TabIndex = 38
		Me._mesb_36.Text = "Label1"
		'
		'_mesb_35
		'
		Me._mesb_35.AutoSize = True
		Me._mesb_35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_35.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_35, CType(35, Short))
		Me._mesb_35.Location = New System.Drawing.Point(648, 264)
		Me._mesb_35.Name = "_mesb_35"
		Me._mesb_35.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_35.Size = New System.Drawing.Size(37, 14)
		Me._mesb_35.TabIndex = 37
		Me._mesb_35.Text = "Label1"
		'
		'_mesb_34
		'
		Me._mesb_34.AutoSize = True
		Me._mesb_34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_34, CType(34, Short))
		Me._mesb_34.Location = New System.Drawing.Point(648, 248)
		Me._mesb_34.Name = "_mesb_34"
		Me._mesb_34.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_34.Size = New System.Drawing.Size(37, 14)
		Me._mesb_34.TabIndex = 36
		Me._mesb_34.Text = "Label1"
		'
		'_mesb_33
		'
		Me._mesb_33.AutoSize = True
		Me._mesb_33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_33, CType(33, Short))
		Me._mesb_33.Location = New System.Drawing.Point(648, 232)
		Me._mesb_33.Name = "_mesb_33"
		Me._mesb_33.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_33.Size = New System.Drawing.Size(37, 14)
		Me._mesb_33.TabIndex = 35
		Me._mesb_33.Text = "Label1"
		'
		'_mesb_32
		'
		Me._mesb_32.AutoSize = True
		Me._mesb_32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_32, CType(32, Short))
		Me._mesb_32.Location = New System.Drawing.Point(648, 216)
		Me._mesb_32.Name = "_mesb_32"
		Me._mesb_32.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_32.Size = New System.Drawing.Size(37, 14)
		Me._mesb_32.TabIndex = 34
		Me._mesb_32.Text = "Label1"
		'
		'_mesb_31
		'
		Me._mesb_31.AutoSize = True
		Me._mesb_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_31, CType(31, Short))
		Me._mesb_31.Location = New System.Drawing.Point(648, 200)
		Me._mesb_31.Name = "_mesb_31"
		Me._mesb_31.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_31.Size = New System.Drawing.Size(37, 14)
		Me._mesb_31.TabIndex = 33
		Me._mesb_31.Text = "Label1"
		'
		'_mesb_30
		'
		Me._mesb_30.AutoSize = True
		Me._mesb_30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_30, CType(30, Short))
		Me._mesb_30.Location = New System.Drawing.Point(648, 184)
		Me._mesb_30.Name = "_mesb_30"
		Me._mesb_30.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_30.Size = New System.Drawing.Size(37, 14)
		Me._mesb_30.TabIndex = 32
		Me._mesb_30.Text = "Label1"
		'
		'_mesb_29
		'
		Me._mesb_29.AutoSize = True
		Me._mesb_29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_29, CType(29, Short))
		Me._mesb_29.Location = New System.Drawing.Point(648, 168)
		Me._mesb_29.Name = "_mesb_29"
		Me._mesb_29.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_29.Size = New System.Drawing.Size(37, 14)
		Me._mesb_29.TabIndex = 31
		Me._mesb_29.Text = "Label1"
		'
		'_mesb_28
		'
		Me._mesb_28.AutoSize = True
		Me._mesb_28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_28, CType(28, Short))
		Me._mesb_28.Location = New System.Drawing.Point(648, 152)
		Me._mesb_28.Name = "_mesb_28"
		Me._mesb_28.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_28.Size = New System.Drawing.Size(37, 14)
		Me._mesb_28.TabIndex = 30
		Me._mesb_28.Text = "Label1"
		'
		'_mesb_27
		'
		Me._mesb_27.AutoSize = True
		Me._mesb_27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_27, CType(27, Short))
		Me._mesb_27.Location = New System.Drawing.Point(648, 136)
		Me._mesb_27.Name = "_mesb_27"
		Me._mesb_27.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_27.Size = New System.Drawing.Size(37, 14)
		Me._mesb_27.TabIndex = 29
		Me._mesb_27.Text = "Label1"
		'
		'_mesb_26
		'
		Me._mesb_26.AutoSize = True
		Me._mesb_26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_26, CType(26, Short))
		Me._mesb_26.Location = New System.Drawing.Point(648, 120)
		Me._mesb_26.Name = "_mesb_26"
		Me._mesb_26.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_26.Size = New System.Drawing.Size(37, 14)
		Me._mesb_26.TabIndex = 28
		Me._mesb_26.Text = "Label1"
		'
		'_mesb_25
		'
		Me._mesb_25.AutoSize = True
		Me._mesb_25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_25, CType(25, Short))
		Me._mesb_25.Location = New System.Drawing.Point(648, 104)
		Me._mesb_25.Name = "_mesb_25"
		Me._mesb_25.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_25.Size = New System.Drawing.Size(37, 14)
		Me._mesb_25.TabIndex = 27
		Me._mesb_25.Text = "Label1"
		'
		'_mesb_24
		'
		Me._mesb_24.AutoSize = True
		Me._mesb_24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_24, CType(24, Short))
		Me._mesb_24.Location = New System.Drawing.Point(648, 88)
		Me._mesb_24.Name = "_mesb_24"
		Me._mesb_24.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_24.Size = New System.Drawing.Size(37, 14)
		Me._mesb_24.TabIndex = 26
		Me._mesb_24.Text = "Label1"
		'
		'_mesb_23
		'
		Me._mesb_23.AutoSize = True
		Me._mesb_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_23, CType(23, Short))
		Me._mesb_23.Location = New System.Drawing.Point(648, 72)
		Me._mesb_23.Name = "_mesb_23"
		Me._mesb_23.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_23.Size = New System.Drawing.Size(37, 14)
		Me._mesb_23.TabIndex = 25
		Me._mesb_23.Text = "Label1"
		'
		'_mesb_22
		'
		Me._mesb_22.AutoSize = True
		Me._mesb_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_22, CType(22, Short))
		Me._mesb_22.Location = New System.Drawing.Point(648, 56)
		Me._mesb_22.Name = "_mesb_22"
		Me._mesb_22.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_22.Size = New System.Drawing.Size(37, 14)
		Me._mesb_22.TabIndex = 24
		Me._mesb_22.Text = "Label1"
		'
		'_mesb_21
		'
		Me._mesb_21.AutoSize = True
		Me._mesb_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_21, CType(21, Short))
		Me._mesb_21.Location = New System.Drawing.Point(648, 38)
		Me._mesb_21.Name = "_mesb_21"
		Me._mesb_21.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_21.Size = New System.Drawing.Size(37, 14)
		Me._mesb_21.TabIndex = 23
		Me._mesb_21.Text = "Label1"
		'
		'_mesb_20
		'
		Me._mesb_20.AutoSize = True
		Me._mesb_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_20, CType(20, Short))
		Me._mesb_20.Location = New System.Drawing.Point(552, 360)
		Me._mesb_20.Name = "_mesb_20"
		Me._mesb_20.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_20.Size = New System.Drawing.Size(37, 14)
		Me._mesb_20.TabIndex = 22
		Me._mesb_20.Text = "Label1"
		'
		'_mesb_19
		'
		Me._mesb_19.AutoSize = True
		Me._mesb_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_19, CType(19, Short))
		Me._mesb_19.Location = New System.Drawing.Point(552, 344)
		Me._mesb_19.Name = "_mesb_19"
		Me._mesb_19.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_19.Size = New System.Drawing.Size(37, 14)
		Me._mesb_19.TabIndex = 21
		Me._mesb_19.Text = "Label1"
		'
		'_mesb_18
		'
		Me._mesb_18.AutoSize = True
		Me._mesb_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_18, CType(18, Short))
		Me._mesb_18.Location = New System.Drawing.Point(552, 328)
		Me._mesb_18.Name = "_mesb_18"
		Me._mesb_18.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_18.Size = New System.Drawing.Size(37, 14)
		Me._mesb_18.TabIndex = 20
		Me._mesb_18.Text = "Label1"
		'
		'_mesb_17
		'
		Me._mesb_17.AutoSize = True
		Me._mesb_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_17, CType(17, Short))
		Me._mesb_17.Location = New System.Drawing.Point(552, 312)
		Me._mesb_17.Name = "_mesb_17"
		Me._mesb_17.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_17.Size = New System.Drawing.Size(37, 14)
		Me._mesb_17.TabIndex = 19
		Me._mesb_17.Text = "Label1"
		'
		'_mesb_16
		'
		Me._mesb_16.AutoSize = True
		Me._mesb_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_16, CType(16, Short))
		Me._mesb_16.Location = New System.Drawing.Point(552, 296)
		Me._mesb_16.Name = "_mesb_16"
		Me._mesb_16.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_16.Size = New System.Drawing.Size(37, 14)
		Me._mesb_16.TabIndex = 18
		Me._mesb_16.Text = "Label1"
		'
		'_mesb_15
		'
		Me._mesb_15.AutoSize = True
		Me._mesb_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_15, CType(15, Short))
		Me._mesb_15.Location = New System.Drawing.Point(552, 280)
		Me._mesb_15.Name = "_mesb_15"
		Me._mesb_15.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_15.Size = New System.Drawing.Size(37, 14)
		Me._mesb_15.TabIndex = 17
		Me._mesb_15.Text = "Label1"
		'
		'_mesb_14
		'
		Me._mesb_14.AutoSize = True
		Me._mesb_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_14, CType(14, Short))
		Me._mesb_14.Location = New System.Drawing.Point(552, 264)
		Me._mesb_14.Name = "_mesb_14"
		Me._mesb_14.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_14.Size = New System.Drawing.Size(37, 14)
		Me._mesb_14.TabIndex = 16
		Me._mesb_14.Text = "Label1"
		'
		'_mesb_13
		'
		Me._mesb_13.AutoSize = True
		Me._mesb_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_13, CType(13, Short))
		Me._mesb_13.Location = New System.Drawing.Point(552, 248)
		Me._mesb_13.Name = "_mesb_13"
		Me._mesb_13.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_13.Size = New System.Drawing.Size(37, 14)
		Me._mesb_13.TabIndex = 15
		Me._mesb_13.Text = "Label1"
		'
		'_mesb_12
		'
		Me._mesb_12.AutoSize = True
		Me._mesb_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_12, CType(12, Short))
		Me._mesb_12.Location = New System.Drawing.Point(552, 232)
		Me._mesb_12.Name = "_mesb_12"
		Me._mesb_12.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_12.Size = New System.Drawing.Size(37, 14)
		Me._mesb_12.TabIndex = 14
		Me._mesb_12.Text = "Label1"
		'
		'_mesb_11
		'
		Me._mesb_11.AutoSize = True
		Me._mesb_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_11, CType(11, Short))
		Me._mesb_11.Location = New System.Drawing.Point(552, 216)
		Me._mesb_11.Name = "_mesb_11"
		Me._mesb_11.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_11.Size = New System.Drawing.Size(37, 14)
		Me._mesb_11.TabIndex = 13
		Me._mesb_11.Text = "Label1"
		'
		'_mesb_10
		'
		Me._mesb_10.AutoSize = True
		Me._mesb_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_10, CType(10, Short))
		Me._mesb_10.Location = New System.Drawing.Point(552, 200)
		Me._mesb_10.Name = "_mesb_10"
		Me._mesb_10.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_10.Size = New System.Drawing.Size(37, 14)
		Me._mesb_10.TabIndex = 12
		Me._mesb_10.Text = "Label1"
		'
		'_mesb_9
		'
		Me._mesb_9.AutoSize = True
		Me._mesb_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_9, CType(9, Short))
		Me._mesb_9.Location = New System.Drawing.Point(552, 184)
		Me._mesb_9.Name = "_mesb_9"
		Me._mesb_9.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_9.Size = New System.Drawing.Size(37, 14)
		Me._mesb_9.TabIndex = 11
		Me._mesb_9.Text = "Label1"
		'
		'_mesb_8
		'
		Me._mesb_8.AutoSize = True
		Me._mesb_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_8, CType(8, Short))
		Me._mesb_8.Location = New System.Drawing.Point(552, 168)
		Me._mesb_8.Name = "_mesb_8"
		Me._mesb_8.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_8.Size = New System.Drawing.Size(37, 14)
		Me._mesb_8.TabIndex = 10
		Me._mesb_8.Text = "Label1"
		'
		'_mesb_7
		'
		Me._mesb_7.AutoSize = True
		Me._mesb_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_7, CType(7, Short))
		Me._mesb_7.Location = New System.Drawing.Point(552, 152)
		Me._mesb_7.Name = "_mesb_7"
		Me._mesb_7.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_7.Size = New System.Drawing.Size(37, 14)
		Me._mesb_7.TabIndex = 9
		Me._mesb_7.Text = "Label1"
		'
		'_mesb_6
		'
		Me._mesb_6.AutoSize = True
		Me._mesb_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_6, CType(6, Short))
		Me._mesb_6.Location = New System.Drawing.Point(552, 136)
		Me._mesb_6.Name = "_mesb_6"
		Me._mesb_6.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_6.Size = New System.Drawing.Size(37, 14)
		Me._mesb_6.TabIndex = 8
		Me._mesb_6.Text = "Label1"
		'
		'_mesb_5
		'
		Me._mesb_5.AutoSize = True
		Me._mesb_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_5, CType(5, Short))
		Me._mesb_5.Location = New System.Drawing.Point(552, 120)
		Me._mesb_5.Name = "_mesb_5"
		Me._mesb_5.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_5.Size = New System.Drawing.Size(37, 14)
		Me._mesb_5.TabIndex = 7
		Me._mesb_5.Text = "Label1"
		'
		'_mesb_4
		'
		Me._mesb_4.AutoSize = True
		Me._mesb_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_4, CType(4, Short))
		Me._mesb_4.Location = New System.Drawing.Point(552, 104)
		Me._mesb_4.Name = "_mesb_4"
		Me._mesb_4.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_4.Size = New System.Drawing.Size(37, 14)
		Me._mesb_4.TabIndex = 6
		Me._mesb_4.Text = "Label1"
		'
		'_mesb_3
		'
		Me._mesb_3.AutoSize = True
		Me._mesb_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_3, CType(3, Short))
		Me._mesb_3.Location = New System.Drawing.Point(552, 88)
		Me._mesb_3.Name = "_mesb_3"
		Me._mesb_3.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_3.Size = New System.Drawing.Size(37, 14)
		Me._mesb_3.TabIndex = 5
		Me._mesb_3.Text = "Label1"
		'
		'_mesb_2
		'
		Me._mesb_2.AutoSize = True
		Me._mesb_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_2, CType(2, Short))
		Me._mesb_2.Location = New System.Drawing.Point(552, 72)
		Me._mesb_2.Name = "_mesb_2"
		Me._mesb_2.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_2.Size = New System.Drawing.Size(37, 14)
		Me._mesb_2.TabIndex = 4
		Me._mesb_2.Text = "Label1"
		'
		'_mesb_1
		'
		Me._mesb_1.AutoSize = True
		Me._mesb_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_1, CType(1, Short))
		Me._mesb_1.Location = New System.Drawing.Point(552, 56)
		Me._mesb_1.Name = "_mesb_1"
		Me._mesb_1.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_1.Size = New System.Drawing.Size(34, 14)
		Me._mesb_1.TabIndex = 3
		Me._mesb_1.Text = "galdelor"
		'
		'_mesb_0
		'
		Me._mesb_0.AutoSize = True
		Me._mesb_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._mesb_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._mesb_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._mesb_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._mesb_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.mesb.SetIndex(Me._mesb_0, CType(0, Short))
		Me._mesb_0.Location = New System.Drawing.Point(552, 40)
		Me._mesb_0.Name = "_mesb_0"
		Me._mesb_0.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
		Me._mesb_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._mesb_0.Size = New System.Drawing.Size(37, 14)
		Me._mesb_0.TabIndex = 2
		Me._mesb_0.Text = "Label1"
		'
		'_marub_30
		'
		Me._marub_30.BackColor = System.Drawing.Color.Transparent
		Me._marub_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_30.Image = CType(resources.GetObject("_marub_30.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_30, CType(30, Short))
		Me._marub_30.Location = New System.Drawing.Point(632, 184)
		Me._marub_30.Name = "_marub_30"
		Me._marub_30.Size = New System.Drawing.Size(9, 9)
		Me._marub_30.TabIndex = 81
		Me._marub_30.TabStop = False
		'
		'_marub_29
		'
		Me._marub_29.BackColor = System.Drawing.Color.Transparent
		Me._marub_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_29.Image = CType(resources.GetObject("_marub_29.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_29, CType(29, Short))
		Me._marub_29.Location = New System.Drawing.Point(632, 168)
		Me._marub_29.Name = "_marub_29"
		Me._marub_29.Size = New System.Drawing.Size(9, 9)
		Me._marub_29.TabIndex = 82
		Me._marub_29.TabStop = False
		'
		'_marub_28
		'
		Me._marub_28.BackColor = System.Drawing.Color.Transparent
		Me._marub_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_28.Image = CType(resources.GetObject("_marub_28.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_28, CType(28, Short))
		Me._marub_28.Location = New System.Drawing.Point(632, 152)
		Me._marub_28.Name = "_marub_28"
		Me._marub_28.Size = New System.Drawing.Size(9, 9)
		Me._marub_28.TabIndex = 83
		Me._marub_28.TabStop = False
		'
		'_marub_27
		'
		Me._marub_27.BackColor = System.Drawing.Color.Transparent
		Me._marub_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_27.Image = CType(resources.GetObject("_marub_27.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_27, CType(27, Short))
		Me._marub_27.Location = New System.Drawing.Point(632, 136)
		Me._marub_27.Name = "_marub_27"
		Me._marub_27.Size = New System.Drawing.Size(9, 9)
		Me._marub_27.TabIndex = 84
		Me._marub_27.TabStop = False
		'
		'_marub_26
		'
		Me._marub_26.BackColor = System.Drawing.Color.Transparent
		Me._marub_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_26.Image = CType(resources.GetObject("_marub_26.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_26, CType(26, Short))
		Me._marub_26.Location = New System.Drawing.Point(632, 120)
		Me._marub_26.Name = "_marub_26"
		Me._marub_26.Size = New System.Drawing.Size(9, 9)
		Me._marub_26.TabIndex = 85
		Me._marub_26.TabStop = False
		'
		'_marub_25
		'
		Me._marub_25.BackColor = System.Drawing.Color.Transparent
		Me._marub_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_25.Image = CType(resources.GetObject("_marub_25.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_25, CType(25, Short))
		Me._marub_25.Location = New System.Drawing.Point(632, 104)
		Me._marub_25.Name = "_marub_25"
		Me._marub_25.Size = New System.Drawing.Size(9, 9)
		Me._marub_25.TabIndex = 86
		Me._marub_25.TabStop = False
		'
		'_marub_24
		'
		Me._marub_24.BackColor = System.Drawing.Color.Transparent
		Me._marub_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_24.Image = CType(resources.GetObject("_marub_24.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_24, CType(24, Short))
		Me._marub_24.Location = New System.Drawing.Point(632, 88)
		Me._marub_24.Name = "_marub_24"
		Me._marub_24.Size = New System.Drawing.Size(9, 9)
		Me._marub_24.TabIndex = 87
		Me._marub_24.TabStop = False
		'
		'_marub_23
		'
		Me._marub_23.BackColor = System.Drawing.Color.Transparent
		Me._marub_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_23.Image = CType(resources.GetObject("_marub_23.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_23, CType(23, Short))
		Me._marub_23.Location = New System.Drawing.Point(632, 72)
		Me._marub_23.Name = "_marub_23"
		Me._marub_23.Size = New System.Drawing.Size(9, 9)
		Me._marub_23.TabIndex = 88
		Me._marub_23.TabStop = False
		'
		'_marub_22
		'
		Me._marub_22.BackColor = System.Drawing.Color.Transparent
		Me._marub_22.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_22.Image = CType(resources.GetObject("_marub_22.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_22, CType(22, Short))
		Me._marub_22.Location = New System.Drawing.Point(632, 56)
		Me._marub_22.Name = "_marub_22"
		Me._marub_22.Size = New System.Drawing.Size(9, 9)
		Me._marub_22.TabIndex = 89
		Me._marub_22.TabStop = False
		'
		'_marub_21
		'
		Me._marub_21.BackColor = System.Drawing.Color.Transparent
		Me._marub_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_21.Image = CType(resources.GetObject("_marub_21.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_21, CType(21, Short))
		Me._marub_21.Location = New System.Drawing.Point(632, 40)
		Me._marub_21.Name = "_marub_21"
		Me._marub_21.Size = New System.Drawing.Size(9, 9)
		Me._marub_21.TabIndex = 90
		Me._marub_21.TabStop = False
		'
		'_marub_20
		'
		Me._marub_20.BackColor = System.Drawing.Color.Transparent
		Me._marub_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_20.Image = CType(resources.GetObject("_marub_20.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_20, CType(20, Short))
		Me._marub_20.Location = New System.Drawing.Point(528, 360)
		Me._marub_20.Name = "_marub_20"
		Me._marub_20.Size = New System.Drawing.Size(9, 9)
		Me._marub_20.TabIndex = 91
		Me._marub_20.TabStop = False
		'
		'_marub_19
		'
		Me._marub_19.BackColor = System.Drawing.Color.Transparent
		Me._marub_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_19.Image = CType(resources.GetObject("_marub_19.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_19, CType(19, Short))
		Me._marub_19.Location = New System.Drawing.Point(528, 344)
		Me._marub_19.Name = "_marub_19"
		Me._marub_19.Size = New System.Drawing.Size(9, 9)
		Me._marub_19.TabIndex = 92
		Me._marub_19.TabStop = False
		'
		'_marub_18
		'
		Me._marub_18.BackColor = System.Drawing.Color.Transparent
		Me._marub_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_18.Image = CType(resources.GetObject("_marub_18.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_18, CType(18, Short))
		Me._marub_18.Location = New System.Drawing.Point(528, 328)
		Me._marub_18.Name = "_marub_18"
		Me._marub_18.Size = New System.Drawing.Size(9, 9)
		Me._marub_18.TabIndex = 93
		Me._marub_18.TabStop = False
		'
		'_marub_17
		'
		Me._marub_17.BackColor = System.Drawing.Color.Transparent
		Me._marub_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_17.Image = CType(resources.GetObject("_marub_17.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_17, CType(17, Short))
		Me._marub_17.Location = New System.Drawing.Point(528, 312)
		Me._marub_17.Name = "_marub_17"
		Me._marub_17.Size = New System.Drawing.Size(9, 9)
		Me._marub_17.TabIndex = 94
		Me._marub_17.TabStop = False
		'
		'_marub_16
		'
		Me._marub_16.BackColor = System.Drawing.Color.Transparent
		Me._marub_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_16.Image = CType(resources.GetObject("_marub_16.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_16, CType(16, Short))
		Me._marub_16.Location = New System.Drawing.Point(528, 296)
		Me._marub_16.Name = "_marub_16"
		Me._marub_16.Size = New System.Drawing.Size(9, 9)
		Me._marub_16.TabIndex = 95
		Me._marub_16.TabStop = False
		'
		'_marub_15
		'
		Me._marub_15.BackColor = System.Drawing.Color.Transparent
		Me._marub_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_15.Image = CType(resources.GetObject("_marub_15.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_15, CType(15, Short))
		Me._marub_15.Location = New System.Drawing.Point(528, 280)
		Me._marub_15.Name = "_marub_15"
		Me._marub_15.Size = New System.Drawing.Size(9, 9)
		Me._marub_15.TabIndex = 96
		Me._marub_15.TabStop = False
		'
		'_marub_14
		'
		Me._marub_14.BackColor = System.Drawing.Color.Transparent
		Me._marub_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_14.Image = CType(resources.GetObject("_marub_14.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_14, CType(14, Short))
		Me._marub_14.Location = New System.Drawing.Point(528, 264)
		Me._marub_14.Name = "_marub_14"
		Me._marub_14.Size = New System.Drawing.Size(9, 9)
		Me._marub_14.TabIndex = 97
		Me._marub_14.TabStop = False
		'
		'_marub_13
		'
		Me._marub_13.BackColor = System.Drawing.Color.Transparent
		Me._marub_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_13.Image = CType(resources.GetObject("_marub_13.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_13, CType(13, Short))
		Me._marub_13.Location = New System.Drawing.Point(528, 248)
		Me._marub_13.Name = "_marub_13"
		Me._marub_13.Size = New System.Drawing.Size(9, 9)
		Me._marub_13.TabIndex = 98
		Me._marub_13.TabStop = False
		'
		'_marub_12
		'
		Me._marub_12.BackColor = System.Drawing.Color.Transparent
		Me._marub_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_12.Image = CType(resources.GetObject("_marub_12.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_12, CType(12, Short))
		Me._marub_12.Location = New System.Drawing.Point(528, 232)
		Me._marub_12.Name = "_marub_12"
		Me._marub_12.Size = New System.Drawing.Size(9, 9)
		Me._marub_12.TabIndex = 99
		Me._marub_12.TabStop = False
		'
		'_marub_11
		'
		Me._marub_11.BackColor = System.Drawing.Color.Transparent
		Me._marub_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_11.Image = CType(resources.GetObject("_marub_11.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_11, CType(11, Short))
		Me._marub_11.Location = New System.Drawing.Point(528, 216)
		Me._marub_11.Name = "_marub_11"
		Me._marub_11.Size = New System.Drawing.Size(9, 9)
		Me._marub_11.TabIndex = 100
		Me._marub_11.TabStop = False
		'
		'_marub_10
		'
		Me._marub_10.BackColor = System.Drawing.Color.Transparent
		Me._marub_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_10.Image = CType(resources.GetObject("_marub_10.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_10, CType(10, Short))
		Me._marub_10.Location = New System.Drawing.Point(528, 200)
		Me._marub_10.Name = "_marub_10"
		Me._marub_10.Size = New System.Drawing.Size(9, 9)
		Me._marub_10.TabIndex = 101
		Me._marub_10.TabStop = False
		'
		'_marub_9
		'
		Me._marub_9.BackColor = System.Drawing.Color.Transparent
		Me._marub_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_9.Image = CType(resources.GetObject("_marub_9.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_9, CType(9, Short))
		Me._marub_9.Location = New System.Drawing.Point(528, 184)
		Me._marub_9.Name = "_marub_9"
		Me._marub_9.Size = New System.Drawing.Size(9, 9)
		Me._marub_9.TabIndex = 102
		Me._marub_9.TabStop = False
		'
		'_marub_8
		'
		Me._marub_8.BackColor = System.Drawing.Color.Transparent
		Me._marub_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_8.Image = CType(resources.GetObject("_marub_8.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_8, CType(8, Short))
		Me._marub_8.Location = New System.Drawing.Point(528, 168)
		Me._marub_8.Name = "_marub_8"
		Me._marub_8.Size = New System.Drawing.Size(9, 9)
		Me._marub_8.TabIndex = 103
		Me._marub_8.TabStop = False
		'
		'_marub_7
		'
		Me._marub_7.BackColor = System.Drawing.Color.Transparent
		Me._marub_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_7.Image = CType(resources.GetObject("_marub_7.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_7, CType(7, Short))
		Me._marub_7.Location = New System.Drawing.Point(528, 152)
		Me._marub_7.Name = "_marub_7"
		Me._marub_7.Size = New System.Drawing.Size(9, 9)
		Me._marub_7.TabIndex = 104
		Me._marub_7.TabStop = False
		'
		'_marub_6
		'
		Me._marub_6.BackColor = System.Drawing.Color.Transparent
		Me._marub_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_6.Image = CType(resources.GetObject("_marub_6.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_6, CType(6, Short))
		Me._marub_6.Location = New System.Drawing.Point(528, 136)
		Me._marub_6.Name = "_marub_6"
		Me._marub_6.Size = New System.Drawing.Size(9, 9)
		Me._marub_6.TabIndex = 105
		Me._marub_6.TabStop = False
		'
		'_marub_5
		'
		Me._marub_5.BackColor = System.Drawing.Color.Transparent
		Me._marub_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_5.Image = CType(resources.GetObject("_marub_5.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_5, CType(5, Short))
		Me._marub_5.Location = New System.Drawing.Point(528, 120)
		Me._marub_5.Name = "_marub_5"
		Me._marub_5.Size = New System.Drawing.Size(9, 9)
		Me._marub_5.TabIndex = 106
		Me._marub_5.TabStop = False
		'
		'_marub_4
		'
		Me._marub_4.BackColor = System.Drawing.Color.Transparent
		Me._marub_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_4.Image = CType(resources.GetObject("_marub_4.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_4, CType(4, Short))
		Me._marub_4.Location = New System.Drawing.Point(528, 104)
		Me._marub_4.Name = "_marub_4"
		Me._marub_4.Size = New System.Drawing.Size(9, 9)
		Me._marub_4.TabIndex = 107
		Me._marub_4.TabStop = False
		'
		'_marub_3
		'
		Me._marub_3.BackColor = System.Drawing.Color.Transparent
		Me._marub_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_3.Image = CType(resources.GetObject("_marub_3.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_3, CType(3, Short))
		Me._marub_3.Location = New System.Drawing.Point(528, 88)
		Me._marub_3.Name = "_marub_3"
		Me._marub_3.Size = New System.Drawing.Size(9, 9)
		Me._marub_3.TabIndex = 108
		Me._marub_3.TabStop = False
		'
		'_marub_2
		'
		Me._marub_2.BackColor = System.Drawing.Color.Transparent
		Me._marub_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_2.Image = CType(resources.GetObject("_marub_2.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_2, CType(2, Short))
		Me._marub_2.Location = New System.Drawing.Point(528, 72)
		Me._marub_2.Name = "_marub_2"
		Me._marub_2.Size = New System.Drawing.Size(9, 9)
		Me._marub_2.TabIndex = 109
		Me._marub_2.TabStop = False
		'
		'_marub_1
		'
		Me._marub_1.BackColor = System.Drawing.Color.Transparent
		Me._marub_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_1.Image = CType(resources.GetObject("_marub_1.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_1, CType(1, Short))
		Me._marub_1.Location = New System.Drawing.Point(528, 56)
		Me._marub_1.Name = "_marub_1"
		Me._marub_1.Size = New System.Drawing.Size(9, 9)
		Me._marub_1.TabIndex = 110
		Me._marub_1.TabStop = False
		'
		'_marub_0
		'
		Me._marub_0.BackColor = System.Drawing.Color.Transparent
		Me._marub_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._marub_0.Image = CType(resources.GetObject("_marub_0.Image"), System.Drawing.Image)
		Me.marub.SetIndex(Me._marub_0, CType(0, Short))
		Me._marub_0.Location = New System.Drawing.Point(528, 40)
		Me._marub_0.Name = "_marub_0"
		Me._marub_0.Size = New System.Drawing.Size(9, 9)
		Me._marub_0.TabIndex = 111
		Me._marub_0.TabStop = False
		'
		'VScroll4
		'
		Me.VScroll4.Cursor = System.Windows.Forms.Cursors.Default
		Me.VScroll4.Location = New System.Drawing.Point(703, 24)
		Me.VScroll4.Maximum = 32776
		Me.VScroll4.Name = "VScroll4"
		Me.VScroll4.Size = New System.Drawing.Size(17, 524)
		Me.VScroll4.SmallChange = 10
		Me.VScroll4.TabIndex = 115
		Me.VScroll4.TabStop = True
		'
		'HScroll1
		'
		Me.HScroll1.Cursor = System.Windows.Forms.Cursors.Default
		Me.HScroll1.Location = New System.Drawing.Point(0, 548)
		Me.HScroll1.Maximum = 32775
		Me.HScroll1.Name = "HScroll1"
		Me.HScroll1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HScroll1.Size = New System.Drawing.Size(705, 17)
		Me.HScroll1.SmallChange = 10
		Me.HScroll1.TabIndex = 116
		Me.HScroll1.TabStop = True
		'
		'syuku
		'
		Me.syuku.BackColor = System.Drawing.SystemColors.Control
		Me.syuku.Cursor = System.Windows.Forms.Cursors.Default
		Me.syuku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.syuku.ForeColor = System.Drawing.Color.Black
		Me.syuku.Location = New System.Drawing.Point(663, 565)
		Me.syuku.Name = "syuku"
		Me.syuku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.syuku.Size = New System.Drawing.Size(29, 21)
		Me.syuku.TabIndex = 117
		Me.syuku.Text = "縮"
		Me.syuku.UseVisualStyleBackColor = False
		'
		'mkaku
		'
		Me.mkaku.BackColor = System.Drawing.SystemColors.Control
		Me.mkaku.Cursor = System.Windows.Forms.Cursors.Default
		Me.mkaku.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.mkaku.ForeColor = System.Drawing.SystemColors.ControlText
		Me.mkaku.Location = New System.Drawing.Point(691, 585)
		Me.mkaku.Name = "mkaku"
		Me.mkaku.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.mkaku.Size = New System.Drawing.Size(29, 21)
		Me.mkaku.TabIndex = 118
		Me.mkaku.Text = "最"
		Me.mkaku.UseVisualStyleBackColor = False
		'
		'moto
		'
		Me.moto.BackColor = System.Drawing.SystemColors.Control
		Me.moto.Cursor = System.Windows.Forms.Cursors.Default
		Me.moto.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.moto.ForeColor = System.Drawing.SystemColors.ControlText
		Me.moto.Location = New System.Drawing.Point(663, 585)
		Me.moto.Name = "moto"
		Me.moto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.moto.Size = New System.Drawing.Size(29, 21)
		Me.moto.TabIndex = 119
		Me.moto.Text = "元"
		Me.moto.UseVisualStyleBackColor = False
		'
		'cmt
		'
		Me.cmt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.cmt.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmt.ForeColor = System.Drawing.Color.Black
		Me.cmt.Location = New System.Drawing.Point(0, 564)
		Me.cmt.Name = "cmt"
		Me.cmt.Size = New System.Drawing.Size(665, 41)
		Me.cmt.TabIndex = 120
		'
		'mmap
		'
		Me.mmap.Location = New System.Drawing.Point(163, 25)
		Me.mmap.Name = "mmap"
		Me.mmap.Size = New System.Drawing.Size(135, 60)
		Me.mmap.TabIndex = 121
		Me.mmap.TabStop = False
		'
		'nmchg
		'
		Me.nmchg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.nmchg.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.nmchg.Location = New System.Drawing.Point(337, 214)
		Me.nmchg.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
		Me.nmchg.Name = "nmchg"
		Me.nmchg.Size = New System.Drawing.Size(133, 18)
		Me.nmchg.TabIndex = 122
		'
		'mback
		'
		Me.mback.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.mback.ForeColor = System.Drawing.Color.Black
		Me.mback.Location = New System.Drawing.Point(277, 566)
		Me.mback.Name = "mback"
		Me.mback.Size = New System.Drawing.Size(52, 21)
		Me.mback.TabIndex = 123
		Me.mback.Text = "元画像"
		Me.mback.UseVisualStyleBackColor = True
		'
		'pgo
		'
		Me.pgo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.pgo.ForeColor = System.Drawing.Color.Black
		Me.pgo.Location = New System.Drawing.Point(387, 566)
		Me.pgo.Name = "pgo"
		Me.pgo.Size = New System.Drawing.Size(21, 21)
		Me.pgo.TabIndex = 124
		Me.pgo.Text = "＞"
		Me.pgo.UseVisualStyleBackColor = True
		'
		'pback
		'
		Me.pback.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.pback.ForeColor = System.Drawing.Color.Black
		Me.pback.Location = New System.Drawing.Point(360, 566)
		Me.pback.Name = "pback"
		Me.pback.Size = New System.Drawing.Size(21, 21)
		Me.pback.TabIndex = 125
		Me.pback.Text = "＜"
		Me.pback.UseVisualStyleBackColor = True
		'
		'glist
		'
		Me.glist.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.glist.FormattingEnabled = True
		Me.glist.ItemHeight = 12
		Me.glist.Location = New System.Drawing.Point(588, 3)
		Me.glist.MaxDropDownItems = 50
		Me.glist.Name = "glist"
		Me.glist.Size = New System.Drawing.Size(120, 20)
		Me.glist.TabIndex = 126
		Me.glist.Text = "画像リスト"
		'
		'vgo
		'
		Me.vgo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.vgo.ForeColor = System.Drawing.Color.Black
		Me.vgo.Location = New System.Drawing.Point(333, 566)
		Me.vgo.Name = "vgo"
		Me.vgo.Size = New System.Drawing.Size(21, 21)
		Me.vgo.TabIndex = 127
		Me.vgo.Text = "＞"
		Me.vgo.UseVisualStyleBackColor = True
		'
		'vstop
		'
		Me.vstop.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.vstop.ForeColor = System.Drawing.Color.Black
		Me.vstop.Location = New System.Drawing.Point(387, 566)
		Me.vstop.Name = "vstop"
		Me.vstop.Size = New System.Drawing.Size(21, 21)
		Me.vstop.TabIndex = 128
		Me.vstop.Text = "□"
		Me.vstop.UseVisualStyleBackColor = True
		'
		'vpause
		'
		Me.vpause.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.vpause.ForeColor = System.Drawing.Color.Black
		Me.vpause.Location = New System.Drawing.Point(360, 566)
		Me.vpause.Name = "vpause"
		Me.vpause.Size = New System.Drawing.Size(21, 21)
		Me.vpause.TabIndex = 129
		Me.vpause.Text = "||"
		Me.vpause.UseVisualStyleBackColor = True
		'
		'image3
		'
		Me.image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.image3.Image = CType(resources.GetObject("image3.Image"), System.Drawing.Image)
		Me.image3.Location = New System.Drawing.Point(160, 120)
		Me.image3.Name = "image3"
		Me.image3.Size = New System.Drawing.Size(138, 54)
		Me.image3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.image3.TabIndex = 130
		Me.image3.TabStop = False
		'
		'FrmPref
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(720, 605)
		Me.Controls.Add(Me.image3)
		Me.Controls.Add(Me.vpause)
		Me.Controls.Add(Me.vstop)
		Me.Controls.Add(Me.vgo)
		Me.Controls.Add(Me.glist)
		Me.Controls.Add(Me.pback)
		Me.Controls.Add(Me.pgo)
		Me.Controls.Add(Me.mback)
		Me.Controls.Add(Me.nmchg)
		Me.Controls.Add(Me.moto)
		Me.Controls.Add(Me.mkaku)
		Me.Controls.Add(Me.syuku)
		Me.Controls.Add(Me.VScroll4)
		Me.Controls.Add(Me.HScroll1)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.kaku)
		Me.Controls.Add(Me.Command3)
		Me.Controls.Add(Me.List1)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me._mesb_50)
		Me.Controls.Add(Me._mesb_49)
		Me.Controls.Add(Me._mesb_48)
		Me.Controls.Add(Me._mesb_47)
		Me.Controls.Add(Me._mesb_46)
		Me.Controls.Add(Me._mesb_45)
		Me.Controls.Add(Me._mesb_44)
		Me.Controls.Add(Me._mesb_43)
		Me.Controls.Add(Me._mesb_42)
		Me.Controls.Add(Me._mesb_41)
		Me.Controls.Add(Me._marub_50)
		Me.Controls.Add(Me._marub_49)
		Me.Controls.Add(Me._marub_48)
		Me.Controls.Add(Me._marub_47)
		Me.Controls.Add(Me._marub_46)
		Me.Controls.Add(Me._marub_45)
		Me.Controls.Add(Me._marub_44)
		Me.Controls.Add(Me._marub_43)
		Me.Controls.Add(Me._marub_42)
		Me.Controls.Add(Me._marub_41)
		Me.Controls.Add(Me._marub_40)
		Me.Controls.Add(Me._marub_39)
		Me.Controls.Add(Me._marub_38)
		Me.Controls.Add(Me._marub_37)
		Me.Controls.Add(Me._marub_36)
		Me.Controls.Add(Me._marub_35)
		Me.Controls.Add(Me._marub_34)
		Me.Controls.Add(Me._marub_33)
		Me.Controls.Add(Me._marub_32)
		Me.Controls.Add(Me._marub_31)
		Me.Controls.Add(Me._mesb_40)
		Me.Controls.Add(Me._mesb_39)
		Me.Controls.Add(Me._mesb_38)
		Me.Controls.Add(Me._mesb_37)
		Me.Controls.Add(Me._mesb_36)
		Me.Controls.Add(Me._mesb_35)
		Me.Controls.Add(Me._mesb_34)
		Me.Controls.Add(Me._mesb_33)
		Me.Controls.Add(Me._mesb_32)
		Me.Controls.Add(Me._mesb_31)
		Me.Controls.Add(Me._mesb_30)
		Me.Controls.Add(Me._mesb_29)
		Me.Controls.Add(Me._mesb_28)
		Me.Controls.Add(Me._mesb_27)
		Me.Controls.Add(Me._mesb_26)
		Me.Controls.Add(Me._mesb_25)
		Me.Controls.Add(Me._mesb_24)
		Me.Controls.Add(Me._mesb_23)
		Me.Controls.Add(Me._mesb_22)
		Me.Controls.Add(Me._mesb_21)
		Me.Controls.Add(Me._mesb_20)
		Me.Controls.Add(Me._mesb_19)
		Me.Controls.Add(Me._mesb_18)
		Me.Controls.Add(Me._mesb_17)
		Me.Controls.Add(Me._mesb_16)
		Me.Controls.Add(Me._mesb_15)
		Me.Controls.Add(Me._mesb_14)
		Me.Controls.Add(Me._mesb_13)
		Me.Controls.Add(Me._mesb_12)
		Me.Controls.Add(Me._mesb_11)
		Me.Controls.Add(Me._mesb_10)
		Me.Controls.Add(Me._mesb_9)
		Me.Controls.Add(Me._mesb_8)
		Me.Controls.Add(Me._mesb_7)
		Me.Controls.Add(Me._mesb_6)
		Me.Controls.Add(Me._mesb_5)
		Me.Controls.Add(Me._mesb_4)
		Me.Controls.Add(Me._mesb_3)
		Me.Controls.Add(Me._mesb_2)
		Me.Controls.Add(Me._mesb_1)
		Me.Controls.Add(Me._mesb_0)
		Me.Controls.Add(Me._marub_30)
		Me.Controls.Add(Me._marub_29)
		Me.Controls.Add(Me._marub_28)
		Me.Controls.Add(Me._marub_27)
		Me.Controls.Add(Me._marub_26)
		Me.Controls.Add(Me._marub_25)
		Me.Controls.Add(Me._marub_24)
		Me.Controls.Add(Me._marub_23)
		Me.Controls.Add(Me._marub_22)
		Me.Controls.Add(Me._marub_21)
		Me.Controls.Add(Me._marub_20)
		Me.Controls.Add(Me._marub_19)
		Me.Controls.Add(Me._marub_18)
		Me.Controls.Add(Me._marub_17)
		Me.Controls.Add(Me._marub_16)
		Me.Controls.Add(Me._marub_15)
		Me.Controls.Add(Me._marub_14)
		Me.Controls.Add(Me._marub_13)
		Me.Controls.Add(Me._marub_12)
		Me.Controls.Add(Me._marub_11)
		Me.Controls.Add(Me._marub_10)
		Me.Controls.Add(Me._marub_9)
		Me.Controls.Add(Me._marub_8)
		Me.Controls.Add(Me._marub_7)
		Me.Controls.Add(Me._marub_6)
		Me.Controls.Add(Me._marub_5)
		Me.Controls.Add(Me._marub_4)
		Me.Controls.Add(Me._marub_3)
		Me.Controls.Add(Me._marub_2)
		Me.Controls.Add(Me._marub_1)
		Me.Controls.Add(Me._marub_0)
		Me.Controls.Add(Me.MainMenu1)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me.mmap)
		Me.Controls.Add(Me.cmt)
		Me.Controls.Add(Me.Command4)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.ForeColor = System.Drawing.Color.Red
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(133, 235)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "FrmPref"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "都道府県"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_49, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_20, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me._marub_0, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.marub, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mesb, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.mmap, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.image3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region
End Class
