' Declares the layout of an ActiveReports 3 report and the small amount of state a print run
' keeps. The layout is a page header and a detail section holding caption labels, value labels,
' dividing lines, two text boxes and two pictures. Each control sits in a WithEvents field, so
' Handles clauses in the class can bind to its events. The constructor's only step is
' InitializeComponent. Every control field is Nothing until something assigns it, so reading one
' before then raises a NullReferenceException. Beside the controls sit a page counter starting at
' 1, a fixed page total of 2, a report name constant, a wait dialog reference and a result string.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class ActiveRptResult
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The two sections are Private while every control below is Friend, so code elsewhere in the
    ''' same assembly can reach an individual label, for example to set its Text, but cannot reach
    ''' the sections themselves.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line fields are numbered with gaps (1, 3, 4, 5 and 13 to 18), so the highest number is not a
    ''' count; there are ten Line controls in all.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' rptDateTime and txtWcWeKansanShiki are the only fields typed as
    ''' DataDynamics.ActiveReports.TextBox rather than Label, so code written against a Label field
    ''' will not compile against these two without change.
    ''' </summary>
    Friend WithEvents rptDateTime As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label20 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label21 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' From here on, many labels carry rpt, E_, Shiki or similar prefixes instead of a running
    ''' number. A field name is the only handle code has on its control, so renaming one means
    ''' changing every reference to that field.
    ''' </summary>
    Friend WithEvents rptB1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptB2 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptt As DataDynamics.ActiveReports.Label
    Friend WithEvents rptH1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptH2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' picFront and picSide are the only Picture controls in the report; like every other control
    ''' field they hold Nothing until assigned.
    ''' </summary>
    Friend WithEvents picFront As DataDynamics.ActiveReports.Picture
    Friend WithEvents picSide As DataDynamics.ActiveReports.Picture
    Friend WithEvents rptC1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptC2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Identifiers such as rptθ, rptγe and rptTaniγc use Greek letters, which Visual Basic accepts
    ''' as Unicode identifier characters. They must be typed exactly, since no ASCII spelling refers
    ''' to the same field.
    ''' </summary>
    Friend WithEvents rptθ As DataDynamics.ActiveReports.Label
    Friend WithEvents rptγe As DataDynamics.ActiveReports.Label
    Friend WithEvents rptγc As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniC1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniC2 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniθ As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniγe As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniγc As DataDynamics.ActiveReports.Label
    Friend WithEvents rptKajyuT As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniKajyuT As DataDynamics.ActiveReports.Label
    Friend WithEvents rptToriKaku As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniTorikaku As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents WcShiki_chng As DataDynamics.ActiveReports.Label
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents WeShiki As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniR1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label36 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTsinθ As DataDynamics.ActiveReports.Label
    Friend WithEvents Label38 As DataDynamics.ActiveReports.Label
    Friend WithEvents lblHasseiAnritsuShikiBunshi1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label40 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptInHasAnzen As DataDynamics.ActiveReports.Label
    Friend WithEvents Label42 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents lblHikiageNeddAnritsuShikiBunshi1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptInFugou As DataDynamics.ActiveReports.Label
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptInHandan As DataDynamics.ActiveReports.Label
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents R1Shiki As DataDynamics.ActiveReports.Label
    Friend WithEvents AnzenBunshi As DataDynamics.ActiveReports.Label
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents AnzenBunbo As DataDynamics.ActiveReports.Label
    Friend WithEvents Label92 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label88 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents E_re As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label90 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_h1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label106 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_h2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label109 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_B2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label110 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label111 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label112 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label113 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_φ As DataDynamics.ActiveReports.Label
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label115 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label114 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_Shiki1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label117 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label118 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label119 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label120 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_φ2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label122 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label123 As DataDynamics.ActiveReports.Label
    Friend WithEvents RE_Shiki As DataDynamics.ActiveReports.Label
    Friend WithEvents Label116 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label121 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label124 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label107 As DataDynamics.ActiveReports.Label
    Friend WithEvents SuiAnzen1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents SuiAnzen2 As DataDynamics.ActiveReports.Label
    Friend WithEvents γe1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents E_Shiki As DataDynamics.ActiveReports.Label
    Friend WithEvents Label87 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label125 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtWcWeKansanShiki As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Holds a dlgWait instance for the duration of printing. It is Nothing until assigned, so any
    ''' code that shows or closes it must first check for Nothing.
    ''' </summary>
    Private m_waitDlg As dlgWait

    ''' <summary>現在印刷している頁数)</summary>
    ''' <remarks>改ページイベント内で開始時=1になるように調整</remarks>
    Private m_nowPage As Integer = 1

    ''' <summary>印刷する総ページ数</summary>
    ''' <remarks>固定でよい</remarks>
    Private Const PAGE_NUM As Integer = 2
    ''' <summary>レポート名</summary>
    Private Const RPT_NAME As String = "コンクリートブロックの検討"

    ''' <summary>
    ''' Private String with no initializer, so it reads as Nothing until assigned, and calling a
    ''' member such as Length on it before then throws.
    ''' </summary>
    Private result As String

    ''' <summary>
    ''' Public parameterless constructor whose only step is InitializeComponent; no fields are reset
    ''' here, so m_nowPage begins at its declared value of 1 for each new instance.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Passes the disposing flag unchanged to ActiveReport3, True for an explicit Dispose call and
    ''' False from the finalizer path, so the base class's release behaviour applies in both cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
