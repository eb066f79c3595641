<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgTaniChange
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgTaniChange))
        Me.Label5 = New System.Windows.Forms.Label
        Me.ckbTopMost = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmbKgfTaniJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtKgfTaniJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtKgfTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbNTaniJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtNTaniJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtNTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbTaniJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtTaniJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtTaniJyuuryou = New System.Windows.Forms.TextBox
        Me.gbxkn_kgf = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbJyuuryou = New System.Windows.Forms.ComboBox
        Me.txtJyuuryouResult = New System.Windows.Forms.TextBox
        Me.txtJyuuryou = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnTrans = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmb3 = New System.Windows.Forms.ComboBox
        Me.txtChange3 = New System.Windows.Forms.TextBox
        Me.txtVal3 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmb2 = New System.Windows.Forms.ComboBox
        Me.txtChange2 = New System.Windows.Forms.TextBox
        Me.txtVal2 = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmb1 = New System.Windows.Forms.ComboBox
        Me.txtChange1 = New System.Windows.Forms.TextBox
        Me.txtVal1 = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.btnDo = New System.Windows.Forms.Button
        Me.btnQuit = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.cmb4 = New System.Windows.Forms.ComboBox
        Me.txtChange4 = New System.Windows.Forms.TextBox
        Me.txtVal4 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbxkn_kgf.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(303, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 12)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "※1N = 0.101971621㎏f 換算"
        '
        'ckbTopMost
        '
        Me.ckbTopMost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckbTopMost.AutoSize = True
        Me.ckbTopMost.Location = New System.Drawing.Point(7, 280)
        Me.ckbTopMost.Name = "ckbTopMost"
        Me.ckbTopMost.Size = New System.Drawing.Size(102, 16)
        Me.ckbTopMost.TabIndex = 11
        Me.ckbTopMost.Text = "常に手前に表示"
        Me.ckbTopMost.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.cmbKgfTaniJyuuryou)
        Me.GroupBox3.Controls.Add(Me.txtKgfTaniJyuuryouResult)
        Me.GroupBox3.Controls.Add(Me.txtKgfTaniJyuuryou)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 212)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "kgf/c㎡ ⇔ kgf/ｍ㎡"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(176, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "⇒"
        '
        'cmbKgfTaniJyuuryou
        '
        Me.cmbKgfTaniJyuuryou.FormattingEnabled = True
        Me.cmbKgfTaniJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbKgfTaniJyuuryou.Name = "cmbKgfTaniJyuuryou"
        Me.cmbKgfTaniJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbKgfTaniJyuuryou.TabIndex = 1
        '
        'txtKgfTaniJyuuryouResult
        '
        Me.txtKgfTaniJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtKgfTaniJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtKgfTaniJyuuryouResult.Multiline = True
        Me.txtKgfTaniJyuuryouResult.Name = "txtKgfTaniJyuuryouResult"
        Me.txtKgfTaniJyuuryouResult.ReadOnly = True
        Me.txtKgfTaniJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtKgfTaniJyuuryouResult.TabIndex = 2
        Me.txtKgfTaniJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKgfTaniJyuuryou
        '
        Me.txtKgfTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKgfTaniJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtKgfTaniJyuuryou.MaxLength = 10
        Me.txtKgfTaniJyuuryou.Multiline = True
        Me.txtKgfTaniJyuuryou.Name = "txtKgfTaniJyuuryou"
        Me.txtKgfTaniJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtKgfTaniJyuuryou.TabIndex = 0
        Me.txtKgfTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.cmbNTaniJyuuryou)
        Me.GroupBox2.Controls.Add(Me.txtNTaniJyuuryouResult)
        Me.GroupBox2.Controls.Add(Me.txtNTaniJyuuryou)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 148)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "N/ｍ㎡ ⇔ N/c㎡"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(176, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "⇒"
        '
        'cmbNTaniJyuuryou
        '
        Me.cmbNTaniJyuuryou.FormattingEnabled = True
        Me.cmbNTaniJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbNTaniJyuuryou.Name = "cmbNTaniJyuuryou"
        Me.cmbNTaniJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbNTaniJyuuryou.TabIndex = 1
        '
        'txtNTaniJyuuryouResult
        '
        Me.txtNTaniJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtNTaniJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtNTaniJyuuryouResult.Multiline = True
        Me.txtNTaniJyuuryouResult.Name = "txtNTaniJyuuryouResult"
        Me.txtNTaniJyuuryouResult.ReadOnly = True
        Me.txtNTaniJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtNTaniJyuuryouResult.TabIndex = 2
        Me.txtNTaniJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNTaniJyuuryou
        '
        Me.txtNTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNTaniJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtNTaniJyuuryou.MaxLength = 10
        Me.txtNTaniJyuuryou.Multiline = True
        Me.txtNTaniJyuuryou.Name = "txtNTaniJyuuryou"
        Me.txtNTaniJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtNTaniJyuuryou.TabIndex = 0
        Me.txtNTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbTaniJyuuryou)
        Me.GroupBox1.Controls.Add(Me.txtTaniJyuuryouResult)
        Me.GroupBox1.Controls.Add(Me.txtTaniJyuuryou)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 84)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "kgf/c㎡ ⇔ N/ｍ㎡"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "⇒"
        '
        'cmbTaniJyuuryou
        '
        Me.cmbTaniJyuuryou.FormattingEnabled = True
        Me.cmbTaniJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbTaniJyuuryou.Name = "cmbTaniJyuuryou"
        Me.cmbTaniJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbTaniJyuuryou.TabIndex = 1
        '
        'txtTaniJyuuryouResult
        '
        Me.txtTaniJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtTaniJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtTaniJyuuryouResult.Multiline = True
        Me.txtTaniJyuuryouResult.Name = "txtTaniJyuuryouResult"
        Me.txtTaniJyuuryouResult.ReadOnly = True
        Me.txtTaniJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtTaniJyuuryouResult.TabIndex = 2
        Me.txtTaniJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTaniJyuuryou
        '
        Me.txtTaniJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaniJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtTaniJyuuryou.MaxLength = 10
        Me.txtTaniJyuuryou.Multiline = True
        Me.txtTaniJyuuryou.Name = "txtTaniJyuuryou"
        Me.txtTaniJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtTaniJyuuryou.TabIndex = 0
        Me.txtTaniJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gbxkn_kgf
        '
        Me.gbxkn_kgf.Controls.Add(Me.Label1)
        Me.gbxkn_kgf.Controls.Add(Me.cmbJyuuryou)
        Me.gbxkn_kgf.Controls.Add(Me.txtJyuuryouResult)
        Me.gbxkn_kgf.Controls.Add(Me.txtJyuuryou)
        Me.gbxkn_kgf.Location = New System.Drawing.Point(7, 20)
        Me.gbxkn_kgf.Name = "gbxkn_kgf"
        Me.gbxkn_kgf.Size = New System.Drawing.Size(448, 56)
        Me.gbxkn_kgf.TabIndex = 7
        Me.gbxkn_kgf.TabStop = False
        Me.gbxkn_kgf.Text = "KN ⇔ kgf"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "⇒"
        '
        'cmbJyuuryou
        '
        Me.cmbJyuuryou.FormattingEnabled = True
        Me.cmbJyuuryou.Location = New System.Drawing.Point(96, 21)
        Me.cmbJyuuryou.Name = "cmbJyuuryou"
        Me.cmbJyuuryou.Size = New System.Drawing.Size(72, 20)
        Me.cmbJyuuryou.TabIndex = 1
        '
        'txtJyuuryouResult
        '
        Me.txtJyuuryouResult.BackColor = System.Drawing.Color.White
        Me.txtJyuuryouResult.Location = New System.Drawing.Point(200, 21)
        Me.txtJyuuryouResult.Multiline = True
        Me.txtJyuuryouResult.Name = "txtJyuuryouResult"
        Me.txtJyuuryouResult.ReadOnly = True
        Me.txtJyuuryouResult.Size = New System.Drawing.Size(232, 20)
        Me.txtJyuuryouResult.TabIndex = 2
        Me.txtJyuuryouResult.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtJyuuryou
        '
        Me.txtJyuuryou.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJyuuryou.Location = New System.Drawing.Point(16, 21)
        Me.txtJyuuryou.MaxLength = 10
        Me.txtJyuuryou.Multiline = True
        Me.txtJyuuryou.Name = "txtJyuuryou"
        Me.txtJyuuryou.Size = New System.Drawing.Size(80, 20)
        Me.txtJyuuryou.TabIndex = 0
        Me.txtJyuuryou.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnTrans, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(200, 100)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnTrans
        '
        Me.btnTrans.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnTrans.Location = New System.Drawing.Point(16, 39)
        Me.btnTrans.Name = "btnTrans"
        Me.btnTrans.Size = New System.Drawing.Size(67, 21)
        Me.btnTrans.TabIndex = 0
        Me.btnTrans.Text = "変換"
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(76, 3)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(67, 21)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.cmb3)
        Me.GroupBox4.Controls.Add(Me.txtChange3)
        Me.GroupBox4.Controls.Add(Me.txtVal3)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 173)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "t/㎥ ⇔ N/㎥"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Controls.Add(Me.TextBox3)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Location = New System.Drawing.Point(2, 71)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "kgf/㎡ ⇔ N/㎡"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(176, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 14)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "⇒"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(96, 21)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(72, 20)
        Me.ComboBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(200, 21)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(232, 20)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(16, 21)
        Me.TextBox4.MaxLength = 10
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(80, 20)
        Me.TextBox4.TabIndex = 0
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(176, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(22, 14)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "⇒"
        '
        'cmb3
        '
        Me.cmb3.FormattingEnabled = True
        Me.cmb3.Location = New System.Drawing.Point(96, 21)
        Me.cmb3.Name = "cmb3"
        Me.cmb3.Size = New System.Drawing.Size(72, 20)
        Me.cmb3.TabIndex = 2
        '
        'txtChange3
        '
        Me.txtChange3.BackColor = System.Drawing.Color.White
        Me.txtChange3.Location = New System.Drawing.Point(200, 21)
        Me.txtChange3.Multiline = True
        Me.txtChange3.Name = "txtChange3"
        Me.txtChange3.ReadOnly = True
        Me.txtChange3.Size = New System.Drawing.Size(232, 20)
        Me.txtChange3.TabIndex = 3
        Me.txtChange3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVal3
        '
        Me.txtVal3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVal3.Location = New System.Drawing.Point(16, 21)
        Me.txtVal3.MaxLength = 7
        Me.txtVal3.Multiline = True
        Me.txtVal3.Name = "txtVal3"
        Me.txtVal3.Size = New System.Drawing.Size(80, 20)
        Me.txtVal3.TabIndex = 1
        Me.txtVal3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.cmb2)
        Me.GroupBox6.Controls.Add(Me.txtChange2)
        Me.GroupBox6.Controls.Add(Me.txtVal2)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 108)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "t/㎡ ⇔ N/㎡"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.TextBox1)
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.Location = New System.Drawing.Point(2, 71)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "kgf/㎡ ⇔ N/㎡"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(176, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 14)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "⇒"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(96, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(72, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(200, 21)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(232, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox2.Location = New System.Drawing.Point(16, 21)
        Me.TextBox2.MaxLength = 10
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(80, 20)
        Me.TextBox2.TabIndex = 0
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(176, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(22, 14)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "⇒"
        '
        'cmb2
        '
        Me.cmb2.FormattingEnabled = True
        Me.cmb2.Location = New System.Drawing.Point(96, 21)
        Me.cmb2.Name = "cmb2"
        Me.cmb2.Size = New System.Drawing.Size(72, 20)
        Me.cmb2.TabIndex = 2
        '
        'txtChange2
        '
        Me.txtChange2.BackColor = System.Drawing.Color.White
        Me.txtChange2.Location = New System.Drawing.Point(200, 21)
        Me.txtChange2.Multiline = True
        Me.txtChange2.Name = "txtChange2"
        Me.txtChange2.ReadOnly = True
        Me.txtChange2.Size = New System.Drawing.Size(232, 20)
        Me.txtChange2.TabIndex = 3
        Me.txtChange2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVal2
        '
        Me.txtVal2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVal2.Location = New System.Drawing.Point(16, 21)
        Me.txtVal2.MaxLength = 7
        Me.txtVal2.Multiline = True
        Me.txtVal2.Name = "txtVal2"
        Me.txtVal2.Size = New System.Drawing.Size(80, 20)
        Me.txtVal2.TabIndex = 1
        Me.txtVal2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.cmb1)
        Me.GroupBox8.Controls.Add(Me.txtChange1)
        Me.GroupBox8.Controls.Add(Me.txtVal1)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "kgf ⇔ KN"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(176, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(22, 14)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "⇒"
        '
        'cmb1
        '
        Me.cmb1.FormattingEnabled = True
        Me.cmb1.Location = New System.Drawing.Point(96, 21)
        Me.cmb1.Name = "cmb1"
        Me.cmb1.Size = New System.Drawing.Size(72, 20)
        Me.cmb1.TabIndex = 2
        '
        'txtChange1
        '
        Me.txtChange1.BackColor = System.Drawing.Color.White
        Me.txtChange1.Location = New System.Drawing.Point(200, 21)
        Me.txtChange1.Multiline = True
        Me.txtChange1.Name = "txtChange1"
        Me.txtChange1.ReadOnly = True
        Me.txtChange1.Size = New System.Drawing.Size(232, 20)
        Me.txtChange1.TabIndex = 3
        Me.txtChange1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVal1
        '
        Me.txtVal1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVal1.Location = New System.Drawing.Point(16, 21)
        Me.txtVal1.MaxLength = 7
        Me.txtVal1.Multiline = True
        Me.txtVal1.Name = "txtVal1"
        Me.txtVal1.Size = New System.Drawing.Size(80, 20)
        Me.txtVal1.TabIndex = 1
        Me.txtVal1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnDo, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnQuit, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(312, 314)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel2.TabIndex = 10
        '
        'btnDo
        '
        Me.btnDo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnDo.Location = New System.Drawing.Point(3, 3)
        Me.btnDo.Name = "btnDo"
        Me.btnDo.Size = New System.Drawing.Size(67, 21)
        Me.btnDo.TabIndex = 15
        Me.btnDo.Text = "変換"
        '
        'btnQuit
        '
        Me.btnQuit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuit.Location = New System.Drawing.Point(76, 3)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(67, 21)
        Me.btnQuit.TabIndex = 16
        Me.btnQuit.Text = "閉じる"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label12)
        Me.GroupBox9.Controls.Add(Me.cmb4)
        Me.GroupBox9.Controls.Add(Me.txtChange4)
        Me.GroupBox9.Controls.Add(Me.txtVal4)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 238)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(448, 56)
        Me.GroupBox9.TabIndex = 4
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "t ⇔ kgf"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(176, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 14)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "⇒"
        '
        'cmb4
        '
        Me.cmb4.FormattingEnabled = True
        Me.cmb4.Location = New System.Drawing.Point(96, 21)
        Me.cmb4.Name = "cmb4"
        Me.cmb4.Size = New System.Drawing.Size(72, 20)
        Me.cmb4.TabIndex = 2
        '
        'txtChange4
        '
        Me.txtChange4.BackColor = System.Drawing.Color.White
        Me.txtChange4.Location = New System.Drawing.Point(200, 21)
        Me.txtChange4.Multiline = True
        Me.txtChange4.Name = "txtChange4"
        Me.txtChange4.ReadOnly = True
        Me.txtChange4.Size = New System.Drawing.Size(232, 20)
        Me.txtChange4.TabIndex = 3
        Me.txtChange4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVal4
        '
        Me.txtVal4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVal4.Location = New System.Drawing.Point(16, 21)
        Me.txtVal4.MaxLength = 7
        Me.txtVal4.Multiline = True
        Me.txtVal4.Name = "txtVal4"
        Me.txtVal4.Size = New System.Drawing.Size(80, 20)
        Me.txtVal4.TabIndex = 1
        Me.txtVal4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(304, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(161, 12)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "※1N = 0.101971621㎏f 換算"
        '
        'dlgTaniChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 347)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox8)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgTaniChange"
        Me.Text = "単位変換計算画面"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gbxkn_kgf.ResumeLayout(False)
        Me.gbxkn_kgf.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ckbTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbKgfTaniJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtKgfTaniJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtKgfTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbNTaniJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtNTaniJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtNTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbTaniJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtTaniJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtTaniJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents gbxkn_kgf As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbJyuuryou As System.Windows.Forms.ComboBox
    Friend WithEvents txtJyuuryouResult As System.Windows.Forms.TextBox
    Friend WithEvents txtJyuuryou As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnTrans As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmb3 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChange3 As System.Windows.Forms.TextBox
    Friend WithEvents txtVal3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmb2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChange2 As System.Windows.Forms.TextBox
    Friend WithEvents txtVal2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmb1 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChange1 As System.Windows.Forms.TextBox
    Friend WithEvents txtVal1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDo As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmb4 As System.Windows.Forms.ComboBox
    Friend WithEvents txtChange4 As System.Windows.Forms.TextBox
    Friend WithEvents txtVal4 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
