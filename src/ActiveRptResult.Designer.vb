Partial Public Class ActiveRptResult
    Inherits DataDynamics.ActiveReports.ActiveReport3
	Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    ''' <summary>
    ''' レポート デザイナーで必要です。Creates the sections and controls, puts the controls into
    ''' their sections and runs the parts of the designer code (PageFooter is filled in Part6).
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.rptDateTime = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.Label20 = New DataDynamics.ActiveReports.Label
        Me.Label21 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.rptB1 = New DataDynamics.ActiveReports.Label
        Me.rptB2 = New DataDynamics.ActiveReports.Label
        Me.rptt = New DataDynamics.ActiveReports.Label
        Me.rptH1 = New DataDynamics.ActiveReports.Label
        Me.rptH2 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.picFront = New DataDynamics.ActiveReports.Picture
        Me.picSide = New DataDynamics.ActiveReports.Picture
        Me.rptC1 = New DataDynamics.ActiveReports.Label
        Me.rptC2 = New DataDynamics.ActiveReports.Label
        Me.rptθ = New DataDynamics.ActiveReports.Label
        Me.rptγe = New DataDynamics.ActiveReports.Label
        Me.rptγc = New DataDynamics.ActiveReports.Label
        Me.rptTaniC1 = New DataDynamics.ActiveReports.Label
        Me.rptTaniC2 = New DataDynamics.ActiveReports.Label
        Me.rptTaniθ = New DataDynamics.ActiveReports.Label
        Me.rptTaniγe = New DataDynamics.ActiveReports.Label
        Me.rptTaniγc = New DataDynamics.ActiveReports.Label
        Me.rptKajyuT = New DataDynamics.ActiveReports.Label
        Me.rptTaniKajyuT = New DataDynamics.ActiveReports.Label
        Me.rptToriKaku = New DataDynamics.ActiveReports.Label
        Me.rptTaniTorikaku = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.WcShiki_chng = New DataDynamics.ActiveReports.Label
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.WeShiki = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.rptTaniR1 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.rptTsinθ = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.lblHasseiAnritsuShikiBunshi1 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.rptInHasAnzen = New DataDynamics.ActiveReports.Label
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.lblHikiageNeddAnritsuShikiBunshi1 = New DataDynamics.ActiveReports.Label
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.rptInFugou = New DataDynamics.ActiveReports.Label
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.rptInHandan = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.R1Shiki = New DataDynamics.ActiveReports.Label
        Me.AnzenBunshi = New DataDynamics.ActiveReports.Label
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.AnzenBunbo = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.E_re = New DataDynamics.ActiveReports.Label
        Me.Label91 = New DataDynamics.ActiveReports.Label
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.E_h1 = New DataDynamics.ActiveReports.Label
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.E_h2 = New DataDynamics.ActiveReports.Label
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.E_B2 = New DataDynamics.ActiveReports.Label
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.Label112 = New DataDynamics.ActiveReports.Label
        Me.Label113 = New DataDynamics.ActiveReports.Label
        Me.E_φ = New DataDynamics.ActiveReports.Label
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Label115 = New DataDynamics.ActiveReports.Label
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.E_Shiki1 = New DataDynamics.ActiveReports.Label
        Me.Label117 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.Label119 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.E_φ2 = New DataDynamics.ActiveReports.Label
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.RE_Shiki = New DataDynamics.ActiveReports.Label
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Label121 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.Label107 = New DataDynamics.ActiveReports.Label
        Me.SuiAnzen1 = New DataDynamics.ActiveReports.Label
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.SuiAnzen2 = New DataDynamics.ActiveReports.Label
        Me.γe1 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.E_Shiki = New DataDynamics.ActiveReports.Label
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.Label125 = New DataDynamics.ActiveReports.Label
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.txtWcWeKansanShiki = New DataDynamics.ActiveReports.TextBox
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.rptETani = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Label63 = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.rptE = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.rptTaniR2 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.rptTcosθ = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.rptSuiAnzen = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.rptSuiFugou = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.rptSuiHandan = New DataDynamics.ActiveReports.Label
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Label79 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.rptYouHasAnzen2 = New DataDynamics.ActiveReports.Label
        Me.rptAnzen1 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.rptSuiAnzen2 = New DataDynamics.ActiveReports.Label
        Me.rptAnzen2 = New DataDynamics.ActiveReports.Label
        Me.rptTyusyaku = New DataDynamics.ActiveReports.Label
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        Me.WeShiki_chng = New DataDynamics.ActiveReports.Label
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.rptSyoT = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.rptSoT = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.Label105 = New DataDynamics.ActiveReports.Label
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.WcShiki = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptH2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptθ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptγe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptγc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniθ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniγe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniγc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptKajyuT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniKajyuT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptToriKaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniTorikaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WcShiki_chng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTsinθ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHasseiAnritsuShikiBunshi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptInHasAnzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHikiageNeddAnritsuShikiBunshi1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptInFugou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptInHandan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptETani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTcosθ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptSuiAnzen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptSuiFugou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptSuiHandan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptYouHasAnzen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptAnzen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptSuiAnzen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptAnzen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTyusyaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WeShiki_chng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptSyoT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptSoT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WcShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.R1Shiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnzenBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnzenBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_re, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_h1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_h2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_B2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_φ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Shiki1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_φ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RE_Shiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuiAnzen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SuiAnzen2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.γe1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.E_Shiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWcWeKansanShiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label2, Me.Line1, Me.rptDateTime})
        Me.PageHeader.Name = "PageHeader"
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label21, Me.Label22, Me.Label23, Me.rptB1, Me.rptB2, Me.rptt, Me.rptH1, Me.rptH2, Me.Label24, Me.Label25, Me.picFront, Me.picSide, Me.rptC1, Me.rptC2, Me.rptθ, Me.rptγe, Me.rptγc, Me.rptTaniC1, Me.rptTaniC2, Me.rptTaniθ, Me.rptTaniγe, Me.rptTaniγc, Me.rptKajyuT, Me.rptTaniKajyuT, Me.rptToriKaku, Me.rptTaniTorikaku, Me.Label26, Me.Label27, Me.WcShiki_chng, Me.Label30, Me.WeShiki, Me.Label32, Me.rptTaniR1, Me.Label33, Me.Label34, Me.Line3, Me.Label35, Me.Label36, Me.Label37, Me.rptTsinθ, Me.Label38, Me.lblHasseiAnritsuShikiBunshi1, Me.Line4, Me.Label40, Me.Label41, Me.rptInHasAnzen, Me.Label42, Me.Label43, Me.lblHikiageNeddAnritsuShikiBunshi1, Me.Line5, Me.Label45, Me.Label46, Me.rptInFugou, Me.Label48, Me.rptInHandan, Me.Label49, Me.Label86, Me.R1Shiki, Me.AnzenBunshi, Me.Line13, Me.AnzenBunbo, Me.Label92, Me.Label29, Me.Label88, Me.Label89, Me.Line14, Me.E_re, Me.Label91, Me.Label90, Me.E_h1, Me.Label106, Me.E_h2, Me.Label109, Me.E_B2, Me.Label110, Me.Label111, Me.Label112, Me.Label113, Me.E_φ, Me.Line15, Me.Label115, Me.Label114, Me.E_Shiki1, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.E_φ2, Me.Line16, Me.Label122, Me.Label123, Me.RE_Shiki, Me.Label116, Me.Line17, Me.Label121, Me.Label124, Me.Label107, Me.SuiAnzen1, Me.Line18, Me.SuiAnzen2, Me.γe1, Me.Label28, Me.E_Shiki, Me.Label87, Me.Label125, Me.Label54, Me.txtWcWeKansanShiki, Me.Label50, Me.rptETani, Me.Label51, Me.Label52, Me.Line6, Me.Label53, Me.Label55, Me.Label56, Me.Label57, Me.Line7, Me.Label58, Me.Label59, Me.Label60, Me.Label61, Me.Label62, Me.Line8, Me.Label63, Me.Label64, Me.Label65, Me.rptE, Me.Label66, Me.rptTaniR2, Me.Label67, Me.Label68, Me.Line9, Me.Label69, Me.Label70, Me.Label71, Me.rptTcosθ, Me.Label72, Me.Label73, Me.Line10, Me.Label74, Me.Label75, Me.rptSuiAnzen, Me.Label76, Me.Label77, Me.Label80, Me.rptSuiFugou, Me.Label82, Me.rptSuiHandan, Me.Label78, Me.Line11, Me.Label79, Me.Label47, Me.rptYouHasAnzen2, Me.rptAnzen1, Me.Label83, Me.rptSuiAnzen2, Me.rptAnzen2, Me.rptTyusyaku, Me.PageBreak1, Me.WeShiki_chng, Me.Label84, Me.Label93, Me.Label94, Me.Label95, Me.Label96, Me.rptSyoT, Me.Label81, Me.Label85, Me.Label97, Me.Label98, Me.rptSoT, Me.Label100, Me.Label101, Me.Label102, Me.Label103, Me.Label104, Me.Label105, Me.Label99, Me.Line2, Me.WcShiki, Me.Label31, Me.Line12})
        Me.Detail.Name = "Detail"
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart4()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

    ''' <summary>
    ''' レポート デザイナーで必要です。Places the page header and the Detail controls that the
    ''' other parts leave unset: page 1's title, design conditions and drawing labels, and
    ''' page 2's R1, Tsinθ, uplift factor and verdict and the start of the horizontal check.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart1()
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label1.Text = "コンクリートブロック設計計算"
        Me.Label1.Top = 0.0625!
        Me.Label1.Width = 3.0!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.Left = 4.625!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label2.Text = "作成日 ："
        Me.Label2.Top = 0.0625!
        Me.Label2.Width = 0.6875!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.3125!
        Me.Line1.Width = 6.927083!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 6.927083!
        Me.Line1.Y1 = 0.3125!
        Me.Line1.Y2 = 0.3125!
        '
        'rptDateTime
        '
        Me.rptDateTime.Height = 0.1875!
        Me.rptDateTime.Left = 5.3125!
        Me.rptDateTime.Name = "rptDateTime"
        Me.rptDateTime.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
        Me.rptDateTime.Top = 0.0625!
        Me.rptDateTime.Width = 1.614583!
        '
        'Label3
        '
        Me.Label3.Height = 0.3125!
        Me.Label3.Left = 0.0!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "ddo-char-set: 1; text-align: center; font-size: 16pt; font-family: ＭＳ 明朝; "
        Me.Label3.Text = "コンクリートブロックの検討"
        Me.Label3.Top = 0.125!
        Me.Label3.Width = 6.927083!
        '
        'Label4
        '
        Me.Label4.Height = 0.1875!
        Me.Label4.Left = 0.5104167!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label4.Text = "1.設計条件"
        Me.Label4.Top = 1.25!
        Me.Label4.Width = 1.5625!
        '
        'Label5
        '
        Me.Label5.Height = 0.1875!
        Me.Label5.Left = 1.302083!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label5.Text = "土の粘着力(掘削前)　C1 ："
        Me.Label5.Top = 1.65625!
        Me.Label5.Width = 3.0!
        '
        'Label6
        '
        Me.Label6.Height = 0.1875!
        Me.Label6.Left = 1.302083!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label6.Text = "土の粘着力(掘削後)　C2 ："
        Me.Label6.Top = 2.03125!
        Me.Label6.Width = 3.0!
        '
        'Label7
        '
        Me.Label7.Height = 0.1875!
        Me.Label7.Left = 1.302083!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label7.Text = "土の内部摩擦角　φ ："
        Me.Label7.Top = 2.40625!
        Me.Label7.Width = 3.0!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.Left = 1.302083!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label8.Text = "土の単位重量　γe ："
        Me.Label8.Top = 2.71875!
        Me.Label8.Width = 3.0!
        '
        'Label9
        '
        Me.Label9.Height = 0.1875!
        Me.Label9.Left = 1.302083!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label9.Text = "コンクリートの単位重量　γc ："
        Me.Label9.Top = 3.03125!
        Me.Label9.Width = 3.0!
        '
        'Label10
        '
        Me.Label10.Height = 0.1875!
        Me.Label10.Left = 1.302083!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label10.Text = "支線に加わる荷重　T ："
        Me.Label10.Top = 3.677083!
        Me.Label10.Width = 3.0!
        '
        'Label11
        '
        Me.Label11.Height = 0.1875!
        Me.Label11.Left = 1.302083!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label11.Text = "支線の取付け角度　θ ："
        Me.Label11.Top = 3.989583!
        Me.Label11.Width = 3.0!
        '
        'Label12
        '
        Me.Label12.Height = 0.1875!
        Me.Label12.Left = 1.0!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label12.Text = "コンクリートブロックの寸法　B1 ："
        Me.Label12.Top = 4.65625!
        Me.Label12.Width = 2.302083!
        '
        'Label13
        '
        Me.Label13.Height = 0.1145833!
        Me.Label13.Left = 5.489583!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "ddo-char-set: 1; font-size: 6pt; font-family: ＭＳ 明朝; "
        Me.Label13.Text = "3"
        Me.Label13.Top = 2.6875!
        Me.Label13.Width = 0.09375!
        '
        'Label14
        '
        Me.Label14.Height = 0.1145833!
        Me.Label14.Left = 5.489583!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "ddo-char-set: 1; font-size: 6pt; font-family: ＭＳ 明朝; "
        Me.Label14.Text = "3"
        Me.Label14.Top = 3.0!
        Me.Label14.Width = 0.09375!
        '
        'Label33
        '
        Me.Label33.Height = 0.1875!
        Me.Label33.Left = 0.7916667!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label33.Text = "R1 = "
        Me.Label33.Top = 11.60417!
        Me.Label33.Width = 0.375!
        '
        'Label34
        '
        Me.Label34.Height = 0.1875!
        Me.Label34.Left = 1.3125!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label34.Text = "2"
        Me.Label34.Top = 11.48958!
        Me.Label34.Width = 0.125!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 1.1875!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 11.66667!
        Me.Line3.Width = 0.375!
        Me.Line3.X1 = 1.1875!
        Me.Line3.X2 = 1.5625!
        Me.Line3.Y1 = 11.66667!
        Me.Line3.Y2 = 11.66667!
        '
        'Label35
        '
        Me.Label35.Height = 0.1875!
        Me.Label35.Left = 1.25!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label35.Text = "1.5"
        Me.Label35.Top = 11.67708!
        Me.Label35.Width = 0.3125!
        '
        'Label36
        '
        Me.Label36.Height = 0.1875!
        Me.Label36.Left = 1.625!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label36.Text = "・ B2 ・ t ・ C2"
        Me.Label36.Top = 11.60417!
        Me.Label36.Width = 1.5625!
        '
        'Label37
        '
        Me.Label37.Height = 0.1875!
        Me.Label37.Left = 0.65625!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label37.Text = "荷重による垂直方向引揚力 ： Tsinθ = "
        Me.Label37.Top = 12.44792!
        Me.Label37.Width = 2.625!
        '
        'rptTsinθ
        '
        Me.rptTsinθ.Height = 0.1875!
        Me.rptTsinθ.Left = 3.28125!
        Me.rptTsinθ.Name = "rptTsinθ"
        Me.rptTsinθ.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
        Me.rptTsinθ.Top = 12.44792!
        Me.rptTsinθ.Width = 2.03125!
        '
        'Label38
        '
        Me.Label38.Height = 0.1875!
        Me.Label38.Left = 0.65625!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label38.Text = "(発生安全率)="
        Me.Label38.Top = 12.72917!
        Me.Label38.Width = 1.0!
        '
        'lblHasseiAnritsuShikiBunshi1
        '
        Me.lblHasseiAnritsuShikiBunshi1.Height = 0.1458333!
        Me.lblHasseiAnritsuShikiBunshi1.Left = 1.71875!
        Me.lblHasseiAnritsuShikiBunshi1.Name = "lblHasseiAnritsuShikiBunshi1"
        Me.lblHasseiAnritsuShikiBunshi1.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.lblHasseiAnritsuShikiBunshi1.Top = 12.67708!
        Me.lblHasseiAnritsuShikiBunshi1.Width = 1.0625!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.6875!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 12.82292!
        Me.Line4.Width = 1.125!
        Me.Line4.X1 = 1.6875!
        Me.Line4.X2 = 2.8125!
        Me.Line4.Y1 = 12.82292!
        Me.Line4.Y2 = 12.82292!
        '
        'Label40
        '
        Me.Label40.Height = 0.1875!
        Me.Label40.Left = 1.71875!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label40.Text = "Tsinθ"
        Me.Label40.Top = 12.83333!
        Me.Label40.Width = 1.0625!
        '
        'Label41
        '
        Me.Label41.Height = 0.1875!
        Me.Label41.Left = 3.78125!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label41.Text = " = "
        Me.Label41.Top = 13.15625!
        Me.Label41.Width = 0.2604167!
        '
        'rptInHasAnzen
        '
        Me.rptInHasAnzen.Height = 0.1875!
        Me.rptInHasAnzen.Left = 4.041667!
        Me.rptInHasAnzen.Name = "rptInHasAnzen"
        Me.rptInHasAnzen.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
        Me.rptInHasAnzen.Top = 13.15625!
        Me.rptInHasAnzen.Width = 1.15625!
        '
        'Label42
        '
        Me.Label42.Height = 0.1875!
        Me.Label42.Left = 0.6458333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label42.Text = "(引揚力必要安全率) "
        Me.Label42.Top = 13.5!
        Me.Label42.Width = 1.375!
        '
        'Label43
        '
        Me.Label43.Height = 0.1875!
        Me.Label43.Left = 2.020833!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label43.Text = "sf1 = 2.0  以上"
        Me.Label43.Top = 13.5!
        Me.Label43.Width = 1.1875!
        '
        'lblHikiageNeddAnritsuShikiBunshi1
        '
        Me.lblHikiageNeddAnritsuShikiBunshi1.Height = 0.1354167!
        Me.lblHikiageNeddAnritsuShikiBunshi1.Left = 1.71875!
        Me.lblHikiageNeddAnritsuShikiBunshi1.Name = "lblHikiageNeddAnritsuShikiBunshi1"
        Me.lblHikiageNeddAnritsuShikiBunshi1.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.lblHikiageNeddAnritsuShikiBunshi1.Top = 13.75!
        Me.lblHikiageNeddAnritsuShikiBunshi1.Width = 1.0625!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 1.6875!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 13.90625!
        Me.Line5.Width = 1.125!
        Me.Line5.X1 = 1.6875!
        Me.Line5.X2 = 2.8125!
        Me.Line5.Y1 = 13.90625!
        Me.Line5.Y2 = 13.90625!
        '
        'Label45
        '
        Me.Label45.Height = 0.1875!
        Me.Label45.Left = 1.71875!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label45.Text = "Tsinθ"
        Me.Label45.Top = 13.92708!
        Me.Label45.Width = 1.0625!
        '
        'Label46
        '
        Me.Label46.Height = 0.1875!
        Me.Label46.Left = 0.71875!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "ddo-char-set: 128; font-size: 12pt; font-family: ＭＳ 明朝; "
        Me.Label46.Text = "∴"
        Me.Label46.Top = 13.8125!
        Me.Label46.Width = 0.1875!
        '
        'rptInFugou
        '
        Me.rptInFugou.Height = 0.1875!
        Me.rptInFugou.Left = 3.40625!
        Me.rptInFugou.Name = "rptInFugou"
        Me.rptInFugou.Style = "ddo-char-set: 128; font-size: 12pt; font-family: ＭＳ 明朝; "
        Me.rptInFugou.Text = "＞"
        Me.rptInFugou.Top = 13.8125!
        Me.rptInFugou.Width = 0.3125!
        '
        'Label48
        '
        Me.Label48.Height = 0.1875!
        Me.Label48.Left = 4.21875!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label48.Text = "sf1 ・・・・・・・・・・・"
        Me.Label48.Top = 13.8125!
        Me.Label48.Width = 1.9375!
        '
        'rptInHandan
        '
        Me.rptInHandan.Height = 0.1875!
        Me.rptInHandan.Left = 6.15625!
        Me.rptInHandan.Name = "rptInHandan"
        Me.rptInHandan.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptInHandan.Text = "OK。"
        Me.rptInHandan.Top = 13.8125!
        Me.rptInHandan.Width = 0.375!
        '
        'Label49
        '
        Me.Label49.Height = 0.1875!
        Me.Label49.Left = 0.7916667!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label49.Text = "　 = "
        Me.Label49.Top = 12.03125!
        Me.Label49.Width = 0.375!
        '
        'Label86
        '
        Me.Label86.Height = 0.1875!
        Me.Label86.Left = 1.3125!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label86.Text = "2"
        Me.Label86.Top = 11.91667!
        Me.Label86.Width = 0.125!
        '
        'R1Shiki
        '
        Me.R1Shiki.Height = 0.1875!
        Me.R1Shiki.Left = 1.625!
        Me.R1Shiki.Name = "R1Shiki"
        Me.R1Shiki.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.R1Shiki.Top = 12.03125!
        Me.R1Shiki.Width = 4.75!
        '
        'AnzenBunshi
        '
        Me.AnzenBunshi.Height = 0.15625!
        Me.AnzenBunshi.Left = 1.875!
        Me.AnzenBunshi.Name = "AnzenBunshi"
        Me.AnzenBunshi.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.AnzenBunshi.Top = 13.07292!
        Me.AnzenBunshi.Width = 1.875!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 1.875!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 13.26042!
        Me.Line13.Width = 1.875!
        Me.Line13.X1 = 1.875!
        Me.Line13.X2 = 3.75!
        Me.Line13.Y1 = 13.26042!
        Me.Line13.Y2 = 13.26042!
        '
        'AnzenBunbo
        '
        Me.AnzenBunbo.Height = 0.1458333!
        Me.AnzenBunbo.Left = 1.875!
        Me.AnzenBunbo.Name = "AnzenBunbo"
        Me.AnzenBunbo.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.AnzenBunbo.Top = 13.28125!
        Me.AnzenBunbo.Width = 1.875!
        '
        'Label92
        '
        Me.Label92.Height = 0.1875!
        Me.Label92.Left = 0.5104167!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label92.Text = "3.水平力に対する検討"
        Me.Label92.Top = 14.40625!
        Me.Label92.Width = 1.5625!
        '
        'Label29
        '
        Me.Label29.Height = 0.1875!
        Me.Label29.Left = 0.7604167!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label29.Text = "　 = "
        Me.Label29.Top = 15.59375!
        Me.Label29.Width = 0.375!
        '
        'Label88
        '
        Me.Label88.Height = 0.1875!
        Me.Label88.Left = 1.28125!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label88.Text = "1"
        Me.Label88.Top = 15.47917!
        Me.Label88.Width = 0.125!
        '
        'Label89
        '
        Me.Label89.Height = 0.1875!
        Me.Label89.Left = 1.28125!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label89.Text = "2"
        Me.Label89.Top = 15.66667!
        Me.Label89.Width = 0.125!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 1.1875!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 15.65625!
        Me.Line14.Width = 0.28125!
        Me.Line14.X1 = 1.1875!
        Me.Line14.X2 = 1.46875!
        Me.Line14.Y1 = 15.65625!
        Me.Line14.Y2 = 15.65625!
        '
        'E_re
        '
        Me.E_re.Height = 0.1875!
        Me.E_re.Left = 1.6875!
        Me.E_re.Name = "E_re"
        Me.E_re.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.E_re.Top = 15.59375!
        Me.E_re.Width = 0.3541667!
        '
        'Label91
        '
        Me.Label91.Height = 0.1875!
        Me.Label91.Left = 2.25!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label91.Text = "・"
        Me.Label91.Top = 15.59375!
        Me.Label91.Width = 0.1770833!
        '
        'Label90
        '
        Me.Label90.Height = 0.1875!
        Me.Label90.Left = 2.645833!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label90.Text = "("
        Me.Label90.Top = 15.59375!
        Me.Label90.Width = 0.08333334!
        '
        'E_h1
        '
        Me.E_h1.Height = 0.1875!
        Me.E_h1.Left = 2.729167!
        Me.E_h1.Name = "E_h1"
        Me.E_h1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.E_h1.Top = 15.59375!
        Me.E_h1.Width = 0.3541667!
        '
        'Label106
        '
        Me.Label106.Height = 0.1875!
        Me.Label106.Left = 3.260417!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label106.Text = " - "
        Me.Label106.Top = 15.59375!
        Me.Label106.Width = 0.2083333!
        '
        'E_h2
        '
        Me.E_h2.Height = 0.1875!
        Me.E_h2.Left = 3.541667!
        Me.E_h2.Name = "E_h2"
        Me.E_h2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.E_h2.Top = 15.59375!
        Me.E_h2.Width = 0.3541667!
        '
        'Label109
        '
        Me.Label109.Height = 0.1875!
        Me.Label109.Left = 3.958333!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label109.Text = ") ・"
        Me.Label109.Top = 15.59375!
        Me.Label109.Width = 0.2708333!
        '
        'E_B2
        '
        Me.E_B2.Height = 0.1875!
        Me.E_B2.Left = 4.229167!
        Me.E_B2.Name = "E_B2"
        Me.E_B2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.E_B2.Top = 15.59375!
        Me.E_B2.Width = 0.4166667!
        '
        'Label110
        '
        Me.Label110.Height = 0.1875!
        Me.Label110.Left = 4.71875!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label110.Text = "・ tan"
        Me.Label110.Top = 15.59375!
        Me.Label110.Width = 0.4166667!
        '
        'Label111
        '
        Me.Label111.Height = 0.1875!
        Me.Label111.Left = 5.1875!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label111.Text = "(45   +"
        Me.Label111.Top = 15.59375!
        Me.Label111.Width = 0.5!
        '
        'Label50
        '
        Me.Label50.Height = 0.1875!
        Me.Label50.Left = 0.625!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label50.Text = "コンクリートブロック正面の受動土圧 ： E"
        Me.Label50.Top = 14.625!
        Me.Label50.Width = 2.75!
        '
        'rptETani
        '
        Me.rptETani.Height = 0.1875!
        Me.rptETani.Left = 3.375!
        Me.rptETani.Name = "rptETani"
        Me.rptETani.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptETani.Top = 14.625!
        Me.rptETani.Width = 0.375!
        '
        'Label51
        '
        Me.Label51.Height = 0.1875!
        Me.Label51.Left = 0.7604167!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label51.Text = "E = "
        Me.Label51.Top = 14.89583!
        Me.Label51.Width = 0.375!
        '
        'Label52
        '
        Me.Label52.Height = 0.1875!
        Me.Label52.Left = 1.28125!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label52.Text = "1"
        Me.Label52.Top = 14.78125!
        Me.Label52.Width = 0.125!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 1.1875!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 14.95833!
        Me.Line6.Width = 0.28125!
        Me.Line6.X1 = 1.1875!
        Me.Line6.X2 = 1.46875!
        Me.Line6.Y1 = 14.95833!
        Me.Line6.Y2 = 14.95833!
        '
        'Label53
        '
        Me.Label53.Height = 0.1875!
        Me.Label53.Left = 1.28125!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label53.Text = "2"
        Me.Label53.Top = 14.96875!
        Me.Label53.Width = 0.125!
        '
        'Label55
        '
        Me.Label55.Height = 0.1145833!
        Me.Label55.Left = 2.145833!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "ddo-char-set: 1; font-size: 6pt; font-family: ＭＳ 明朝; "
        Me.Label55.Text = "2"
        Me.Label55.Top = 14.83333!
        Me.Label55.Width = 0.0625!
        '
        'Label56
        '
        Me.Label56.Height = 0.1145833!
        Me.Label56.Left = 2.489583!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "ddo-char-set: 1; font-size: 6pt; font-family: ＭＳ 明朝; "
        Me.Label56.Text = "2"
        Me.Label56.Top = 14.83333!
        Me.Label56.Width = 0.0625!
        '
        'Label57
        '
        Me.Label57.Height = 0.1145833!
        Me.Label57.Left = 3.302083!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "ddo-char-set: 1; font-size: 6pt; font-family: ＭＳ 明朝; "
        Me.Label57.Text = "2"
        Me.Label57.Top = 14.83333!
        Me.Label57.Width = 0.0625!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 3.739583!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 14.95833!
        Me.Line7.Width = 0.239584!
        Me.Line7.X1 = 3.739583!
        Me.Line7.X2 = 3.979167!
        Me.Line7.Y1 = 14.95833!
        Me.Line7.Y2 = 14.95833!
        '
        'Label58
        '
        Me.Label58.Height = 0.15625!
        Me.Label58.Left = 3.739583!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label58.Text = "φ"
        Me.Label58.Top = 14.8125!
        Me.Label58.Width = 0.2395833!
        '
        'Label59
        '
        Me.Label59.Height = 0.1875!
        Me.Label59.Left = 3.739583!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label59.Text = "2"
        Me.Label59.Top = 14.96875!
        Me.Label59.Width = 0.2395833!
        '
        'Label60
        '
        Me.Label60.Height = 0.1875!
        Me.Label60.Left = 3.989583!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label60.Text = ")"
        Me.Label60.Top = 14.89583!
        Me.Label60.Width = 0.1041667!
        '
        'Label61
        '
        Me.Label61.Height = 0.1875!
        Me.Label61.Left = 1.840278!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label61.Text = "＋ 2 ・ C1 ・ B2 ・ t ・ tan( 45  ＋"
        Me.Label61.Top = 15.19792!
        Me.Label61.Width = 2.5!
        '
        'Label62
        '
        Me.Label62.Height = 0.15625!
        Me.Label62.Left = 4.395833!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label62.Text = "φ"
        Me.Label62.Top = 15.11458!
        Me.Label62.Width = 0.375!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 4.395833!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 15.29167!
        Me.Line8.Width = 0.375!
        Me.Line8.X1 = 4.395833!
        Me.Line8.X2 = 4.770833!
        Me.Line8.Y1 = 15.29167!
        Me.Line8.Y2 = 15.29167!
        '
        'Label95
        '
        Me.Label95.Height = 0.1875!
        Me.Label95.Left = 0.3125!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label95.Text = "・正面図"
        Me.Label95.Top = 6.8125!
        Me.Label95.Width = 1.0!
        '
        'Label96
        '
        Me.Label96.Height = 0.1875!
        Me.Label96.Left = 3.0625!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label96.Text = "GL"
        Me.Label96.Top = 7.59375!
        Me.Label96.Width = 0.25!
        '
        'rptSyoT
        '
        Me.rptSyoT.Height = 0.1875!
        Me.rptSyoT.Left = 1.9375!
        Me.rptSyoT.Name = "rptSyoT"
        Me.rptSyoT.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptSyoT.Top = 7.0625!
        Me.rptSyoT.Width = 0.5!
        '
        'Label81
        '
        Me.Label81.Height = 0.1875!
        Me.Label81.Left = 2.65625!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label81.Text = "h2(m)"
        Me.Label81.Top = 7.84375!
        Me.Label81.Width = 0.4375!
        '
        'Label85
        '
        Me.Label85.Height = 0.1875!
        Me.Label85.Left = 2.65625!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label85.Text = "t(m)"
        Me.Label85.Top = 8.322917!
        Me.Label85.Width = 0.375!
        '
        'Label97
        '
        Me.Label97.Height = 0.1875!
        Me.Label97.Left = 1.65625!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label97.Text = "B2(m)"
        Me.Label97.Top = 8.833333!
        Me.Label97.Width = 0.4375!
        '
        'Label98
        '
        Me.Label98.Height = 0.1875!
        Me.Label98.Left = 2.135417!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label98.Text = "ﾜｲﾔ"
        Me.Label98.Top = 7.3125!
        Me.Label98.Width = 0.3125!
        '
        'rptSoT
        '
        Me.rptSoT.Height = 0.1875!
        Me.rptSoT.Left = 3.9375!
        Me.rptSoT.Name = "rptSoT"
        Me.rptSoT.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptSoT.Top = 7.0625!
        Me.rptSoT.Width = 0.5!
        '
        'Label100
        '
        Me.Label100.Height = 0.1875!
        Me.Label100.Left = 5.229167!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label100.Text = "ﾜｲﾔ"
        Me.Label100.Top = 7.0625!
        Me.Label100.Width = 0.3125!
        '
        'Label101
        '
        Me.Label101.Height = 0.1875!
        Me.Label101.Left = 4.020833!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label101.Text = "GL"
        Me.Label101.Top = 7.59375!
        Me.Label101.Width = 0.25!
        '
        'Label102
        '
        Me.Label102.Height = 0.1875!
        Me.Label102.Left = 4.729167!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label102.Text = "θ"
        Me.Label102.Top = 7.84375!
        Me.Label102.Width = 0.1875!
        '
        'Label103
        '
        Me.Label103.Height = 0.1875!
        Me.Label103.Left = 4.020833!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label103.Text = "h1(m)"
        Me.Label103.Top = 8.03125!
        Me.Label103.Width = 0.4375!
        '
        'Label104
        '
        Me.Label104.Height = 0.1875!
        Me.Label104.Left = 3.791667!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label104.Text = "ｺﾝｸﾘｰﾄﾌﾞﾛｯｸ"
        Me.Label104.Top = 8.677083!
        Me.Label104.Width = 0.625!
        '
        'Label105
        '
        Me.Label105.Height = 0.1875!
        Me.Label105.Left = 5.177083!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label105.Text = "B1(m)"
        Me.Label105.Top = 8.8125!
        Me.Label105.Width = 0.4375!
        '
        'Label99
        '
        Me.Label99.Height = 0.1875!
        Me.Label99.Left = 3.625!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label99.Text = "・側面図"
        Me.Label99.Top = 6.8125!
        Me.Label99.Width = 1.0!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 1.1875!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 12.09375!
        Me.Line2.Width = 0.375!
        Me.Line2.X1 = 1.1875!
        Me.Line2.X2 = 1.5625!
        Me.Line2.Y1 = 12.09375!
        Me.Line2.Y2 = 12.09375!
        '
        'WcShiki
        '
        Me.WcShiki.Height = 0.1875!
        Me.WcShiki.Left = 0.90625!
        Me.WcShiki.Name = "WcShiki"
        Me.WcShiki.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.WcShiki.Top = 10.14583!
        Me.WcShiki.Width = 5.71875!
        '
        'Label31
        '
        Me.Label31.Height = 0.1875!
        Me.Label31.Left = 1.25!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label31.Text = "1.5"
        Me.Label31.Top = 12.10417!
        Me.Label31.Width = 0.3125!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 1.958333!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.4166667!
        Me.Line12.Width = 3.010417!
        Me.Line12.X1 = 1.958333!
        Me.Line12.X2 = 4.96875!
        Me.Line12.Y1 = 0.4166667!
        Me.Line12.Y2 = 0.4166667!
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.375!
    End Sub
End Class
