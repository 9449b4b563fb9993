Partial Class Frmgeojapan
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタは使用しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmgeojapan))
        Me.op1 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.ENDD = New System.Windows.Forms.ToolStripMenuItem
        Me.opcg = New System.Windows.Forms.PictureBox
        Me._kencg_47 = New System.Windows.Forms.PictureBox
        Me._kencg_45 = New System.Windows.Forms.PictureBox
        Me._kencg_44 = New System.Windows.Forms.PictureBox
        Me._kencg_43 = New System.Windows.Forms.PictureBox
        Me._kencg_42 = New System.Windows.Forms.PictureBox
        Me._kencg_41 = New System.Windows.Forms.PictureBox
        Me._kencg_40 = New System.Windows.Forms.PictureBox
        Me._kencg_39 = New System.Windows.Forms.PictureBox
        Me._kencg_38 = New System.Windows.Forms.PictureBox
        Me._kencg_37 = New System.Windows.Forms.PictureBox
        Me._kencg_36 = New System.Windows.Forms.PictureBox
        Me._kencg_35 = New System.Windows.Forms.PictureBox
        Me._kencg_34 = New System.Windows.Forms.PictureBox
        Me._kencg_33 = New System.Windows.Forms.PictureBox
        Me._kencg_32 = New System.Windows.Forms.PictureBox
        Me._kencg_31 = New System.Windows.Forms.PictureBox
        Me._kencg_30 = New System.Windows.Forms.PictureBox
        Me._kencg_29 = New System.Windows.Forms.PictureBox
        Me._kencg_28 = New System.Windows.Forms.PictureBox
        Me._kencg_27 = New System.Windows.Forms.PictureBox
        Me._kencg_26 = New System.Windows.Forms.PictureBox
        Me._kencg_25 = New System.Windows.Forms.PictureBox
        Me._kencg_24 = New System.Windows.Forms.PictureBox
        Me._kencg_23 = New System.Windows.Forms.PictureBox
        Me._kencg_22 = New System.Windows.Forms.PictureBox
        Me._kencg_21 = New System.Windows.Forms.PictureBox
        Me._kencg_20 = New System.Windows.Forms.PictureBox
        Me._kencg_19 = New System.Windows.Forms.PictureBox
        Me._kencg_18 = New System.Windows.Forms.PictureBox
        Me._kencg_17 = New System.Windows.Forms.PictureBox
        Me._kencg_16 = New System.Windows.Forms.PictureBox
        Me._kencg_15 = New System.Windows.Forms.PictureBox
        Me._kencg_14 = New System.Windows.Forms.PictureBox
        Me._kencg_13 = New System.Windows.Forms.PictureBox
        Me._kencg_12 = New System.Windows.Forms.PictureBox
        Me._kencg_11 = New System.Windows.Forms.PictureBox
        Me._kencg_10 = New System.Windows.Forms.PictureBox
        Me._kencg_9 = New System.Windows.Forms.PictureBox
        Me._kencg_8 = New System.Windows.Forms.PictureBox
        Me._kencg_7 = New System.Windows.Forms.PictureBox
        Me._kencg_6 = New System.Windows.Forms.PictureBox
        Me._kencg_5 = New System.Windows.Forms.PictureBox
        Me._kencg_4 = New System.Windows.Forms.PictureBox
        Me._kencg_3 = New System.Windows.Forms.PictureBox
        Me._kencg_2 = New System.Windows.Forms.PictureBox
        Me._kencg_1 = New System.Windows.Forms.PictureBox
        Me._kencg_46 = New System.Windows.Forms.PictureBox
        Me.kencg = New Microsoft.VisualBasic.Compatibility.VB6.PictureBoxArray(Me.components)
        Me.kenna = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.op2 = New System.Windows.Forms.Label
        Me.op3 = New System.Windows.Forms.Label
        Me.op4 = New System.Windows.Forms.Label
        Me.op5 = New System.Windows.Forms.Label
        Me.op6 = New System.Windows.Forms.Label
        Me.op7 = New System.Windows.Forms.Label
        Me.image10 = New System.Windows.Forms.PictureBox
        Me.keng46 = New System.Windows.Forms.PictureBox
        Me.keng40 = New System.Windows.Forms.PictureBox
        Me.keng45 = New System.Windows.Forms.PictureBox
        Me.keng34 = New System.Windows.Forms.PictureBox
        Me.keng41 = New System.Windows.Forms.PictureBox
        Me.keng44 = New System.Windows.Forms.PictureBox
        Me.keng42 = New System.Windows.Forms.PictureBox
        Me.keng43 = New System.Windows.Forms.PictureBox
        Me.keng31 = New System.Windows.Forms.PictureBox
        Me.keng38 = New System.Windows.Forms.PictureBox
        Me.keng39 = New System.Windows.Forms.PictureBox
        Me.keng33 = New System.Windows.Forms.PictureBox
        Me.keng35 = New System.Windows.Forms.PictureBox
        Me.keng25 = New System.Windows.Forms.PictureBox
        Me.keng37 = New System.Windows.Forms.PictureBox
        Me.keng22 = New System.Windows.Forms.PictureBox
        Me.keng7 = New System.Windows.Forms.PictureBox
        Me.keng21 = New System.Windows.Forms.PictureBox
        Me.keng30 = New System.Windows.Forms.PictureBox
        Me.keng24 = New System.Windows.Forms.PictureBox
        Me.keng26 = New System.Windows.Forms.PictureBox
        Me.keng27 = New System.Windows.Forms.PictureBox
        Me.keng36 = New System.Windows.Forms.PictureBox
        Me.keng32 = New System.Windows.Forms.PictureBox
        Me.keng28 = New System.Windows.Forms.PictureBox
        Me.keng29 = New System.Windows.Forms.PictureBox
        Me.keng8 = New System.Windows.Forms.PictureBox
        Me.keng4 = New System.Windows.Forms.PictureBox
        Me.keng6 = New System.Windows.Forms.PictureBox
        Me.keng5 = New System.Windows.Forms.PictureBox
        Me.keng2 = New System.Windows.Forms.PictureBox
        Me.keng3 = New System.Windows.Forms.PictureBox
        Me.keng1 = New System.Windows.Forms.PictureBox
        Me.keng19 = New System.Windows.Forms.PictureBox
        Me.keng20 = New System.Windows.Forms.PictureBox
        Me.keng18 = New System.Windows.Forms.PictureBox
        Me.keng23 = New System.Windows.Forms.PictureBox
        Me.keng17 = New System.Windows.Forms.PictureBox
        Me.keng9 = New System.Windows.Forms.PictureBox
        Me.keng16 = New System.Windows.Forms.PictureBox
        Me.keng15 = New System.Windows.Forms.PictureBox
        Me.keng47 = New System.Windows.Forms.PictureBox
        Me.keng13 = New System.Windows.Forms.PictureBox
        Me.keng12 = New System.Windows.Forms.PictureBox
        Me.keng11 = New System.Windows.Forms.PictureBox
        Me.keng10 = New System.Windows.Forms.PictureBox
        Me.keng14 = New System.Windows.Forms.PictureBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.MainMenu1.SuspendLayout()
        CType(Me.opcg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._kencg_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kencg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kenna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.image10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.keng14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'op1
        '
        Me.op1.BackColor = System.Drawing.Color.Transparent
        Me.op1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op1.Cursor = System.Windows.Forms.Cursors.Default
        Me.op1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op1.Location = New System.Drawing.Point(17, 55)
        Me.op1.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op1.Name = "op1"
        Me.op1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op1.Size = New System.Drawing.Size(56, 14)
        Me.op1.TabIndex = 136
        Me.op1.Text = "東北地方"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ENDD})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(720, 24)
        Me.MainMenu1.TabIndex = 117
        '
        'ENDD
        '
        Me.ENDD.Name = "ENDD"
        Me.ENDD.Size = New System.Drawing.Size(56, 20)
        Me.ENDD.Text = "終了(&X)"
        '
        'opcg
        '
        Me.opcg.Cursor = System.Windows.Forms.Cursors.Default
        Me.opcg.Image = CType(resources.GetObject("opcg.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me.opcg, CType(49, Short))
        Me.opcg.Location = New System.Drawing.Point(16, 53)
        Me.opcg.Name = "opcg"
        Me.opcg.Size = New System.Drawing.Size(58, 18)
        Me.opcg.TabIndex = 58
        Me.opcg.TabStop = False
        '
        '_kencg_47
        '
        Me._kencg_47.BackColor = System.Drawing.Color.Transparent
        Me._kencg_47.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_47.Image = CType(resources.GetObject("_kencg_47.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_47, CType(47, Short))
        Me._kencg_47.Location = New System.Drawing.Point(520, 458)
        Me._kencg_47.Name = "_kencg_47"
        Me._kencg_47.Size = New System.Drawing.Size(119, 73)
        Me._kencg_47.TabIndex = 62
        Me._kencg_47.TabStop = False
        '
        '_kencg_45
        '
        Me._kencg_45.BackColor = System.Drawing.Color.Transparent
        Me._kencg_45.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_45.Image = CType(resources.GetObject("_kencg_45.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_45, CType(45, Short))
        Me._kencg_45.Location = New System.Drawing.Point(469, 212)
        Me._kencg_45.Name = "_kencg_45"
        Me._kencg_45.Size = New System.Drawing.Size(31, 52)
        Me._kencg_45.TabIndex = 63
        Me._kencg_45.TabStop = False
        '
        '_kencg_44
        '
        Me._kencg_44.BackColor = System.Drawing.Color.Transparent
        Me._kencg_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_44.Image = CType(resources.GetObject("_kencg_44.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_44, CType(44, Short))
        Me._kencg_44.Location = New System.Drawing.Point(461, 261)
        Me._kencg_44.Name = "_kencg_44"
        Me._kencg_44.Size = New System.Drawing.Size(26, 36)
        Me._kencg_44.TabIndex = 64
        Me._kencg_44.TabStop = False
        '
        '_kencg_43
        '
        Me._kencg_43.BackColor = System.Drawing.Color.Transparent
        Me._kencg_43.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_43.Image = CType(resources.GetObject("_kencg_43.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_43, CType(43, Short))
        Me._kencg_43.Location = New System.Drawing.Point(430, 294)
        Me._kencg_43.Name = "_kencg_43"
        Me._kencg_43.Size = New System.Drawing.Size(45, 34)
        Me._kencg_43.TabIndex = 65
        Me._kencg_43.TabStop = False
        '
        '_kencg_42
        '
        Me._kencg_42.BackColor = System.Drawing.Color.Transparent
        Me._kencg_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_42.Image = CType(resources.GetObject("_kencg_42.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_42, CType(42, Short))
        Me._kencg_42.Location = New System.Drawing.Point(439, 256)
        Me._kencg_42.Name = "_kencg_42"
        Me._kencg_42.Size = New System.Drawing.Size(25, 43)
        Me._kencg_42.TabIndex = 66
        Me._kencg_42.TabStop = False
        '
        '_kencg_41
        '
        Me._kencg_41.BackColor = System.Drawing.Color.Transparent
        Me._kencg_41.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_41.Image = CType(resources.GetObject("_kencg_41.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_41, CType(41, Short))
        Me._kencg_41.Location = New System.Drawing.Point(443, 210)
        Me._kencg_41.Name = "_kencg_41"
        Me._kencg_41.Size = New System.Drawing.Size(30, 50)
        Me._kencg_41.TabIndex = 67
        Me._kencg_41.TabStop = False
        '
        '_kencg_40
        '
        Me._kencg_40.BackColor = System.Drawing.Color.Transparent
        Me._kencg_40.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_40.Image = CType(resources.GetObject("_kencg_40.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_40, CType(40, Short))
        Me._kencg_40.Location = New System.Drawing.Point(449, 174)
        Me._kencg_40.Name = "_kencg_40"
        Me._kencg_40.Size = New System.Drawing.Size(42, 39)
        Me._kencg_40.TabIndex = 68
        Me._kencg_40.TabStop = False
        '
        '_kencg_39
        '
        Me._kencg_39.BackColor = System.Drawing.Color.Transparent
        Me._kencg_39.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_39.Image = CType(resources.GetObject("_kencg_39.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_39, CType(39, Short))
        Me._kencg_39.Location = New System.Drawing.Point(432, 321)
        Me._kencg_39.Name = "_kencg_39"
        Me._kencg_39.Size = New System.Drawing.Size(25, 28)
        Me._kencg_39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_39.TabIndex = 69
        Me._kencg_39.TabStop = False
        '
        '_kencg_38
        '
        Me._kencg_38.BackColor = System.Drawing.Color.Transparent
        Me._kencg_38.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_38.Image = CType(resources.GetObject("_kencg_38.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_38, CType(38, Short))
        Me._kencg_38.Location = New System.Drawing.Point(444, 329)
        Me._kencg_38.Name = "_kencg_38"
        Me._kencg_38.Size = New System.Drawing.Size(32, 32)
        Me._kencg_38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_38.TabIndex = 70
        Me._kencg_38.TabStop = False
        '
        '_kencg_37
        '
        Me._kencg_37.BackColor = System.Drawing.Color.Transparent
        Me._kencg_37.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_37.Image = CType(resources.GetObject("_kencg_37.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_37, CType(37, Short))
        Me._kencg_37.Location = New System.Drawing.Point(445, 362)
        Me._kencg_37.Name = "_kencg_37"
        Me._kencg_37.Size = New System.Drawing.Size(25, 30)
        Me._kencg_37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_37.TabIndex = 71
        Me._kencg_37.TabStop = False
        '
        '_kencg_36
        '
        Me._kencg_36.BackColor = System.Drawing.Color.Transparent
        Me._kencg_36.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_36.Image = CType(resources.GetObject("_kencg_36.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_36, CType(36, Short))
        Me._kencg_36.Location = New System.Drawing.Point(421, 372)
        Me._kencg_36.Name = "_kencg_36"
        Me._kencg_36.Size = New System.Drawing.Size(35, 17)
        Me._kencg_36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_36.TabIndex = 72
        Me._kencg_36.TabStop = False
        '
        '_kencg_35
        '
        Me._kencg_35.BackColor = System.Drawing.Color.Transparent
        Me._kencg_35.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_35.Image = CType(resources.GetObject("_kencg_35.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_35, CType(35, Short))
        Me._kencg_35.Location = New System.Drawing.Point(422, 361)
        Me._kencg_35.Name = "_kencg_35"
        Me._kencg_35.Size = New System.Drawing.Size(26, 11)
        Me._kencg_35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_35.TabIndex = 73
        Me._kencg_35.TabStop = False
        '
        '_kencg_34
        '
        Me._kencg_34.BackColor = System.Drawing.Color.Transparent
        Me._kencg_34.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_34.Image = CType(resources.GetObject("_kencg_34.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_34, CType(34, Short))
        Me._kencg_34.Location = New System.Drawing.Point(416, 349)
        Me._kencg_34.Name = "_kencg_34"
        Me._kencg_34.Size = New System.Drawing.Size(28, 15)
        Me._kencg_34.TabIndex = 74
        Me._kencg_34.TabStop = False
        '
        '_kencg_33
        '
        Me._kencg_33.BackColor = System.Drawing.Color.Transparent
        Me._kencg_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_33.Image = CType(resources.GetObject("_kencg_33.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_33, CType(33, Short))
        Me._kencg_33.Location = New System.Drawing.Point(409, 325)
        Me._kencg_33.Name = "_kencg_33"
        Me._kencg_33.Size = New System.Drawing.Size(25, 29)
        Me._kencg_33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_33.TabIndex = 75
        Me._kencg_33.TabStop = False
        '
        '_kencg_32
        '
        Me._kencg_32.BackColor = System.Drawing.Color.Transparent
        Me._kencg_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_32.Image = CType(resources.GetObject("_kencg_32.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_32, CType(32, Short))
        Me._kencg_32.Location = New System.Drawing.Point(404, 363)
        Me._kencg_32.Name = "_kencg_32"
        Me._kencg_32.Size = New System.Drawing.Size(25, 20)
        Me._kencg_32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_32.TabIndex = 76
        Me._kencg_32.TabStop = False
        '
        '_kencg_31
        '
        Me._kencg_31.BackColor = System.Drawing.Color.Transparent
        Me._kencg_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_31.Image = CType(resources.GetObject("_kencg_31.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_31, CType(31, Short))
        Me._kencg_31.Location = New System.Drawing.Point(391, 276)
        Me._kencg_31.Name = "_kencg_31"
        Me._kencg_31.Size = New System.Drawing.Size(54, 54)
        Me._kencg_31.TabIndex = 77
        Me._kencg_31.TabStop = False
        '
        '_kencg_30
        '
        Me._kencg_30.BackColor = System.Drawing.Color.Transparent
        Me._kencg_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_30.Image = CType(resources.GetObject("_kencg_30.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_30, CType(30, Short))
        Me._kencg_30.Location = New System.Drawing.Point(367, 328)
        Me._kencg_30.Name = "_kencg_30"
        Me._kencg_30.Size = New System.Drawing.Size(25, 17)
        Me._kencg_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_30.TabIndex = 78
        Me._kencg_30.TabStop = False
        '
        '_kencg_29
        '
        Me._kencg_29.BackColor = System.Drawing.Color.Transparent
        Me._kencg_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_29.Image = CType(resources.GetObject("_kencg_29.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_29, CType(29, Short))
        Me._kencg_29.Location = New System.Drawing.Point(382, 325)
        Me._kencg_29.Name = "_kencg_29"
        Me._kencg_29.Size = New System.Drawing.Size(31, 56)
        Me._kencg_29.TabIndex = 79
        Me._kencg_29.TabStop = False
        '
        '_kencg_28
        '
        Me._kencg_28.BackColor = System.Drawing.Color.Transparent
        Me._kencg_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_28.Image = CType(resources.GetObject("_kencg_28.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_28, CType(28, Short))
        Me._kencg_28.Location = New System.Drawing.Point(385, 379)
        Me._kencg_28.Name = "_kencg_28"
        Me._kencg_28.Size = New System.Drawing.Size(40, 21)
        Me._kencg_28.TabIndex = 80
        Me._kencg_28.TabStop = False
        '
        '_kencg_27
        '
        Me._kencg_27.BackColor = System.Drawing.Color.Transparent
        Me._kencg_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_27.Image = CType(resources.GetObject("_kencg_27.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_27, CType(27, Short))
        Me._kencg_27.Location = New System.Drawing.Point(364, 379)
        Me._kencg_27.Name = "_kencg_27"
        Me._kencg_27.Size = New System.Drawing.Size(26, 23)
        Me._kencg_27.TabIndex = 81
        Me._kencg_27.TabStop = False
        '
        '_kencg_26
        '
        Me._kencg_26.BackColor = System.Drawing.Color.Transparent
        Me._kencg_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_26.Image = CType(resources.GetObject("_kencg_26.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_26, CType(26, Short))
        Me._kencg_26.Location = New System.Drawing.Point(354, 346)
        Me._kencg_26.Name = "_kencg_26"
        Me._kencg_26.Size = New System.Drawing.Size(32, 37)
        Me._kencg_26.TabIndex = 82
        Me._kencg_26.TabStop = False
        '
        '_kencg_25
        '
        Me._kencg_25.BackColor = System.Drawing.Color.Transparent
        Me._kencg_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_25.Image = CType(resources.GetObject("_kencg_25.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_25, CType(25, Short))
        Me._kencg_25.Location = New System.Drawing.Point(331, 349)
        Me._kencg_25.Name = "_kencg_25"
        Me._kencg_25.Size = New System.Drawing.Size(32, 27)
        Me._kencg_25.TabIndex = 83
        Me._kencg_25.TabStop = False
        '
        '_kencg_24
        '
        Me._kencg_24.BackColor = System.Drawing.Color.Transparent
        Me._kencg_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_24.Image = CType(resources.GetObject("_kencg_24.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_24, CType(24, Short))
        Me._kencg_24.Location = New System.Drawing.Point(354, 310)
        Me._kencg_24.Name = "_kencg_24"
        Me._kencg_24.Size = New System.Drawing.Size(25, 43)
        Me._kencg_24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_24.TabIndex = 84
        Me._kencg_24.TabStop = False
        '
        '_kencg_23
        '
        Me._kencg_23.BackColor = System.Drawing.Color.Transparent
        Me._kencg_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_23.Image = CType(resources.GetObject("_kencg_23.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_23, CType(23, Short))
        Me._kencg_23.Location = New System.Drawing.Point(317, 367)
        Me._kencg_23.Name = "_kencg_23"
        Me._kencg_23.Size = New System.Drawing.Size(28, 31)
        Me._kencg_23.TabIndex = 85
        Me._kencg_23.TabStop = False
        '
        '_kencg_22
        '
        Me._kencg_22.BackColor = System.Drawing.Color.Transparent
        Me._kencg_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_22.Image = CType(resources.GetObject("_kencg_22.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_22, CType(22, Short))
        Me._kencg_22.Location = New System.Drawing.Point(337, 372)
        Me._kencg_22.Name = "_kencg_22"
        Me._kencg_22.Size = New System.Drawing.Size(23, 21)
        Me._kencg_22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_22.TabIndex = 86
        Me._kencg_22.TabStop = False
        '
        '_kencg_21
        '
        Me._kencg_21.BackColor = System.Drawing.Color.Transparent
        Me._kencg_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_21.Image = CType(resources.GetObject("_kencg_21.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_21, CType(21, Short))
        Me._kencg_21.Location = New System.Drawing.Point(342, 385)
        Me._kencg_21.Name = "_kencg_21"
        Me._kencg_21.Size = New System.Drawing.Size(26, 44)
        Me._kencg_21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_21.TabIndex = 87
        Me._kencg_21.TabStop = False
        '
        '_kencg_20
        '
        Me._kencg_20.BackColor = System.Drawing.Color.Transparent
        Me._kencg_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_20.Image = CType(resources.GetObject("_kencg_20.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_20, CType(20, Short))
        Me._kencg_20.Location = New System.Drawing.Point(305, 410)
        Me._kencg_20.Name = "_kencg_20"
        Me._kencg_20.Size = New System.Drawing.Size(36, 25)
        Me._kencg_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_20.TabIndex = 88
        Me._kencg_20.TabStop = False
        '
        '_kencg_19
        '
        Me._kencg_19.BackColor = System.Drawing.Color.Transparent
        Me._kencg_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_19.Image = CType(resources.GetObject("_kencg_19.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_19, CType(19, Short))
        Me._kencg_19.Location = New System.Drawing.Point(332, 398)
        Me._kencg_19.Name = "_kencg_19"
        Me._kencg_19.Size = New System.Drawing.Size(23, 23)
        Me._kencg_19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_19.TabIndex = 89
        Me._kencg_19.TabStop = False
        '
        '_kencg_18
        '
        Me._kencg_18.BackColor = System.Drawing.Color.Transparent
        Me._kencg_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_18.Image = CType(resources.GetObject("_kencg_18.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_18, CType(18, Short))
        Me._kencg_18.Location = New System.Drawing.Point(312, 394)
        Me._kencg_18.Name = "_kencg_18"
        Me._kencg_18.Size = New System.Drawing.Size(23, 18)
        Me._kencg_18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_18.TabIndex = 90
        Me._kencg_18.TabStop = False
        '
        '_kencg_17
        '
        Me._kencg_17.BackColor = System.Drawing.Color.Transparent
        Me._kencg_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_17.Image = CType(resources.GetObject("_kencg_17.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_17, CType(17, Short))
        Me._kencg_17.Location = New System.Drawing.Point(301, 370)
        Me._kencg_17.Name = "_kencg_17"
        Me._kencg_17.Size = New System.Drawing.Size(27, 45)
        Me._kencg_17.TabIndex = 91
        Me._kencg_17.TabStop = False
        '
        '_kencg_16
        '
        Me._kencg_16.BackColor = System.Drawing.Color.Transparent
        Me._kencg_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_16.Image = CType(resources.GetObject("_kencg_16.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_16, CType(16, Short))
        Me._kencg_16.Location = New System.Drawing.Point(210, 433)
        Me._kencg_16.Name = "_kencg_16"
        Me._kencg_16.Size = New System.Drawing.Size(31, 26)
        Me._kencg_16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_16.TabIndex = 92
        Me._kencg_16.TabStop = False
        '
        '_kencg_15
        '
        Me._kencg_15.BackColor = System.Drawing.Color.Transparent
        Me._kencg_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_15.Image = CType(resources.GetObject("_kencg_15.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_15, CType(15, Short))
        Me._kencg_15.Location = New System.Drawing.Point(209, 460)
        Me._kencg_15.Name = "_kencg_15"
        Me._kencg_15.Size = New System.Drawing.Size(28, 38)
        Me._kencg_15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_15.TabIndex = 93
        Me._kencg_15.TabStop = False
        '
        '_kencg_14
        '
        Me._kencg_14.BackColor = System.Drawing.Color.Transparent
        Me._kencg_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_14.Image = CType(resources.GetObject("_kencg_14.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_14, CType(14, Short))
        Me._kencg_14.Location = New System.Drawing.Point(192, 481)
        Me._kencg_14.Name = "_kencg_14"
        Me._kencg_14.Size = New System.Drawing.Size(39, 56)
        Me._kencg_14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_14.TabIndex = 94
        Me._kencg_14.TabStop = False
        '
        '_kencg_13
        '
        Me._kencg_13.BackColor = System.Drawing.Color.Transparent
        Me._kencg_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_13.Image = CType(resources.GetObject("_kencg_13.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_13, CType(13, Short))
        Me._kencg_13.Location = New System.Drawing.Point(188, 450)
        Me._kencg_13.Name = "_kencg_13"
        Me._kencg_13.Size = New System.Drawing.Size(31, 29)
        Me._kencg_13.TabIndex = 95
        Me._kencg_13.TabStop = False
        '
        '_kencg_12
        '
        Me._kencg_12.BackColor = System.Drawing.Color.Transparent
        Me._kencg_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_12.Image = CType(resources.GetObject("_kencg_12.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_12, CType(12, Short))
        Me._kencg_12.Location = New System.Drawing.Point(152, 401)
        Me._kencg_12.Name = "_kencg_12"
        Me._kencg_12.Size = New System.Drawing.Size(44, 64)
        Me._kencg_12.TabIndex = 96
        Me._kencg_12.TabStop = False
        '
        '_kencg_11
        '
        Me._kencg_11.BackColor = System.Drawing.Color.Transparent
        Me._kencg_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_11.Image = CType(resources.GetObject("_kencg_11.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_11, CType(11, Short))
        Me._kencg_11.Location = New System.Drawing.Point(169, 433)
        Me._kencg_11.Name = "_kencg_11"
        Me._kencg_11.Size = New System.Drawing.Size(31, 19)
        Me._kencg_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_11.TabIndex = 97
        Me._kencg_11.TabStop = False
        '
        '_kencg_10
        '
        Me._kencg_10.BackColor = System.Drawing.Color.Transparent
        Me._kencg_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_10.Image = CType(resources.GetObject("_kencg_10.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_10, CType(10, Short))
        Me._kencg_10.Location = New System.Drawing.Point(185, 422)
        Me._kencg_10.Name = "_kencg_10"
        Me._kencg_10.Size = New System.Drawing.Size(30, 29)
        Me._kencg_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_10.TabIndex = 98
        Me._kencg_10.TabStop = False
        '
        '_kencg_9
        '
        Me._kencg_9.BackColor = System.Drawing.Color.Transparent
        Me._kencg_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_9.Image = CType(resources.GetObject("_kencg_9.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_9, CType(9, Short))
        Me._kencg_9.Location = New System.Drawing.Point(258, 426)
        Me._kencg_9.Name = "_kencg_9"
        Me._kencg_9.Size = New System.Drawing.Size(39, 33)
        Me._kencg_9.TabIndex = 99
        Me._kencg_9.TabStop = False
        '
        '_kencg_8
        '
        Me._kencg_8.BackColor = System.Drawing.Color.Transparent
        Me._kencg_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_8.Image = CType(resources.GetObject("_kencg_8.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_8, CType(8, Short))
        Me._kencg_8.Location = New System.Drawing.Point(285, 415)
        Me._kencg_8.Name = "_kencg_8"
        Me._kencg_8.Size = New System.Drawing.Size(25, 19)
        Me._kencg_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_8.TabIndex = 100
        Me._kencg_8.TabStop = False
        '
        '_kencg_7
        '
        Me._kencg_7.BackColor = System.Drawing.Color.Transparent
        Me._kencg_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_7.Image = CType(resources.GetObject("_kencg_7.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_7, CType(7, Short))
        Me._kencg_7.Location = New System.Drawing.Point(280, 407)
        Me._kencg_7.Name = "_kencg_7"
        Me._kencg_7.Size = New System.Drawing.Size(23, 14)
        Me._kencg_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_7.TabIndex = 101
        Me._kencg_7.TabStop = False
        '
        '_kencg_6
        '
        Me._kencg_6.BackColor = System.Drawing.Color.Transparent
        Me._kencg_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_6.Image = CType(resources.GetObject("_kencg_6.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_6, CType(6, Short))
        Me._kencg_6.Location = New System.Drawing.Point(242, 421)
        Me._kencg_6.Name = "_kencg_6"
        Me._kencg_6.Size = New System.Drawing.Size(41, 33)
        Me._kencg_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_6.TabIndex = 102
        Me._kencg_6.TabStop = False
        '
        '_kencg_5
        '
        Me._kencg_5.BackColor = System.Drawing.Color.Transparent
        Me._kencg_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_5.Image = CType(resources.GetObject("_kencg_5.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_5, CType(5, Short))
        Me._kencg_5.Location = New System.Drawing.Point(273, 368)
        Me._kencg_5.Name = "_kencg_5"
        Me._kencg_5.Size = New System.Drawing.Size(32, 17)
        Me._kencg_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me._kencg_5.TabIndex = 103
        Me._kencg_5.TabStop = False
        '
        '_kencg_4
        '
        Me._kencg_4.BackColor = System.Drawing.Color.Transparent
        Me._kencg_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_4.Image = CType(resources.GetObject("_kencg_4.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_4, CType(4, Short))
        Me._kencg_4.Location = New System.Drawing.Point(212, 402)
        Me._kencg_4.Name = "_kencg_4"
        Me._kencg_4.Size = New System.Drawing.Size(32, 21)
        Me._kencg_4.TabIndex = 104
        Me._kencg_4.TabStop = False
        '
        '_kencg_3
        '
        Me._kencg_3.BackColor = System.Drawing.Color.Transparent
        Me._kencg_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_3.Image = CType(resources.GetObject("_kencg_3.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_3, CType(3, Short))
        Me._kencg_3.Location = New System.Drawing.Point(233, 347)
        Me._kencg_3.Name = "_kencg_3"
        Me._kencg_3.Size = New System.Drawing.Size(42, 63)
        Me._kencg_3.TabIndex = 105
        Me._kencg_3.TabStop = False
        '
        '_kencg_2
        '
        Me._kencg_2.BackColor = System.Drawing.Color.Transparent
        Me._kencg_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_2.Image = CType(resources.GetObject("_kencg_2.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_2, CType(2, Short))
        Me._kencg_2.Location = New System.Drawing.Point(275, 380)
        Me._kencg_2.Name = "_kencg_2"
        Me._kencg_2.Size = New System.Drawing.Size(25, 24)
        Me._kencg_2.TabIndex = 106
        Me._kencg_2.TabStop = False
        '
        '_kencg_1
        '
        Me._kencg_1.BackColor = System.Drawing.Color.Transparent
        Me._kencg_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_1.Image = CType(resources.GetObject("_kencg_1.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_1, CType(1, Short))
        Me._kencg_1.Location = New System.Drawing.Point(243, 387)
        Me._kencg_1.Name = "_kencg_1"
        Me._kencg_1.Size = New System.Drawing.Size(33, 25)
        Me._kencg_1.TabIndex = 107
        Me._kencg_1.TabStop = False
        '
        '_kencg_46
        '
        Me._kencg_46.BackColor = System.Drawing.Color.Transparent
        Me._kencg_46.Cursor = System.Windows.Forms.Cursors.Default
        Me._kencg_46.Image = CType(resources.GetObject("_kencg_46.Image"), System.Drawing.Image)
        Me.kencg.SetIndex(Me._kencg_46, CType(46, Short))
        Me._kencg_46.Location = New System.Drawing.Point(445, 27)
        Me._kencg_46.Name = "_kencg_46"
        Me._kencg_46.Size = New System.Drawing.Size(236, 146)
        Me._kencg_46.TabIndex = 115
        Me._kencg_46.TabStop = False
        '
        'kencg
        '
        '
        'kenna
        '
        '
        'op2
        '
        Me.op2.BackColor = System.Drawing.Color.Transparent
        Me.op2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op2.Cursor = System.Windows.Forms.Cursors.Default
        Me.op2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op2.Location = New System.Drawing.Point(17, 80)
        Me.op2.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op2.Name = "op2"
        Me.op2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op2.Size = New System.Drawing.Size(56, 14)
        Me.op2.TabIndex = 118
        Me.op2.Text = "関東地方"
        '
        'op3
        '
        Me.op3.BackColor = System.Drawing.Color.Transparent
        Me.op3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op3.Cursor = System.Windows.Forms.Cursors.Default
        Me.op3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op3.Location = New System.Drawing.Point(17, 105)
        Me.op3.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op3.Name = "op3"
        Me.op3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op3.Size = New System.Drawing.Size(56, 14)
        Me.op3.TabIndex = 119
        Me.op3.Text = "中部地方"
        '
        'op4
        '
        Me.op4.BackColor = System.Drawing.Color.Transparent
        Me.op4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op4.Cursor = System.Windows.Forms.Cursors.Default
        Me.op4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op4.Location = New System.Drawing.Point(17, 130)
        Me.op4.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op4.Name = "op4"
        Me.op4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op4.Size = New System.Drawing.Size(56, 14)
        Me.op4.TabIndex = 120
        Me.op4.Text = "近畿地方"
        '
        'op5
        '
        Me.op5.BackColor = System.Drawing.Color.Transparent
        Me.op5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op5.Cursor = System.Windows.Forms.Cursors.Default
        Me.op5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op5.Location = New System.Drawing.Point(17, 155)
        Me.op5.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op5.Name = "op5"
        Me.op5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op5.Size = New System.Drawing.Size(56, 14)
        Me.op5.TabIndex = 121
        Me.op5.Text = "中国地方"
        '
        'op6
        '
        Me.op6.BackColor = System.Drawing.Color.Transparent
        Me.op6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op6.Cursor = System.Windows.Forms.Cursors.Default
        Me.op6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op6.Location = New System.Drawing.Point(17, 180)
        Me.op6.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op6.Name = "op6"
        Me.op6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op6.Size = New System.Drawing.Size(56, 14)
        Me.op6.TabIndex = 122
        Me.op6.Text = "四国地方"
        '
        'op7
        '
        Me.op7.BackColor = System.Drawing.Color.Transparent
        Me.op7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.op7.Cursor = System.Windows.Forms.Cursors.Default
        Me.op7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.op7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.op7.Location = New System.Drawing.Point(17, 205)
        Me.op7.Margin = New System.Windows.Forms.Padding(8, 0, 3, 0)
        Me.op7.Name = "op7"
        Me.op7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.op7.Size = New System.Drawing.Size(56, 14)
        Me.op7.TabIndex = 123
        Me.op7.Text = "九州地方"
        '
        'image10
        '
        Me.image10.BackColor = System.Drawing.Color.Transparent
        Me.image10.Cursor = System.Windows.Forms.Cursors.Default
        Me.image10.Location = New System.Drawing.Point(0, 26)
        Me.image10.Name = "image10"
        Me.image10.Size = New System.Drawing.Size(212, 215)
        Me.image10.TabIndex = 138
        Me.image10.TabStop = False
        '
        'keng46
        '
        Me.keng46.BackColor = System.Drawing.Color.Transparent
        Me.keng46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng46.Image = CType(resources.GetObject("keng46.Image"), System.Drawing.Image)
        Me.keng46.Location = New System.Drawing.Point(445, 27)
        Me.keng46.Name = "keng46"
        Me.keng46.Size = New System.Drawing.Size(146, 146)
        Me.keng46.TabIndex = 139
        Me.keng46.TabStop = False
        '
        'keng40
        '
        Me.keng40.BackColor = System.Drawing.Color.Transparent
        Me.keng40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng40.Image = CType(resources.GetObject("keng40.Image"), System.Drawing.Image)
        Me.keng40.Location = New System.Drawing.Point(449, 174)
        Me.keng40.Name = "keng40"
        Me.keng40.Size = New System.Drawing.Size(42, 39)
        Me.keng40.TabIndex = 140
        Me.keng40.TabStop = False
        '
        'keng45
        '
        Me.keng45.BackColor = System.Drawing.Color.Transparent
        Me.keng45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng45.Image = CType(resources.GetObject("keng45.Image"), System.Drawing.Image)
        Me.keng45.Location = New System.Drawing.Point(474, 216)
        Me.keng45.Name = "keng45"
        Me.keng45.Size = New System.Drawing.Size(26, 45)
        Me.keng45.TabIndex = 141
        Me.keng45.TabStop = False
        '
        'keng34
        '
        Me.keng34.BackColor = System.Drawing.Color.Transparent
        Me.keng34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng34.Image = CType(resources.GetObject("keng34.Image"), System.Drawing.Image)
        Me.keng34.Location = New System.Drawing.Point(419, 351)
        Me.keng34.Name = "keng34"
        Me.keng34.Size = New System.Drawing.Size(22, 11)
        Me.keng34.TabIndex = 142
        Me.keng34.TabStop = False
        '
        'keng41
        '
        Me.keng41.BackColor = System.Drawing.Color.Transparent
        Me.keng41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng41.Image = CType(resources.GetObject("keng41.Image"), System.Drawing.Image)
        Me.keng41.Location = New System.Drawing.Point(449, 213)
        Me.keng41.Name = "keng41"
        Me.keng41.Size = New System.Drawing.Size(20, 42)
        Me.keng41.TabIndex = 143
        Me.keng41.TabStop = False
        '
        'keng44
        '
        Me.keng44.BackColor = System.Drawing.Color.Transparent
        Me.keng44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng44.Image = CType(resources.GetObject("keng44.Image"), System.Drawing.Image)
        Me.keng44.Location = New System.Drawing.Point(461, 265)
        Me.keng44.Name = "keng44"
        Me.keng44.Size = New System.Drawing.Size(21, 30)
        Me.keng44.TabIndex = 144
        Me.keng44.TabStop = False
        '
        'keng42
        '
        Me.keng42.BackColor = System.Drawing.Color.Transparent
        Me.keng42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng42.Image = CType(resources.GetObject("keng42.Image"), System.Drawing.Image)
        Me.keng42.Location = New System.Drawing.Point(442, 259)
        Me.keng42.Name = "keng42"
        Me.keng42.Size = New System.Drawing.Size(21, 38)
        Me.keng42.TabIndex = 145
        Me.keng42.TabStop = False
        '
        'keng43
        '
        Me.keng43.BackColor = System.Drawing.Color.Transparent
        Me.keng43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng43.Image = CType(resources.GetObject("keng43.Image"), System.Drawing.Image)
        Me.keng43.Location = New System.Drawing.Point(434, 299)
        Me.keng43.Name = "keng43"
        Me.keng43.Size = New System.Drawing.Size(41, 24)
        Me.keng43.TabIndex = 146
        Me.keng43.TabStop = False
        '
        'keng31
        '
        Me.keng31.BackColor = System.Drawing.Color.Transparent
        Me.keng31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng31.Image = CType(resources.GetObject("keng31.Image"), System.Drawing.Image)
        Me.keng31.Location = New System.Drawing.Point(394, 276)
        Me.keng31.Name = "keng31"
        Me.keng31.Size = New System.Drawing.Size(34, 47)
        Me.keng31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng31.TabIndex = 147
        Me.keng31.TabStop = False
        '
        'keng38
        '
        Me.keng38.BackColor = System.Drawing.Color.Transparent
        Me.keng38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng38.Image = CType(resources.GetObject("keng38.Image"), System.Drawing.Image)
        Me.keng38.Location = New System.Drawing.Point(450, 329)
        Me.keng38.Name = "keng38"
        Me.keng38.Size = New System.Drawing.Size(22, 31)
        Me.keng38.TabIndex = 148
        Me.keng38.TabStop = False
        '
        'keng39
        '
        Me.keng39.BackColor = System.Drawing.Color.Transparent
        Me.keng39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng39.Image = CType(resources.GetObject("keng39.Image"), System.Drawing.Image)
        Me.keng39.Location = New System.Drawing.Point(435, 325)
        Me.keng39.Name = "keng39"
        Me.keng39.Size = New System.Drawing.Size(18, 20)
        Me.keng39.TabIndex = 149
        Me.keng39.TabStop = False
        '
        'keng33
        '
        Me.keng33.BackColor = System.Drawing.Color.Transparent
        Me.keng33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng33.Image = CType(resources.GetObject("keng33.Image"), System.Drawing.Image)
        Me.keng33.Location = New System.Drawing.Point(411, 329)
        Me.keng33.Name = "keng33"
        Me.keng33.Size = New System.Drawing.Size(18, 22)
        Me.keng33.TabIndex = 150
        Me.keng33.TabStop = False
        '
        'keng35
        '
        Me.keng35.BackColor = System.Drawing.Color.Transparent
        Me.keng35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng35.Image = CType(resources.GetObject("keng35.Image"), System.Drawing.Image)
        Me.keng35.Location = New System.Drawing.Point(423, 363)
        Me.keng35.Name = "keng35"
        Me.keng35.Size = New System.Drawing.Size(22, 7)
        Me.keng35.TabIndex = 151
        Me.keng35.TabStop = False
        '
        'keng25
        '
        Me.keng25.BackColor = System.Drawing.Color.Transparent
        Me.keng25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng25.Image = CType(resources.GetObject("keng25.Image"), System.Drawing.Image)
        Me.keng25.Location = New System.Drawing.Point(331, 351)
        Me.keng25.Name = "keng25"
        Me.keng25.Size = New System.Drawing.Size(30, 17)
        Me.keng25.TabIndex = 152
        Me.keng25.TabStop = False
        '
        'keng37
        '
        Me.keng37.BackColor = System.Drawing.Color.Transparent
        Me.keng37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng37.Image = CType(resources.GetObject("keng37.Image"), System.Drawing.Image)
        Me.keng37.Location = New System.Drawing.Point(447, 363)
        Me.keng37.Name = "keng37"
        Me.keng37.Size = New System.Drawing.Size(21, 27)
        Me.keng37.TabIndex = 152
        Me.keng37.TabStop = False
        '
        'keng22
        '
        Me.keng22.BackColor = System.Drawing.Color.Transparent
        Me.keng22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng22.Image = CType(resources.GetObject("keng22.Image"), System.Drawing.Image)
        Me.keng22.Location = New System.Drawing.Point(343, 377)
        Me.keng22.Name = "keng22"
        Me.keng22.Size = New System.Drawing.Size(17, 15)
        Me.keng22.TabIndex = 153
        Me.keng22.TabStop = False
        '
        'keng7
        '
        Me.keng7.BackColor = System.Drawing.Color.Transparent
        Me.keng7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng7.Image = CType(resources.GetObject("keng7.Image"), System.Drawing.Image)
        Me.keng7.Location = New System.Drawing.Point(283, 409)
        Me.keng7.Name = "keng7"
        Me.keng7.Size = New System.Drawing.Size(16, 8)
        Me.keng7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng7.TabIndex = 154
        Me.keng7.TabStop = False
        '
        'keng21
        '
        Me.keng21.BackColor = System.Drawing.Color.Transparent
        Me.keng21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng21.Image = CType(resources.GetObject("keng21.Image"), System.Drawing.Image)
        Me.keng21.Location = New System.Drawing.Point(348, 398)
        Me.keng21.Name = "keng21"
        Me.keng21.Size = New System.Drawing.Size(16, 27)
        Me.keng21.TabIndex = 155
        Me.keng21.TabStop = False
        '
        'keng30
        '
        Me.keng30.BackColor = System.Drawing.Color.Transparent
        Me.keng30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng30.Image = CType(resources.GetObject("keng30.Image"), System.Drawing.Image)
        Me.keng30.Location = New System.Drawing.Point(370, 331)
        Me.keng30.Name = "keng30"
        Me.keng30.Size = New System.Drawing.Size(20, 11)
        Me.keng30.TabIndex = 156
        Me.keng30.TabStop = False
        '
        'keng24
        '
        Me.keng24.BackColor = System.Drawing.Color.Transparent
        Me.keng24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng24.Image = CType(resources.GetObject("keng24.Image"), System.Drawing.Image)
        Me.keng24.Location = New System.Drawing.Point(352, 310)
        Me.keng24.Name = "keng24"
        Me.keng24.Size = New System.Drawing.Size(14, 39)
        Me.keng24.TabIndex = 157
        Me.keng24.TabStop = False
        '
        'keng26
        '
        Me.keng26.BackColor = System.Drawing.Color.Transparent
        Me.keng26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng26.Image = CType(resources.GetObject("keng26.Image"), System.Drawing.Image)
        Me.keng26.Location = New System.Drawing.Point(366, 351)
        Me.keng26.Name = "keng26"
        Me.keng26.Size = New System.Drawing.Size(13, 26)
        Me.keng26.TabIndex = 158
        Me.keng26.TabStop = False
        '
        'keng27
        '
        Me.keng27.BackColor = System.Drawing.Color.Transparent
        Me.keng27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng27.Image = CType(resources.GetObject("keng27.Image"), System.Drawing.Image)
        Me.keng27.Location = New System.Drawing.Point(362, 382)
        Me.keng27.Name = "keng27"
        Me.keng27.Size = New System.Drawing.Size(24, 20)
        Me.keng27.TabIndex = 159
        Me.keng27.TabStop = False
        '
        'keng36
        '
        Me.keng36.BackColor = System.Drawing.Color.Transparent
        Me.keng36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng36.Image = CType(resources.GetObject("keng36.Image"), System.Drawing.Image)
        Me.keng36.Location = New System.Drawing.Point(423, 376)
        Me.keng36.Name = "keng36"
        Me.keng36.Size = New System.Drawing.Size(19, 10)
        Me.keng36.TabIndex = 160
        Me.keng36.TabStop = False
        '
        'keng32
        '
        Me.keng32.BackColor = System.Drawing.Color.Transparent
        Me.keng32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng32.Image = CType(resources.GetObject("keng32.Image"), System.Drawing.Image)
        Me.keng32.Location = New System.Drawing.Point(404, 363)
        Me.keng32.Name = "keng32"
        Me.keng32.Size = New System.Drawing.Size(19, 15)
        Me.keng32.TabIndex = 161
        Me.keng32.TabStop = False
        '
        'keng28
        '
        Me.keng28.BackColor = System.Drawing.Color.Transparent
        Me.keng28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng28.Image = CType(resources.GetObject("keng28.Image"), System.Drawing.Image)
        Me.keng28.Location = New System.Drawing.Point(391, 385)
        Me.keng28.Name = "keng28"
        Me.keng28.Size = New System.Drawing.Size(27, 16)
        Me.keng28.TabIndex = 162
        Me.keng28.TabStop = False
        '
        'keng29
        '
        Me.keng29.BackColor = System.Drawing.Color.Transparent
        Me.keng29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng29.Image = CType(resources.GetObject("keng29.Image"), System.Drawing.Image)
        Me.keng29.Location = New System.Drawing.Point(387, 331)
        Me.keng29.Name = "keng29"
        Me.keng29.Size = New System.Drawing.Size(16, 42)
        Me.keng29.TabIndex = 163
        Me.keng29.TabStop = False
        '
        'keng8
        '
        Me.keng8.BackColor = System.Drawing.Color.Transparent
        Me.keng8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng8.Image = CType(resources.GetObject("keng8.Image"), System.Drawing.Image)
        Me.keng8.Location = New System.Drawing.Point(291, 421)
        Me.keng8.Name = "keng8"
        Me.keng8.Size = New System.Drawing.Size(19, 11)
        Me.keng8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng8.TabIndex = 164
        Me.keng8.TabStop = False
        '
        'keng4
        '
        Me.keng4.BackColor = System.Drawing.Color.Transparent
        Me.keng4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng4.Image = CType(resources.GetObject("keng4.Image"), System.Drawing.Image)
        Me.keng4.Location = New System.Drawing.Point(214, 409)
        Me.keng4.Name = "keng4"
        Me.keng4.Size = New System.Drawing.Size(23, 12)
        Me.keng4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng4.TabIndex = 165
        Me.keng4.TabStop = False
        '
        'keng6
        '
        Me.keng6.BackColor = System.Drawing.Color.Transparent
        Me.keng6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng6.Image = CType(resources.GetObject("keng6.Image"), System.Drawing.Image)
        Me.keng6.Location = New System.Drawing.Point(243, 426)
        Me.keng6.Name = "keng6"
        Me.keng6.Size = New System.Drawing.Size(21, 17)
        Me.keng6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng6.TabIndex = 166
        Me.keng6.TabStop = False
        '
        'keng5
        '
        Me.keng5.BackColor = System.Drawing.Color.Transparent
        Me.keng5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng5.Image = CType(resources.GetObject("keng5.Image"), System.Drawing.Image)
        Me.keng5.Location = New System.Drawing.Point(275, 369)
        Me.keng5.Name = "keng5"
        Me.keng5.Size = New System.Drawing.Size(28, 12)
        Me.keng5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng5.TabIndex = 167
        Me.keng5.TabStop = False
        '
        'keng2
        '
        Me.keng2.BackColor = System.Drawing.Color.Transparent
        Me.keng2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng2.Image = CType(resources.GetObject("keng2.Image"), System.Drawing.Image)
        Me.keng2.Location = New System.Drawing.Point(277, 384)
        Me.keng2.Name = "keng2"
        Me.keng2.Size = New System.Drawing.Size(22, 20)
        Me.keng2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng2.TabIndex = 168
        Me.keng2.TabStop = False
        '
        'keng3
        '
        Me.keng3.BackColor = System.Drawing.Color.Transparent
        Me.keng3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng3.Image = CType(resources.GetObject("keng3.Image"), System.Drawing.Image)
        Me.keng3.Location = New System.Drawing.Point(233, 360)
        Me.keng3.Name = "keng3"
        Me.keng3.Size = New System.Drawing.Size(23, 33)
        Me.keng3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng3.TabIndex = 169
        Me.keng3.TabStop = False
        '
        'keng1
        '
        Me.keng1.BackColor = System.Drawing.Color.Transparent
        Me.keng1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng1.Image = CType(resources.GetObject("keng1.Image"), System.Drawing.Image)
        Me.keng1.Location = New System.Drawing.Point(250, 396)
        Me.keng1.Name = "keng1"
        Me.keng1.Size = New System.Drawing.Size(24, 14)
        Me.keng1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng1.TabIndex = 170
        Me.keng1.TabStop = False
        '
        'keng19
        '
        Me.keng19.BackColor = System.Drawing.Color.Transparent
        Me.keng19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng19.Image = CType(resources.GetObject("keng19.Image"), System.Drawing.Image)
        Me.keng19.Location = New System.Drawing.Point(336, 399)
        Me.keng19.Name = "keng19"
        Me.keng19.Size = New System.Drawing.Size(9, 21)
        Me.keng19.TabIndex = 171
        Me.keng19.TabStop = False
        '
        'keng20
        '
        Me.keng20.BackColor = System.Drawing.Color.Transparent
        Me.keng20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng20.Image = CType(resources.GetObject("keng20.Image"), System.Drawing.Image)
        Me.keng20.Location = New System.Drawing.Point(318, 413)
        Me.keng20.Name = "keng20"
        Me.keng20.Size = New System.Drawing.Size(12, 22)
        Me.keng20.TabIndex = 172
        Me.keng20.TabStop = False
        '
        'keng18
        '
        Me.keng18.BackColor = System.Drawing.Color.Transparent
        Me.keng18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng18.Image = CType(resources.GetObject("keng18.Image"), System.Drawing.Image)
        Me.keng18.Location = New System.Drawing.Point(327, 394)
        Me.keng18.Name = "keng18"
        Me.keng18.Size = New System.Drawing.Size(8, 16)
        Me.keng18.TabIndex = 173
        Me.keng18.TabStop = False
        '
        'keng23
        '
        Me.keng23.BackColor = System.Drawing.Color.Transparent
        Me.keng23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng23.Image = CType(resources.GetObject("keng23.Image"), System.Drawing.Image)
        Me.keng23.Location = New System.Drawing.Point(317, 376)
        Me.keng23.Name = "keng23"
        Me.keng23.Size = New System.Drawing.Size(25, 13)
        Me.keng23.TabIndex = 174
        Me.keng23.TabStop = False
        '
        'keng17
        '
        Me.keng17.BackColor = System.Drawing.Color.Transparent
        Me.keng17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng17.Image = CType(resources.GetObject("keng17.Image"), System.Drawing.Image)
        Me.keng17.Location = New System.Drawing.Point(305, 370)
        Me.keng17.Name = "keng17"
        Me.keng17.Size = New System.Drawing.Size(12, 38)
        Me.keng17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng17.TabIndex = 175
        Me.keng17.TabStop = False
        '
        'keng9
        '
        Me.keng9.BackColor = System.Drawing.Color.Transparent
        Me.keng9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng9.Image = CType(resources.GetObject("keng9.Image"), System.Drawing.Image)
        Me.keng9.Location = New System.Drawing.Point(270, 437)
        Me.keng9.Name = "keng9"
        Me.keng9.Size = New System.Drawing.Size(25, 21)
        Me.keng9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng9.TabIndex = 176
        Me.keng9.TabStop = False
        '
        'keng16
        '
        Me.keng16.BackColor = System.Drawing.Color.Transparent
        Me.keng16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng16.Image = CType(resources.GetObject("keng16.Image"), System.Drawing.Image)
        Me.keng16.Location = New System.Drawing.Point(218, 436)
        Me.keng16.Name = "keng16"
        Me.keng16.Size = New System.Drawing.Size(21, 18)
        Me.keng16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng16.TabIndex = 177
        Me.keng16.TabStop = False
        '
        'keng15
        '
        Me.keng15.BackColor = System.Drawing.Color.Transparent
        Me.keng15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng15.Image = CType(resources.GetObject("keng15.Image"), System.Drawing.Image)
        Me.keng15.Location = New System.Drawing.Point(218, 465)
        Me.keng15.Name = "keng15"
        Me.keng15.Size = New System.Drawing.Size(17, 31)
        Me.keng15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng15.TabIndex = 178
        Me.keng15.TabStop = False
        '
        'keng47
        '
        Me.keng47.BackColor = System.Drawing.Color.Transparent
        Me.keng47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng47.Image = CType(resources.GetObject("keng47.Image"), System.Drawing.Image)
        Me.keng47.Location = New System.Drawing.Point(526, 460)
        Me.keng47.Name = "keng47"
        Me.keng47.Size = New System.Drawing.Size(113, 66)
        Me.keng47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng47.TabIndex = 179
        Me.keng47.TabStop = False
        '
        'keng13
        '
        Me.keng13.BackColor = System.Drawing.Color.Transparent
        Me.keng13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng13.Image = CType(resources.GetObject("keng13.Image"), System.Drawing.Image)
        Me.keng13.Location = New System.Drawing.Point(189, 457)
        Me.keng13.Name = "keng13"
        Me.keng13.Size = New System.Drawing.Size(23, 21)
        Me.keng13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng13.TabIndex = 180
        Me.keng13.TabStop = False
        '
        'keng12
        '
        Me.keng12.BackColor = System.Drawing.Color.Transparent
        Me.keng12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng12.Image = CType(resources.GetObject("keng12.Image"), System.Drawing.Image)
        Me.keng12.Location = New System.Drawing.Point(154, 407)
        Me.keng12.Name = "keng12"
        Me.keng12.Size = New System.Drawing.Size(34, 56)
        Me.keng12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng12.TabIndex = 181
        Me.keng12.TabStop = False
        '
        'keng11
        '
        Me.keng11.BackColor = System.Drawing.Color.Transparent
        Me.keng11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng11.Image = CType(resources.GetObject("keng11.Image"), System.Drawing.Image)
        Me.keng11.Location = New System.Drawing.Point(179, 433)
        Me.keng11.Name = "keng11"
        Me.keng11.Size = New System.Drawing.Size(17, 15)
        Me.keng11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng11.TabIndex = 182
        Me.keng11.TabStop = False
        '
        'keng10
        '
        Me.keng10.BackColor = System.Drawing.Color.Transparent
        Me.keng10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng10.Image = CType(resources.GetObject("keng10.Image"), System.Drawing.Image)
        Me.keng10.Location = New System.Drawing.Point(194, 426)
        Me.keng10.Name = "keng10"
        Me.keng10.Size = New System.Drawing.Size(18, 20)
        Me.keng10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng10.TabIndex = 183
        Me.keng10.TabStop = False
        '
        'keng14
        '
        Me.keng14.BackColor = System.Drawing.Color.Transparent
        Me.keng14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.keng14.Image = CType(resources.GetObject("keng14.Image"), System.Drawing.Image)
        Me.keng14.Location = New System.Drawing.Point(194, 485)
        Me.keng14.Name = "keng14"
        Me.keng14.Size = New System.Drawing.Size(17, 48)
        Me.keng14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.keng14.TabIndex = 184
        Me.keng14.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownHeight = 300
        Me.ComboBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.IntegralHeight = False
        Me.ComboBox1.Items.AddRange(New Object() {"マップ１", "マップ２", "マップ３", "マップ４", "マップ５", "マップ６", "マップ７", "マップ８", "マップ９", "マップ10", "マップ11", "マップ12", "マップ13", "マップ14", "マップ15", "マップ16", "マップ17", "マップ18", "マップ19", "マップ20"})
        Me.ComboBox1.Location = New System.Drawing.Point(126, 50)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(74, 21)
        Me.ComboBox1.TabIndex = 185
        Me.ComboBox1.Text = "クリック→"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(119, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 12)
        Me.Label1.TabIndex = 186
        Me.Label1.Text = "オリジナルマップ"
        '
        'Frmgeojapan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(720, 564)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me._kencg_46)
        Me.Controls.Add(Me.keng46)
        Me.Controls.Add(Me._kencg_24)
        Me.Controls.Add(Me._kencg_20)
        Me.Controls.Add(Me._kencg_25)
        Me.Controls.Add(Me.op7)
        Me.Controls.Add(Me.op1)
        Me.Controls.Add(Me.op6)
        Me.Controls.Add(Me.op5)
        Me.Controls.Add(Me.op4)
        Me.Controls.Add(Me.op3)
        Me.Controls.Add(Me.op2)
        Me.Controls.Add(Me._kencg_18)
        Me.Controls.Add(Me.opcg)
        Me.Controls.Add(Me._kencg_5)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me._kencg_47)
        Me.Controls.Add(Me._kencg_39)
        Me.Controls.Add(Me._kencg_33)
        Me.Controls.Add(Me._kencg_34)
        Me.Controls.Add(Me._kencg_19)
        Me.Controls.Add(Me._kencg_22)
        Me.Controls.Add(Me._kencg_23)
        Me.Controls.Add(Me._kencg_41)
        Me.Controls.Add(Me._kencg_42)
        Me.Controls.Add(Me._kencg_37)
        Me.Controls.Add(Me._kencg_40)
        Me.Controls.Add(Me._kencg_16)
        Me.Controls.Add(Me._kencg_31)
        Me.Controls.Add(Me._kencg_32)
        Me.Controls.Add(Me._kencg_36)
        Me.Controls.Add(Me._kencg_7)
        Me.Controls.Add(Me._kencg_2)
        Me.Controls.Add(Me._kencg_17)
        Me.Controls.Add(Me._kencg_4)
        Me.Controls.Add(Me._kencg_15)
        Me.Controls.Add(Me._kencg_30)
        Me.Controls.Add(Me._kencg_29)
        Me.Controls.Add(Me._kencg_28)
        Me.Controls.Add(Me._kencg_21)
        Me.Controls.Add(Me._kencg_27)
        Me.Controls.Add(Me._kencg_26)
        Me.Controls.Add(Me._kencg_13)
        Me.Controls.Add(Me.keng40)
        Me.Controls.Add(Me._kencg_45)
        Me.Controls.Add(Me.keng45)
        Me.Controls.Add(Me.keng41)
        Me.Controls.Add(Me._kencg_44)
        Me.Controls.Add(Me.keng44)
        Me.Controls.Add(Me.keng42)
        Me.Controls.Add(Me._kencg_43)
        Me.Controls.Add(Me.keng43)
        Me.Controls.Add(Me.keng31)
        Me.Controls.Add(Me._kencg_38)
        Me.Controls.Add(Me.keng38)
        Me.Controls.Add(Me.keng39)
        Me.Controls.Add(Me.keng33)
        Me.Controls.Add(Me.keng34)
        Me.Controls.Add(Me._kencg_35)
        Me.Controls.Add(Me.keng35)
        Me.Controls.Add(Me.keng37)
        Me.Controls.Add(Me.keng36)
        Me.Controls.Add(Me.keng32)
        Me.Controls.Add(Me.keng28)
        Me.Controls.Add(Me.keng29)
        Me.Controls.Add(Me.keng30)
        Me.Controls.Add(Me.keng24)
        Me.Controls.Add(Me.keng26)
        Me.Controls.Add(Me.keng27)
        Me.Controls.Add(Me.keng25)
        Me.Controls.Add(Me.keng22)
        Me.Controls.Add(Me.keng21)
        Me.Controls.Add(Me.keng19)
        Me.Controls.Add(Me.keng20)
        Me.Controls.Add(Me.keng18)
        Me.Controls.Add(Me.keng23)
        Me.Controls.Add(Me.keng17)
        Me.Controls.Add(Me.keng5)
        Me.Controls.Add(Me.keng2)
        Me.Controls.Add(Me._kencg_1)
        Me.Controls.Add(Me.keng1)
        Me.Controls.Add(Me._kencg_3)
        Me.Controls.Add(Me.keng3)
        Me.Controls.Add(Me.keng4)
        Me.Controls.Add(Me._kencg_8)
        Me.Controls.Add(Me.keng7)
        Me.Controls.Add(Me.keng8)
        Me.Controls.Add(Me._kencg_9)
        Me.Controls.Add(Me.keng9)
        Me.Controls.Add(Me._kencg_6)
        Me.Controls.Add(Me.keng6)
        Me.Controls.Add(Me._kencg_11)
        Me.Controls.Add(Me.keng11)
        Me.Controls.Add(Me._kencg_10)
        Me.Controls.Add(Me.keng10)
        Me.Controls.Add(Me._kencg_12)
        Me.Controls.Add(Me.keng12)
        Me.Controls.Add(Me.keng13)
        Me.Controls.Add(Me.keng16)
        Me.Controls.Add(Me.keng15)
        Me.Controls.Add(Me.keng47)
        Me.Controls.Add(Me._kencg_14)
        Me.Controls.Add(Me.keng14)
        Me.Controls.Add(Me.image10)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ForeColor = System.Drawing.Color.Red
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(132, 236)
        Me.MaximizeBox = False
        Me.Name = "Frmgeojapan"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "My地図　日本"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.opcg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._kencg_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kencg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kenna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.image10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.keng14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
