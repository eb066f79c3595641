Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Dim lblTaniConWeight As System.Windows.Forms.Label
        Dim lblTaniWeight As System.Windows.Forms.Label
        Me.gpbPicture = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.SokumenH1 = New System.Windows.Forms.Label
        Me.Sokumenθ = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SyoumenH2 = New System.Windows.Forms.Label
        Me.SyoumenSt = New System.Windows.Forms.Label
        Me.SokumenT = New System.Windows.Forms.Label
        Me.SyoumenT = New System.Windows.Forms.Label
        Me.SokumenB1 = New System.Windows.Forms.Label
        Me.SyoumenB2 = New System.Windows.Forms.Label
        Me.pbxSide = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pbxFront = New System.Windows.Forms.PictureBox
        Me.lblSankouzuFront = New System.Windows.Forms.Label
        Me.lblSankouzuSide = New System.Windows.Forms.Label
        Me.gpbConSunpou = New System.Windows.Forms.GroupBox
        Me.txtH2Sunpou = New System.Windows.Forms.TextBox
        Me.lblh2 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.lblh1 = New System.Windows.Forms.Label
        Me.txtTSunpou = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.lblt = New System.Windows.Forms.Label
        Me.txtH1Sunpou = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.lblB2 = New System.Windows.Forms.Label
        Me.txtB2Sunpou = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtB1Sunpou = New System.Windows.Forms.TextBox
        Me.lblB1 = New System.Windows.Forms.Label
        Me.lblB1Sunpou = New System.Windows.Forms.Label
        Me.lblTsuchinenG = New System.Windows.Forms.Label
        Me.lblUnitGNen = New System.Windows.Forms.Label
        Me.lblNaibuMasatsu = New System.Windows.Forms.Label
        Me.lblTsuMkaku = New System.Windows.Forms.Label
        Me.lblTsuchinenM = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblUnitMNen = New System.Windows.Forms.Label
        Me.gpbDoshitsuJyouken = New System.Windows.Forms.GroupBox
        Me.cmbTsutiSyurui = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.txtConTaniWeight = New System.Windows.Forms.TextBox
        Me.txtTsuWeight = New System.Windows.Forms.TextBox
        Me.txtTsuMkaku = New System.Windows.Forms.TextBox
        Me.txtTsuchinenG = New System.Windows.Forms.TextBox
        Me.txtTsuchinenM = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnKeisan = New System.Windows.Forms.Button
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAllInputClear = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmStrCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSankouRendou = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmTaniTransCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJibanSyogen = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblUnitT = New System.Windows.Forms.Label
        Me.txtSenAddWeight = New System.Windows.Forms.TextBox
        Me.txtSenKaku = New System.Windows.Forms.TextBox
        Me.lblToriKakudo = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtAnzen1 = New System.Windows.Forms.TextBox
        Me.txtAnzen2 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        lblTaniWeight = New System.Windows.Forms.Label
        lblTaniConWeight = New System.Windows.Forms.Label
        Me.gpbPicture.SuspendLayout()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbConSunpou.SuspendLayout()
        Me.gpbDoshitsuJyouken.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.msp.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Window
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(142, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, MAXLINE)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "ﾜｲﾔ"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Window
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(22, 379)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(74, 11)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ"
        '
        'SokumenH1
        '
        Me.SokumenH1.AutoSize = True
        Me.SokumenH1.BackColor = System.Drawing.SystemColors.Window
        Me.SokumenH1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SokumenH1.Location = New System.Drawing.Point(41, 324)
        Me.SokumenH1.Name = "SokumenH1"
        Me.SokumenH1.Size = New System.Drawing.Size(35, 12)
        Me.SokumenH1.TabIndex = 27
        Me.SokumenH1.Text = "h1(m)"
        '
        'Sokumenθ
        '
        Me.Sokumenθ.AutoSize = True
        Me.Sokumenθ.BackColor = System.Drawing.SystemColors.Window
        Me.Sokumenθ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sokumenθ.Location = New System.Drawing.Point(100, 309)
        Me.Sokumenθ.Name = "Sokumenθ"
        Me.Sokumenθ.Size = New System.Drawing.Size(17, 12)
        Me.Sokumenθ.TabIndex = 27
        Me.Sokumenθ.Text = "θ"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Window
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(236, 83)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(17, 12)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "GL"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Window
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(41, 287)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "GL"
        '
        'SyoumenH2
        '
        Me.SyoumenH2.AutoSize = True
        Me.SyoumenH2.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenH2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenH2.Location = New System.Drawing.Point(203, 104)
        Me.SyoumenH2.Name = "SyoumenH2"
        Me.SyoumenH2.Size = New System.Drawing.Size(35, 12)
        Me.SyoumenH2.TabIndex = 27
        Me.SyoumenH2.Text = "h2(m)"
        '
        'SyoumenSt
        '
        Me.SyoumenSt.AutoSize = True
        Me.SyoumenSt.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenSt.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenSt.Location = New System.Drawing.Point(203, 143)
        Me.SyoumenSt.Name = "SyoumenSt"
        Me.SyoumenSt.Size = New System.Drawing.Size(29, 12)
        Me.SyoumenSt.TabIndex = 27
        Me.SyoumenSt.Text = "t(m)"
        '
        'SokumenT
        '
        Me.SokumenT.AutoSize = True
        Me.SokumenT.BackColor = System.Drawing.SystemColors.Window
        Me.SokumenT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SokumenT.Location = New System.Drawing.Point(35, 242)
        Me.SokumenT.Name = "SokumenT"
        Me.SokumenT.Size = New System.Drawing.Size(11, 12)
        Me.SokumenT.TabIndex = 27
        Me.SokumenT.Text = "T"
        '
        'SyoumenT
        '
        Me.SyoumenT.AutoSize = True
        Me.SyoumenT.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenT.Location = New System.Drawing.Point(143, 39)
        Me.SyoumenT.Name = "SyoumenT"
        Me.SyoumenT.Size = New System.Drawing.Size(11, 12)
        Me.SyoumenT.TabIndex = 27
        Me.SyoumenT.Text = "T"
        '
        'SokumenB1
        '
        Me.SokumenB1.AutoSize = True
        Me.SokumenB1.BackColor = System.Drawing.SystemColors.Window
        Me.SokumenB1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SokumenB1.Location = New System.Drawing.Point(137, 391)
        Me.SokumenB1.Name = "SokumenB1"
        Me.SokumenB1.Size = New System.Drawing.Size(35, 12)
        Me.SokumenB1.TabIndex = 27
        Me.SokumenB1.Text = "B1(m)"
        '
        'SyoumenB2
        '
        Me.SyoumenB2.AutoSize = True
        Me.SyoumenB2.BackColor = System.Drawing.SystemColors.Window
        Me.SyoumenB2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SyoumenB2.Location = New System.Drawing.Point(120, 185)
        Me.SyoumenB2.Name = "SyoumenB2"
        Me.SyoumenB2.Size = New System.Drawing.Size(35, 12)
        Me.SyoumenB2.TabIndex = 27
        Me.SyoumenB2.Text = "B2(m)"
        '
        'gpbPicture
        '
        Me.gpbPicture.Controls.Add(Me.Label14)
        Me.gpbPicture.Controls.Add(Me.Label13)
        Me.gpbPicture.Controls.Add(Me.SokumenH1)
        Me.gpbPicture.Controls.Add(Me.Sokumenθ)
        Me.gpbPicture.Controls.Add(Me.Label8)
        Me.gpbPicture.Controls.Add(Me.Label12)
        Me.gpbPicture.Controls.Add(Me.SyoumenH2)
        Me.gpbPicture.Controls.Add(Me.SyoumenSt)
        Me.gpbPicture.Controls.Add(Me.SokumenT)
        Me.gpbPicture.Controls.Add(Me.SyoumenT)
        Me.gpbPicture.Controls.Add(Me.SokumenB1)
        Me.gpbPicture.Controls.Add(Me.SyoumenB2)
        Me.gpbPicture.Controls.Add(Me.pbxSide)
        Me.gpbPicture.Controls.Add(Me.PictureBox1)
        Me.gpbPicture.Controls.Add(Me.pbxFront)
        Me.gpbPicture.Controls.Add(Me.lblSankouzuFront)
        Me.gpbPicture.Controls.Add(Me.lblSankouzuSide)
        Me.gpbPicture.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbPicture.Location = New System.Drawing.Point(5, 29)
        Me.gpbPicture.Name = "gpbPicture"
        Me.gpbPicture.Size = New System.Drawing.Size(266, 424)
        Me.gpbPicture.TabIndex = 15
        Me.gpbPicture.TabStop = False
        Me.gpbPicture.Text = "参考図"
        '
        'pbxSide
        '
        Me.pbxSide.BackColor = System.Drawing.Color.White
        Me.pbxSide.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxSide.ErrorImage = Nothing
        Me.pbxSide.Image = CType(resources.GetObject("pbxSide.Image"), System.Drawing.Image)
        Me.pbxSide.InitialImage = Nothing
        Me.pbxSide.Location = New System.Drawing.Point(MAXLINE, 238)
        Me.pbxSide.Name = "pbxSide"
        Me.pbxSide.Size = New System.Drawing.Size(234, 177)
        Me.pbxSide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbxSide.TabIndex = 15
        Me.pbxSide.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(8, 237)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'pbxFront
        '
        Me.pbxFront.BackColor = System.Drawing.Color.White
        Me.pbxFront.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbxFront.Image = CType(resources.GetObject("pbxFront.Image"), System.Drawing.Image)
        Me.pbxFront.InitialImage = CType(resources.GetObject("pbxFront.InitialImage"), System.Drawing.Image)
        Me.pbxFront.Location = New System.Drawing.Point(8, 34)
        Me.pbxFront.Name = "pbxFront"
        Me.pbxFront.Size = New System.Drawing.Size(250, 175)
        Me.pbxFront.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxFront.TabIndex = 14
        Me.pbxFront.TabStop = False
        '
        'lblSankouzuFront
        '
        Me.lblSankouzuFront.AutoSize = True
        Me.lblSankouzuFront.Location = New System.Drawing.Point(8, 19)
        Me.lblSankouzuFront.Name = "lblSankouzuFront"
        Me.lblSankouzuFront.Size = New System.Drawing.Size(53, 12)
        Me.lblSankouzuFront.TabIndex = 13
        Me.lblSankouzuFront.Text = "・正面図"
        '
        'lblSankouzuSide
        '
        Me.lblSankouzuSide.AutoSize = True
        Me.lblSankouzuSide.Location = New System.Drawing.Point(8, 220)
        Me.lblSankouzuSide.Name = "lblSankouzuSide"
        Me.lblSankouzuSide.Size = New System.Drawing.Size(53, 12)
        Me.lblSankouzuSide.TabIndex = 13
        Me.lblSankouzuSide.Text = "・側面図"
        '
        'gpbConSunpou
        '
        Me.gpbConSunpou.Controls.Add(Me.txtH2Sunpou)
        Me.gpbConSunpou.Controls.Add(Me.lblh2)
        Me.gpbConSunpou.Controls.Add(Me.Label48)
        Me.gpbConSunpou.Controls.Add(Me.lblh1)
        Me.gpbConSunpou.Controls.Add(Me.txtTSunpou)
        Me.gpbConSunpou.Controls.Add(Me.Label33)
        Me.gpbConSunpou.Controls.Add(Me.lblt)
        Me.gpbConSunpou.Controls.Add(Me.txtH1Sunpou)
        Me.gpbConSunpou.Controls.Add(Me.Label15)
        Me.gpbConSunpou.Controls.Add(Me.lblB2)
        Me.gpbConSunpou.Controls.Add(Me.txtB2Sunpou)
        Me.gpbConSunpou.Controls.Add(Me.Label11)
        Me.gpbConSunpou.Controls.Add(Me.txtB1Sunpou)
        Me.gpbConSunpou.Controls.Add(Me.lblB1)
        Me.gpbConSunpou.Controls.Add(Me.lblB1Sunpou)
        Me.gpbConSunpou.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbConSunpou.Location = New System.Drawing.Point(278, 265)
        Me.gpbConSunpou.Name = "gpbConSunpou"
        Me.gpbConSunpou.Size = New System.Drawing.Size(302, 188)
        Me.gpbConSunpou.TabIndex = 2
        Me.gpbConSunpou.TabStop = False
        Me.gpbConSunpou.Text = "コンクリートブロックの寸法"
        '
        'txtH2Sunpou
        '
        Me.txtH2Sunpou.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.txtH2Sunpou.BackColor = System.Drawing.SystemColors.Control
        Me.txtH2Sunpou.Location = New System.Drawing.Point(164, 129)
        Me.txtH2Sunpou.MaxLength = 4
        Me.txtH2Sunpou.Name = "txtH2Sunpou"
        Me.txtH2Sunpou.ReadOnly = True
        Me.txtH2Sunpou.Size = New System.Drawing.Size(72, 19)
        Me.txtH2Sunpou.TabIndex = 5
        Me.txtH2Sunpou.TabStop = False
        Me.txtH2Sunpou.Tag = "寸法 h2"
        Me.txtH2Sunpou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblh2
        '
        Me.lblh2.Location = New System.Drawing.Point(254, 134)
        Me.lblh2.Name = "lblh2"
        Me.lblh2.Size = New System.Drawing.Size(38, 12)
        Me.lblh2.TabIndex = 26
        Me.lblh2.Text = "[m]"
        Me.lblh2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(6, 132)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(47, 12)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "寸法 h2"
        '
        'lblh1
        '
        Me.lblh1.Location = New System.Drawing.Point(254, 110)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(38, 12)
        Me.lblh1.TabIndex = 23
        Me.lblh1.Text = "[m]"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTSunpou
        '
        Me.txtTSunpou.Location = New System.Drawing.Point(164, 81)
        Me.txtTSunpou.MaxLength = 4
        Me.txtTSunpou.Name = "txtTSunpou"
        Me.txtTSunpou.Size = New System.Drawing.Size(72, 19)
        Me.txtTSunpou.TabIndex = 3
        Me.txtTSunpou.Tag = "寸法 t"
        Me.txtTSunpou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 84)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 12)
        Me.Label33.TabIndex = 21
        Me.Label33.Tag = ""
        Me.Label33.Text = "寸法 t"
        '
        'lblt
        '
        Me.lblt.Location = New System.Drawing.Point(254, 85)
        Me.lblt.Name = "lblt"
        Me.lblt.Size = New System.Drawing.Size(38, 12)
        Me.lblt.TabIndex = 20
        Me.lblt.Text = "[m]"
        Me.lblt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtH1Sunpou
        '
        Me.txtH1Sunpou.Location = New System.Drawing.Point(164, 105)
        Me.txtH1Sunpou.MaxLength = 4
        Me.txtH1Sunpou.Name = "txtH1Sunpou"
        Me.txtH1Sunpou.Size = New System.Drawing.Size(72, 19)
        Me.txtH1Sunpou.TabIndex = 4
        Me.txtH1Sunpou.Tag = "寸法 h1"
        Me.txtH1Sunpou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 12)
        Me.Label15.TabIndex = 17
        Me.Label15.Text = "寸法 h1"
        '
        'lblB2
        '
        Me.lblB2.Location = New System.Drawing.Point(254, 61)
        Me.lblB2.Name = "lblB2"
        Me.lblB2.Size = New System.Drawing.Size(38, 12)
        Me.lblB2.TabIndex = 16
        Me.lblB2.Text = "[m]"
        Me.lblB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtB2Sunpou
        '
        Me.txtB2Sunpou.Location = New System.Drawing.Point(164, 57)
        Me.txtB2Sunpou.MaxLength = 5
        Me.txtB2Sunpou.Name = "txtB2Sunpou"
        Me.txtB2Sunpou.Size = New System.Drawing.Size(72, 19)
        Me.txtB2Sunpou.TabIndex = 2
        Me.txtB2Sunpou.Tag = "寸法 B2"
        Me.txtB2Sunpou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 12)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "寸法 B2"
        '
        'txtB1Sunpou
        '
        Me.txtB1Sunpou.Location = New System.Drawing.Point(164, 33)
        Me.txtB1Sunpou.MaxLength = 5
        Me.txtB1Sunpou.Name = "txtB1Sunpou"
        Me.txtB1Sunpou.Size = New System.Drawing.Size(72, 19)
        Me.txtB1Sunpou.TabIndex = 1
        Me.txtB1Sunpou.Tag = "寸法 B1　"
        Me.txtB1Sunpou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblB1
        '
        Me.lblB1.Location = New System.Drawing.Point(254, 39)
        Me.lblB1.Name = "lblB1"
        Me.lblB1.Size = New System.Drawing.Size(38, 12)
        Me.lblB1.TabIndex = 0
        Me.lblB1.Text = "[m]"
        Me.lblB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblB1Sunpou
        '
        Me.lblB1Sunpou.AutoSize = True
        Me.lblB1Sunpou.Location = New System.Drawing.Point(6, 36)
        Me.lblB1Sunpou.Name = "lblB1Sunpou"
        Me.lblB1Sunpou.Size = New System.Drawing.Size(59, 12)
        Me.lblB1Sunpou.TabIndex = 5
        Me.lblB1Sunpou.Text = "寸法 B1　"
        '
        'lblTsuchinenG
        '
        Me.lblTsuchinenG.AutoSize = True
        Me.lblTsuchinenG.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuchinenG.Location = New System.Drawing.Point(6, 82)
        Me.lblTsuchinenG.Name = "lblTsuchinenG"
        Me.lblTsuchinenG.Size = New System.Drawing.Size(137, 12)
        Me.lblTsuchinenG.TabIndex = 0
        Me.lblTsuchinenG.Text = "土の粘着力(掘削後)  C2"
        '
        'lblUnitGNen
        '
        Me.lblUnitGNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnitGNen.Location = New System.Drawing.Point(243, 81)
        Me.lblUnitGNen.Name = "lblUnitGNen"
        Me.lblUnitGNen.Size = New System.Drawing.Size(55, 12)
        Me.lblUnitGNen.TabIndex = 0
        Me.lblUnitGNen.Text = "[kN/m  ]"
        Me.lblUnitGNen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNaibuMasatsu
        '
        Me.lblNaibuMasatsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaibuMasatsu.Location = New System.Drawing.Point(243, 104)
        Me.lblNaibuMasatsu.Name = "lblNaibuMasatsu"
        Me.lblNaibuMasatsu.Size = New System.Drawing.Size(51, 12)
        Me.lblNaibuMasatsu.TabIndex = 0
        Me.lblNaibuMasatsu.Text = "[  °]"
        Me.lblNaibuMasatsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTsuMkaku
        '
        Me.lblTsuMkaku.AutoSize = True
        Me.lblTsuMkaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuMkaku.Location = New System.Drawing.Point(6, 106)
        Me.lblTsuMkaku.Name = "lblTsuMkaku"
        Me.lblTsuMkaku.Size = New System.Drawing.Size(107, 12)
        Me.lblTsuMkaku.TabIndex = 0
        Me.lblTsuMkaku.Text = "土の内部摩擦角 φ"
        '
        'lblTsuchinenM
        '
        Me.lblTsuchinenM.AutoSize = True
        Me.lblTsuchinenM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuchinenM.Location = New System.Drawing.Point(6, 58)
        Me.lblTsuchinenM.Name = "lblTsuchinenM"
        Me.lblTsuchinenM.Size = New System.Drawing.Size(137, 12)
        Me.lblTsuchinenM.TabIndex = 3
        Me.lblTsuchinenM.Text = "土の粘着力(掘削前)　C1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 129)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "土の単位重量 γe"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(167, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "コンクリートの単位重量 γc "
        '
        'lblUnitMNen
        '
        Me.lblUnitMNen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnitMNen.Location = New System.Drawing.Point(242, 58)
        Me.lblUnitMNen.Name = "lblUnitMNen"
        Me.lblUnitMNen.Size = New System.Drawing.Size(55, 12)
        Me.lblUnitMNen.TabIndex = 6
        Me.lblUnitMNen.Text = "[kN/m  ]"
        Me.lblUnitMNen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaniWeight
        '
        lblTaniWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTaniWeight.Location = New System.Drawing.Point(244, 129)
        lblTaniWeight.Name = "lblTaniWeight"
        lblTaniWeight.Size = New System.Drawing.Size(55, 12)
        lblTaniWeight.TabIndex = 7
        lblTaniWeight.Text = "[ t/m  ]"
        lblTaniWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTaniConWeight
        '
        lblTaniConWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTaniConWeight.Location = New System.Drawing.Point(244, 150)
        lblTaniConWeight.Name = "lblTaniConWeight"
        lblTaniConWeight.Size = New System.Drawing.Size(55, 12)
        lblTaniConWeight.TabIndex = 8
        lblTaniConWeight.Text = "[ t/m  ]"
        lblTaniConWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gpbDoshitsuJyouken
        '
        Me.gpbDoshitsuJyouken.Controls.Add(Me.cmbTsutiSyurui)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label32)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtConTaniWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtTsuWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtTsuMkaku)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtTsuchinenG)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtTsuchinenM)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label24)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label26)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label25)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label22)
        Me.gpbDoshitsuJyouken.Controls.Add(lblTaniConWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(lblTaniWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblUnitMNen)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label2)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label1)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTsuchinenM)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTsuMkaku)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblNaibuMasatsu)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblUnitGNen)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTsuchinenG)
        Me.gpbDoshitsuJyouken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbDoshitsuJyouken.Location = New System.Drawing.Point(278, 75)
        Me.gpbDoshitsuJyouken.Name = "gpbDoshitsuJyouken"
        Me.gpbDoshitsuJyouken.Size = New System.Drawing.Size(302, 179)
        Me.gpbDoshitsuJyouken.TabIndex = 1
        Me.gpbDoshitsuJyouken.TabStop = False
        Me.gpbDoshitsuJyouken.Text = "設計条件"
        '
        'cmbTsutiSyurui
        '
        Me.cmbTsutiSyurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbTsutiSyurui.FormattingEnabled = True
        Me.cmbTsutiSyurui.Location = New System.Drawing.Point(102, 29)
        Me.cmbTsutiSyurui.Name = "cmbTsutiSyurui"
        Me.cmbTsutiSyurui.Size = New System.Drawing.Size(185, 20)
        Me.cmbTsutiSyurui.TabIndex = 1
        Me.cmbTsutiSyurui.Tag = "土の種類"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(6, 34)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 12)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "土の種類"
        '
        'txtConTaniWeight
        '
        Me.txtConTaniWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtConTaniWeight.Location = New System.Drawing.Point(164, 147)
        Me.txtConTaniWeight.MaxLength = 5
        Me.txtConTaniWeight.Name = "txtConTaniWeight"
        Me.txtConTaniWeight.Size = New System.Drawing.Size(72, 19)
        Me.txtConTaniWeight.TabIndex = 6
        Me.txtConTaniWeight.Tag = "コンクリートの単位重量"
        Me.txtConTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTsuWeight
        '
        Me.txtTsuWeight.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuWeight.Location = New System.Drawing.Point(164, 124)
        Me.txtTsuWeight.MaxLength = 5
        Me.txtTsuWeight.Name = "txtTsuWeight"
        Me.txtTsuWeight.Size = New System.Drawing.Size(72, 19)
        Me.txtTsuWeight.TabIndex = 5
        Me.txtTsuWeight.Tag = "土の単位重量"
        Me.txtTsuWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTsuMkaku
        '
        Me.txtTsuMkaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuMkaku.Location = New System.Drawing.Point(164, 101)
        Me.txtTsuMkaku.MaxLength = 4
        Me.txtTsuMkaku.Name = "txtTsuMkaku"
        Me.txtTsuMkaku.Size = New System.Drawing.Size(72, 19)
        Me.txtTsuMkaku.TabIndex = 4
        Me.txtTsuMkaku.Tag = "土の内部摩擦角"
        Me.txtTsuMkaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTsuchinenG
        '
        Me.txtTsuchinenG.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuchinenG.Location = New System.Drawing.Point(164, 78)
        Me.txtTsuchinenG.MaxLength = 6
        Me.txtTsuchinenG.Name = "txtTsuchinenG"
        Me.txtTsuchinenG.Size = New System.Drawing.Size(72, 19)
        Me.txtTsuchinenG.TabIndex = 3
        Me.txtTsuchinenG.Tag = "土の粘着力(掘削後)"
        Me.txtTsuchinenG.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTsuchinenM
        '
        Me.txtTsuchinenM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuchinenM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtTsuchinenM.Location = New System.Drawing.Point(164, 55)
        Me.txtTsuchinenM.MaxLength = 6
        Me.txtTsuchinenM.Name = "txtTsuchinenM"
        Me.txtTsuchinenM.Size = New System.Drawing.Size(72, 19)
        Me.txtTsuchinenM.TabIndex = 2
        Me.txtTsuchinenM.Tag = "土の粘着力(掘削前)"
        Me.txtTsuchinenM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(276, 78)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 8)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "2"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(278, 149)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(8, 8)
        Me.Label26.TabIndex = 8
        Me.Label26.Text = "3"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(278, 127)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(8, 8)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "3"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(276, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 8)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "2"
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(594, 29)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(309, 191)
        Me.gpbMessage.TabIndex = 20
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(12, 29)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(286, 154)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnExit)
        Me.gpbCalc.Controls.Add(Me.btnKeisan)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(594, 413)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(309, 40)
        Me.gpbCalc.TabIndex = 5
        Me.gpbCalc.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(202, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "終了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnKeisan
        '
        Me.btnKeisan.Location = New System.Drawing.Point(120, 12)
        Me.btnKeisan.Name = "btnKeisan"
        Me.btnKeisan.Size = New System.Drawing.Size(75, 23)
        Me.btnKeisan.TabIndex = 0
        Me.btnKeisan.Text = "計算"
        Me.btnKeisan.UseVisualStyleBackColor = True
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(916, 20)
        Me.msp.TabIndex = 22
        Me.msp.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCalc, Me.ToolStripSeparator7, Me.tsmExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 17)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmCalc
        '
        Me.tsmCalc.Name = "tsmCalc"
        Me.tsmCalc.Size = New System.Drawing.Size(118, 22)
        Me.tsmCalc.Text = "計算開始"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(115, 6)
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(118, 22)
        Me.tsmExit.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAllInputClear, Me.toolStripSeparator3, Me.tsmStrCut, Me.tsmStrCopy, Me.tsmStrPaste})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 17)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'tsmAllInputClear
        '
        Me.tsmAllInputClear.Name = "tsmAllInputClear"
        Me.tsmAllInputClear.Size = New System.Drawing.Size(170, 22)
        Me.tsmAllInputClear.Text = "全ての入力値をクリア"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'tsmStrCut
        '
        Me.tsmStrCut.Image = CType(resources.GetObject("tsmStrCut.Image"), System.Drawing.Image)
        Me.tsmStrCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCut.Name = "tsmStrCut"
        Me.tsmStrCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsmStrCut.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCut.Text = "切り取り(&T)"
        '
        'tsmStrCopy
        '
        Me.tsmStrCopy.Image = CType(resources.GetObject("tsmStrCopy.Image"), System.Drawing.Image)
        Me.tsmStrCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCopy.Name = "tsmStrCopy"
        Me.tsmStrCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmStrCopy.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCopy.Text = "コピー(&C)"
        '
        'tsmStrPaste
        '
        Me.tsmStrPaste.Image = CType(resources.GetObject("tsmStrPaste.Image"), System.Drawing.Image)
        Me.tsmStrPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrPaste.Name = "tsmStrPaste"
        Me.tsmStrPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsmStrPaste.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrPaste.Text = "貼り付け(&P)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.tsmSankouRendou, Me.ToolStripSeparator1, Me.tsmTaniTransCalc, Me.ToolStripSeparator6, Me.tsmSaveSetting, Me.tsmAutoSaveSetting})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 17)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(152, 22)
        '
        'tsmSankouRendou
        '
        Me.tsmSankouRendou.CheckOnClick = True
        Me.tsmSankouRendou.Name = "tsmSankouRendou"
        Me.tsmSankouRendou.Size = New System.Drawing.Size(152, 22)
        Me.tsmSankouRendou.Text = "参考値連動"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'tsmTaniTransCalc
        '
        Me.tsmTaniTransCalc.Name = "tsmTaniTransCalc"
        Me.tsmTaniTransCalc.Size = New System.Drawing.Size(152, 22)
        Me.tsmTaniTransCalc.Text = "単位変換電卓"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(149, 6)
        '
        'tsmSaveSetting
        '
        Me.tsmSaveSetting.Name = "tsmSaveSetting"
        Me.tsmSaveSetting.Size = New System.Drawing.Size(152, 22)
        Me.tsmSaveSetting.Text = "設定の保存"
        '
        'tsmAutoSaveSetting
        '
        Me.tsmAutoSaveSetting.CheckOnClick = True
        Me.tsmAutoSaveSetting.Name = "tsmAutoSaveSetting"
        Me.tsmAutoSaveSetting.Size = New System.Drawing.Size(152, 22)
        Me.tsmAutoSaveSetting.Text = "設定の自動保存"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJibanSyogen, Me.toolStripSeparator5, Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmJibanSyogen
        '
        Me.tsmJibanSyogen.Name = "tsmJibanSyogen"
        Me.tsmJibanSyogen.Size = New System.Drawing.Size(161, 22)
        Me.tsmJibanSyogen.Text = "地盤の諸元表"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(158, 6)
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(161, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblUnitT)
        Me.GroupBox1.Controls.Add(Me.txtSenAddWeight)
        Me.GroupBox1.Controls.Add(Me.txtSenKaku)
        Me.GroupBox1.Controls.Add(Me.lblToriKakudo)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(594, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(309, 83)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "支線の条件"
        '
        'lblUnitT
        '
        Me.lblUnitT.Location = New System.Drawing.Point(245, 26)
        Me.lblUnitT.Name = "lblUnitT"
        Me.lblUnitT.Size = New System.Drawing.Size(48, 12)
        Me.lblUnitT.TabIndex = 7
        Me.lblUnitT.Text = "[kN]"
        Me.lblUnitT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSenAddWeight
        '
        Me.txtSenAddWeight.Location = New System.Drawing.Point(145, 23)
        Me.txtSenAddWeight.MaxLength = 6
        Me.txtSenAddWeight.Name = "txtSenAddWeight"
        Me.txtSenAddWeight.Size = New System.Drawing.Size(72, 19)
        Me.txtSenAddWeight.TabIndex = 1
        Me.txtSenAddWeight.Tag = "支線に加わる荷重"
        Me.txtSenAddWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSenKaku
        '
        Me.txtSenKaku.Location = New System.Drawing.Point(145, 50)
        Me.txtSenKaku.MaxLength = 4
        Me.txtSenKaku.Name = "txtSenKaku"
        Me.txtSenKaku.Size = New System.Drawing.Size(72, 19)
        Me.txtSenKaku.TabIndex = 2
        Me.txtSenKaku.Tag = "支線の取付け角度"
        Me.txtSenKaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblToriKakudo
        '
        Me.lblToriKakudo.Location = New System.Drawing.Point(248, 53)
        Me.lblToriKakudo.Name = "lblToriKakudo"
        Me.lblToriKakudo.Size = New System.Drawing.Size(45, 12)
        Me.lblToriKakudo.TabIndex = MAXLINE
        Me.lblToriKakudo.Text = "[  °]"
        Me.lblToriKakudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 53)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(125, 12)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "支線の取付け角度　θ"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 28)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(119, 12)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "支線に加わる荷重　T"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoKn)
        Me.GroupBox2.Controls.Add(Me.rdoKgf)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(278, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(301, 35)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "入力単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(21, 15)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(103, 16)
        Me.rdoKn.TabIndex = 0
        Me.rdoKn.Text = MSGKN
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(165, 15)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(118, 16)
        Me.rdoKgf.TabIndex = 1
        Me.rdoKgf.Text = MSGKGF
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(556, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(8, 8)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "2"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtAnzen1)
        Me.GroupBox3.Controls.Add(Me.txtAnzen2)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(594, 322)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(309, 83)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "安全率"
        '
        'txtAnzen1
        '
        Me.txtAnzen1.Location = New System.Drawing.Point(145, 23)
        Me.txtAnzen1.MaxLength = 4
        Me.txtAnzen1.Name = "txtAnzen1"
        Me.txtAnzen1.Size = New System.Drawing.Size(72, 19)
        Me.txtAnzen1.TabIndex = 1
        Me.txtAnzen1.Tag = "引揚力必要安全率"
        Me.txtAnzen1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAnzen2
        '
        Me.txtAnzen2.Location = New System.Drawing.Point(145, 50)
        Me.txtAnzen2.MaxLength = 4
        Me.txtAnzen2.Name = "txtAnzen2"
        Me.txtAnzen2.Size = New System.Drawing.Size(72, 19)
        Me.txtAnzen2.TabIndex = 2
        Me.txtAnzen2.Tag = "水平力必要安全率"
        Me.txtAnzen2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 53)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(125, 12)
        Me.Label28.TabIndex = 5
        Me.Label28.Tag = ""
        Me.Label28.Text = "水平力必要安全率 sf2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(6, 28)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(125, 12)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "引揚力必要安全率 sf1"
        '
        'MainForm
        '
        Me.ClientSize = New System.Drawing.Size(916, 463)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbPicture)
        Me.Controls.Add(Me.gpbDoshitsuJyouken)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.gpbConSunpou)
        Me.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "コンクリートブロック設計計算（条件入力）"
        Me.gpbPicture.ResumeLayout(False)
        Me.gpbPicture.PerformLayout()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbConSunpou.ResumeLayout(False)
        Me.gpbConSunpou.PerformLayout()
        Me.gpbDoshitsuJyouken.ResumeLayout(False)
        Me.gpbDoshitsuJyouken.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbCalc.ResumeLayout(False)
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
