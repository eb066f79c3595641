<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculationResultForm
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
        Dim lblConAboveTsuchi As System.Windows.Forms.Label
        Dim lblConJyu As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculationResultForm))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblSyuheiHandan = New System.Windows.Forms.Label()
        Me.lblSuiheiAnzen2 = New System.Windows.Forms.Label()
        Me.lblSuiFugou = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblSuiheiryoku = New System.Windows.Forms.Label()
        Me.lblTeimenTeikou = New System.Windows.Forms.Label()
        Me.lblJyudouDoatsu = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblSyoumenJyudou = New System.Windows.Forms.Label()
        Me.lblSuiheiNijyu = New System.Windows.Forms.Label()
        Me.lblTeimenTeiko = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSuityokuInyou = New System.Windows.Forms.Label()
        Me.lblConSyuteikou = New System.Windows.Forms.Label()
        Me.lblTsuchiAboveWeight = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblInyouHandan = New System.Windows.Forms.Label()
        Me.lblInyouAnzen2 = New System.Windows.Forms.Label()
        Me.lblInFugou = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblInyouAnzen = New System.Windows.Forms.Label()
        Me.lblInHasseiAnzen = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblConWholeWeight = New System.Windows.Forms.Label()
        Me.lblInyou = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblConTeiko = New System.Windows.Forms.Label()
        Me.lblConSyuteikouCaption = New System.Windows.Forms.Label()
        Me.lblTsuchiAboveWeightCaption = New System.Windows.Forms.Label()
        Me.lblConWholeWeightCaption = New System.Windows.Forms.Label()
        Me.lblSuiHasseiAnzen = New System.Windows.Forms.Label()
        Me.lblSuiheiAnzen = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rdoKn = New System.Windows.Forms.RadioButton()
        Me.rdoKgf = New System.Windows.Forms.RadioButton()
        lblConAboveTsuchi = New System.Windows.Forms.Label()
        lblConJyu = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblSyuheiHandan)
        Me.GroupBox3.Controls.Add(Me.lblSuiheiAnzen2)
        Me.GroupBox3.Controls.Add(Me.lblSuiFugou)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.lblSuiheiryoku)
        Me.GroupBox3.Controls.Add(Me.lblTeimenTeikou)
        Me.GroupBox3.Controls.Add(Me.lblJyudouDoatsu)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.lblSyoumenJyudou)
        Me.GroupBox3.Controls.Add(Me.lblSuiheiNijyu)
        Me.GroupBox3.Controls.Add(Me.lblTeimenTeiko)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Location = New System.Drawing.Point(51, 255)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(495, 178)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "水平力に対する検討"
        '
        'lblSyuheiHandan
        '
        Me.lblSyuheiHandan.AutoSize = True
        Me.lblSyuheiHandan.Location = New System.Drawing.Point(409, 148)
        Me.lblSyuheiHandan.Name = "lblSyuheiHandan"
        Me.lblSyuheiHandan.Size = New System.Drawing.Size(35, 12)
        Me.lblSyuheiHandan.TabIndex = 63
        Me.lblSyuheiHandan.Text = "～ OK"
        '
        'lblSuiheiAnzen2
        '
        Me.lblSuiheiAnzen2.AutoSize = True
        Me.lblSuiheiAnzen2.Location = New System.Drawing.Point(225, 148)
        Me.lblSuiheiAnzen2.Name = "lblSuiheiAnzen2"
        Me.lblSuiheiAnzen2.Size = New System.Drawing.Size(23, 12)
        Me.lblSuiheiAnzen2.TabIndex = 62
        Me.lblSuiheiAnzen2.Text = "sf2"
        '
        'lblSuiFugou
        '
        Me.lblSuiFugou.AutoSize = True
        Me.lblSuiFugou.Location = New System.Drawing.Point(205, 148)
        Me.lblSuiFugou.Name = "lblSuiFugou"
        Me.lblSuiFugou.Size = New System.Drawing.Size(17, 12)
        Me.lblSuiFugou.TabIndex = 61
        Me.lblSuiFugou.Text = "><"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(63, 148)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 12)
        Me.Label13.TabIndex = 60
        Me.Label13.Text = "∴　(E + R2) / (Tcosθ)  "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(409, 122)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "以上"
        '
        'lblSuiheiryoku
        '
        Me.lblSuiheiryoku.AutoSize = True
        Me.lblSuiheiryoku.Location = New System.Drawing.Point(356, 74)
        Me.lblSuiheiryoku.Name = "lblSuiheiryoku"
        Me.lblSuiheiryoku.Size = New System.Drawing.Size(41, 12)
        Me.lblSuiheiryoku.TabIndex = 53
        Me.lblSuiheiryoku.Text = "○○○"
        '
        'lblTeimenTeikou
        '
        Me.lblTeimenTeikou.AutoSize = True
        Me.lblTeimenTeikou.Location = New System.Drawing.Point(356, 50)
        Me.lblTeimenTeikou.Name = "lblTeimenTeikou"
        Me.lblTeimenTeikou.Size = New System.Drawing.Size(41, 12)
        Me.lblTeimenTeikou.TabIndex = 52
        Me.lblTeimenTeikou.Text = "○○○"
        '
        'lblJyudouDoatsu
        '
        Me.lblJyudouDoatsu.AutoSize = True
        Me.lblJyudouDoatsu.Location = New System.Drawing.Point(356, 26)
        Me.lblJyudouDoatsu.Name = "lblJyudouDoatsu"
        Me.lblJyudouDoatsu.Size = New System.Drawing.Size(41, 12)
        Me.lblJyudouDoatsu.TabIndex = 51
        Me.lblJyudouDoatsu.Text = "○○○"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(271, 122)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 12)
        Me.Label34.TabIndex = 50
        Me.Label34.Text = "sf2 ="
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(313, 98)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 12)
        Me.Label33.TabIndex = 49
        Me.Label33.Text = "(E+R2)/Tcosθ ="
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(298, 74)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 12)
        Me.Label32.TabIndex = 48
        Me.Label32.Text = "Tcosθ="
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(316, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 47
        Me.Label19.Text = "R2 ="
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(322, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 12)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "E ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(86, 122)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(113, 12)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "(水平力必要安全率)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(86, 98)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 12)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "(発生安全率)　"
        '
        'lblSyoumenJyudou
        '
        Me.lblSyoumenJyudou.AutoSize = True
        Me.lblSyoumenJyudou.Location = New System.Drawing.Point(444, 26)
        Me.lblSyoumenJyudou.Name = "lblSyoumenJyudou"
        Me.lblSyoumenJyudou.Size = New System.Drawing.Size(29, 12)
        Me.lblSyoumenJyudou.TabIndex = 7
        Me.lblSyoumenJyudou.Text = "[tf]"
        '
        'lblSuiheiNijyu
        '
        Me.lblSuiheiNijyu.AutoSize = True
        Me.lblSuiheiNijyu.Location = New System.Drawing.Point(444, 74)
        Me.lblSuiheiNijyu.Name = "lblSuiheiNijyu"
        Me.lblSuiheiNijyu.Size = New System.Drawing.Size(29, 12)
        Me.lblSuiheiNijyu.TabIndex = 0
        Me.lblSuiheiNijyu.Text = "[tf]"
        '
        'lblTeimenTeiko
        '
        Me.lblTeimenTeiko.AutoSize = True
        Me.lblTeimenTeiko.Location = New System.Drawing.Point(444, 50)
        Me.lblTeimenTeiko.Name = "lblTeimenTeiko"
        Me.lblTeimenTeiko.Size = New System.Drawing.Size(29, 12)
        Me.lblTeimenTeiko.TabIndex = 0
        Me.lblTeimenTeiko.Text = "[tf]"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(86, 74)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(113, 12)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "荷重による水平力　"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(86, 50)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(185, 12)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "コンクリートブロック底面の抵抗"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(86, 26)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(221, 12)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "コンクリートブロック正面の受動土圧　"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lblSuityokuInyou)
        Me.GroupBox1.Controls.Add(Me.lblConSyuteikou)
        Me.GroupBox1.Controls.Add(Me.lblTsuchiAboveWeight)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.lblInyouHandan)
        Me.GroupBox1.Controls.Add(Me.lblInyouAnzen2)
        Me.GroupBox1.Controls.Add(Me.lblInFugou)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblInyouAnzen)
        Me.GroupBox1.Controls.Add(Me.lblInHasseiAnzen)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lblConWholeWeight)
        Me.GroupBox1.Controls.Add(Me.lblInyou)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.lblConTeiko)
        Me.GroupBox1.Controls.Add(lblConAboveTsuchi)
        Me.GroupBox1.Controls.Add(lblConJyu)
        Me.GroupBox1.Controls.Add(Me.lblConSyuteikouCaption)
        Me.GroupBox1.Controls.Add(Me.lblTsuchiAboveWeightCaption)
        Me.GroupBox1.Controls.Add(Me.lblConWholeWeightCaption)
        Me.GroupBox1.Location = New System.Drawing.Point(51, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(495, 194)
        Me.GroupBox1.TabIndex = 20
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "引揚力に対する検討"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(271, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 60
        Me.Label6.Text = "sf1　="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(271, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 12)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "(Wc+We+R1)/(Tsinθ) = "
        '
        'lblSuityokuInyou
        '
        Me.lblSuityokuInyou.AutoSize = True
        Me.lblSuityokuInyou.Location = New System.Drawing.Point(356, 92)
        Me.lblSuityokuInyou.Name = "lblSuityokuInyou"
        Me.lblSuityokuInyou.Size = New System.Drawing.Size(41, 12)
        Me.lblSuityokuInyou.TabIndex = 58
        Me.lblSuityokuInyou.Text = "○○○"
        '
        'lblConSyuteikou
        '
        Me.lblConSyuteikou.AutoSize = True
        Me.lblConSyuteikou.Location = New System.Drawing.Point(356, 69)
        Me.lblConSyuteikou.Name = "lblConSyuteikou"
        Me.lblConSyuteikou.Size = New System.Drawing.Size(41, 12)
        Me.lblConSyuteikou.TabIndex = 57
        Me.lblConSyuteikou.Text = "○○○"
        '
        'lblTsuchiAboveWeight
        '
        Me.lblTsuchiAboveWeight.AutoSize = True
        Me.lblTsuchiAboveWeight.Location = New System.Drawing.Point(356, 46)
        Me.lblTsuchiAboveWeight.Name = "lblTsuchiAboveWeight"
        Me.lblTsuchiAboveWeight.Size = New System.Drawing.Size(41, 12)
        Me.lblTsuchiAboveWeight.TabIndex = 56
        Me.lblTsuchiAboveWeight.Text = "○○○"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(313, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 55
        Me.Label14.Text = "Wc ="
        '
        'lblInyouHandan
        '
        Me.lblInyouHandan.AutoSize = True
        Me.lblInyouHandan.Location = New System.Drawing.Point(409, 164)
        Me.lblInyouHandan.Name = "lblInyouHandan"
        Me.lblInyouHandan.Size = New System.Drawing.Size(35, 12)
        Me.lblInyouHandan.TabIndex = 54
        Me.lblInyouHandan.Text = "～ OK"
        '
        'lblInyouAnzen2
        '
        Me.lblInyouAnzen2.AutoSize = True
        Me.lblInyouAnzen2.Location = New System.Drawing.Point(236, 164)
        Me.lblInyouAnzen2.Name = "lblInyouAnzen2"
        Me.lblInyouAnzen2.Size = New System.Drawing.Size(23, 12)
        Me.lblInyouAnzen2.TabIndex = 53
        Me.lblInyouAnzen2.Text = "sf1"
        '
        'lblInFugou
        '
        Me.lblInFugou.AutoSize = True
        Me.lblInFugou.Location = New System.Drawing.Point(216, 164)
        Me.lblInFugou.Name = "lblInFugou"
        Me.lblInFugou.Size = New System.Drawing.Size(17, 12)
        Me.lblInFugou.TabIndex = 52
        Me.lblInFugou.Text = "><"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 164)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(161, 12)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "∴　(Wc+We+R1) / (Tsinθ) "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(409, 138)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "以上"
        '
        'lblInyouAnzen
        '
        Me.lblInyouAnzen.AutoSize = True
        Me.lblInyouAnzen.Location = New System.Drawing.Point(313, 138)
        Me.lblInyouAnzen.Name = "lblInyouAnzen"
        Me.lblInyouAnzen.Size = New System.Drawing.Size(29, 12)
        Me.lblInyouAnzen.TabIndex = 49
        Me.lblInyouAnzen.Text = "○○"
        '
        'lblInHasseiAnzen
        '
        Me.lblInHasseiAnzen.AutoSize = True
        Me.lblInHasseiAnzen.Location = New System.Drawing.Point(409, 115)
        Me.lblInHasseiAnzen.Name = "lblInHasseiAnzen"
        Me.lblInHasseiAnzen.Size = New System.Drawing.Size(41, 12)
        Me.lblInHasseiAnzen.TabIndex = 48
        Me.lblInHasseiAnzen.Text = "○○○"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(86, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 12)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "引揚力必要安全率　"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(297, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 12)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Tsinθ="
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(313, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "R1 ="
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(313, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "We ="
        '
        'lblConWholeWeight
        '
        Me.lblConWholeWeight.AutoSize = True
        Me.lblConWholeWeight.Location = New System.Drawing.Point(356, 23)
        Me.lblConWholeWeight.Name = "lblConWholeWeight"
        Me.lblConWholeWeight.Size = New System.Drawing.Size(41, 12)
        Me.lblConWholeWeight.TabIndex = 43
        Me.lblConWholeWeight.Text = "○○○"
        '
        'lblInyou
        '
        Me.lblInyou.AutoSize = True
        Me.lblInyou.Location = New System.Drawing.Point(444, 92)
        Me.lblInyou.Name = "lblInyou"
        Me.lblInyou.Size = New System.Drawing.Size(29, 12)
        Me.lblInyou.TabIndex = 42
        Me.lblInyou.Text = "[tf]"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(86, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 12)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "(発生安全率) "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(86, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(155, 12)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "荷重による垂直方向引揚力 "
        '
        'lblConTeiko
        '
        Me.lblConTeiko.AutoSize = True
        Me.lblConTeiko.Location = New System.Drawing.Point(444, 71)
        Me.lblConTeiko.Name = "lblConTeiko"
        Me.lblConTeiko.Size = New System.Drawing.Size(29, 12)
        Me.lblConTeiko.TabIndex = 34
        Me.lblConTeiko.Text = "[tf]"
        '
        'lblConAboveTsuchi
        '
        lblConAboveTsuchi.AutoSize = True
        lblConAboveTsuchi.Location = New System.Drawing.Point(444, 47)
        lblConAboveTsuchi.Name = "lblConAboveTsuchi"
        lblConAboveTsuchi.Size = New System.Drawing.Size(23, 12)
        lblConAboveTsuchi.TabIndex = 33
        lblConAboveTsuchi.Text = "[t]"
        '
        'lblConJyu
        '
        lblConJyu.AutoSize = True
        lblConJyu.Location = New System.Drawing.Point(444, 23)
        lblConJyu.Name = "lblConJyu"
        lblConJyu.Size = New System.Drawing.Size(23, 12)
        lblConJyu.TabIndex = 31
        lblConJyu.Text = "[t]"
        '
        'lblConSyuteikouCaption
        '
        Me.lblConSyuteikouCaption.AutoSize = True
        Me.lblConSyuteikouCaption.Location = New System.Drawing.Point(86, 69)
        Me.lblConSyuteikouCaption.Name = "lblConSyuteikouCaption"
        Me.lblConSyuteikouCaption.Size = New System.Drawing.Size(191, 12)
        Me.lblConSyuteikouCaption.TabIndex = 28
        Me.lblConSyuteikouCaption.Text = "コンクリートブロックの周面抵抗 "
        '
        'lblTsuchiAboveWeightCaption
        '
        Me.lblTsuchiAboveWeightCaption.AutoSize = True
        Me.lblTsuchiAboveWeightCaption.Location = New System.Drawing.Point(86, 46)
        Me.lblTsuchiAboveWeightCaption.Name = "lblTsuchiAboveWeightCaption"
        Me.lblTsuchiAboveWeightCaption.Size = New System.Drawing.Size(227, 12)
        Me.lblTsuchiAboveWeightCaption.TabIndex = 29
        Me.lblTsuchiAboveWeightCaption.Text = "コンクリートブロック上面の土の総重量 "
        '
        'lblConWholeWeightCaption
        '
        Me.lblConWholeWeightCaption.AutoSize = True
        Me.lblConWholeWeightCaption.Location = New System.Drawing.Point(86, 23)
        Me.lblConWholeWeightCaption.Name = "lblConWholeWeightCaption"
        Me.lblConWholeWeightCaption.Size = New System.Drawing.Size(161, 12)
        Me.lblConWholeWeightCaption.TabIndex = 30
        Me.lblConWholeWeightCaption.Text = "コンクリートブロック総重量"
        '
        'lblSuiHasseiAnzen
        '
        Me.lblSuiHasseiAnzen.AutoSize = True
        Me.lblSuiHasseiAnzen.Location = New System.Drawing.Point(470, 353)
        Me.lblSuiHasseiAnzen.Name = "lblSuiHasseiAnzen"
        Me.lblSuiHasseiAnzen.Size = New System.Drawing.Size(41, 12)
        Me.lblSuiHasseiAnzen.TabIndex = 44
        Me.lblSuiHasseiAnzen.Text = "○○○"
        '
        'lblSuiheiAnzen
        '
        Me.lblSuiheiAnzen.AutoSize = True
        Me.lblSuiheiAnzen.Location = New System.Drawing.Point(354, 377)
        Me.lblSuiheiAnzen.Name = "lblSuiheiAnzen"
        Me.lblSuiheiAnzen.Size = New System.Drawing.Size(41, 12)
        Me.lblSuiheiAnzen.TabIndex = 45
        Me.lblSuiheiAnzen.Text = "○○○"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPrint.Location = New System.Drawing.Point(6, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(65, 24)
        Me.btnPrint.TabIndex = 46
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        Me.btnPrint.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Location = New System.Drawing.Point(411, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(65, 24)
        Me.btnClose.TabIndex = 47
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPrint)
        Me.GroupBox2.Controls.Add(Me.btnClose)
        Me.GroupBox2.Location = New System.Drawing.Point(51, 439)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(495, 43)
        Me.GroupBox2.TabIndex = 49
        Me.GroupBox2.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoKn)
        Me.GroupBox4.Controls.Add(Me.rdoKgf)
        Me.GroupBox4.Location = New System.Drawing.Point(52, 5)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(494, 35)
        Me.GroupBox4.TabIndex = 50
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "表示(印刷)単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.Location = New System.Drawing.Point(87, 13)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.TabStop = True
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.Location = New System.Drawing.Point(282, 13)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.TabStop = True
        Me.rdoKgf.Text = "MKS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'CalculationResultForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 501)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.lblSuiheiAnzen)
        Me.Controls.Add(Me.lblSuiHasseiAnzen)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CalculationResultForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "コンクリートブロック設計計算(計算結果)"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblSyoumenJyudou As System.Windows.Forms.Label
    Friend WithEvents lblSuiheiNijyu As System.Windows.Forms.Label
    Friend WithEvents lblTeimenTeiko As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblInyou As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblConTeiko As System.Windows.Forms.Label
    Friend WithEvents lblConSyuteikouCaption As System.Windows.Forms.Label
    Friend WithEvents lblTsuchiAboveWeightCaption As System.Windows.Forms.Label
    Friend WithEvents lblConWholeWeightCaption As System.Windows.Forms.Label
    Friend WithEvents lblConWholeWeight As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblInHasseiAnzen As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblInyouAnzen As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblInyouHandan As System.Windows.Forms.Label
    Friend WithEvents lblInyouAnzen2 As System.Windows.Forms.Label
    Friend WithEvents lblInFugou As System.Windows.Forms.Label
    Friend WithEvents lblSuityokuInyou As System.Windows.Forms.Label
    Friend WithEvents lblConSyuteikou As System.Windows.Forms.Label
    Friend WithEvents lblTsuchiAboveWeight As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblSuiheiryoku As System.Windows.Forms.Label
    Friend WithEvents lblTeimenTeikou As System.Windows.Forms.Label
    Friend WithEvents lblJyudouDoatsu As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblSuiHasseiAnzen As System.Windows.Forms.Label
    Friend WithEvents lblSuiheiAnzen As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSyuheiHandan As System.Windows.Forms.Label
    Friend WithEvents lblSuiheiAnzen2 As System.Windows.Forms.Label
    Friend WithEvents lblSuiFugou As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
