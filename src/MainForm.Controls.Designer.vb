Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Protected WithEvents txtB1Sunpou As System.Windows.Forms.TextBox
    Protected WithEvents txtH1Sunpou As System.Windows.Forms.TextBox
    Protected WithEvents txtB2Sunpou As System.Windows.Forms.TextBox
    Protected WithEvents txtConTaniWeight As System.Windows.Forms.TextBox
    Protected WithEvents txtTsuWeight As System.Windows.Forms.TextBox
    Protected WithEvents txtTsuMkaku As System.Windows.Forms.TextBox
    Protected WithEvents txtTsuchinenG As System.Windows.Forms.TextBox
    Protected WithEvents txtTsuchinenM As System.Windows.Forms.TextBox
    Protected WithEvents txtTSunpou As System.Windows.Forms.TextBox
    Protected WithEvents txtSenAddWeight As System.Windows.Forms.TextBox
    Protected WithEvents txtSenKaku As System.Windows.Forms.TextBox
    Protected WithEvents txtAnzen1 As System.Windows.Forms.TextBox
    Protected WithEvents txtAnzen2 As System.Windows.Forms.TextBox
    Protected WithEvents txtH2Sunpou As System.Windows.Forms.TextBox
    Friend WithEvents gpbPicture As System.Windows.Forms.GroupBox
    Friend WithEvents lblSankouzuFront As System.Windows.Forms.Label
    Friend WithEvents lblSankouzuSide As System.Windows.Forms.Label
    Friend WithEvents gpbConSunpou As System.Windows.Forms.GroupBox
    Friend WithEvents lblB1 As System.Windows.Forms.Label
    Friend WithEvents lblB1Sunpou As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblB2 As System.Windows.Forms.Label
    Friend WithEvents lblTsuchinenG As System.Windows.Forms.Label
    Friend WithEvents lblUnitGNen As System.Windows.Forms.Label
    Friend WithEvents lblNaibuMasatsu As System.Windows.Forms.Label
    Friend WithEvents lblTsuMkaku As System.Windows.Forms.Label
    Friend WithEvents lblTsuchinenM As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblUnitMNen As System.Windows.Forms.Label
    Friend WithEvents gpbDoshitsuJyouken As System.Windows.Forms.GroupBox
    Friend WithEvents lblt As System.Windows.Forms.Label
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Private WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnKeisan As System.Windows.Forms.Button
    Private WithEvents cmbTsutiSyurui As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents lblh1 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lblh2 As System.Windows.Forms.Label

End Class
