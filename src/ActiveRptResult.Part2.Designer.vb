Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class ActiveRptResult
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActiveRptResult))
        Me.Label15.Border.LeftColor = System.Drawing.Color.Black
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.RightColor = System.Drawing.Color.Black
        Me.Label15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.TopColor = System.Drawing.Color.Black
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Height = 0.1875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 1.302083!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label15.Text = "            〃      　B2 ："
        Me.Label15.Top = 4.96875!
        Me.Label15.Width = 1.9375!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.Black
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.LeftColor = System.Drawing.Color.Black
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.RightColor = System.Drawing.Color.Black
        Me.Label16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.TopColor = System.Drawing.Color.Black
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.302083!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label16.Text = "            〃     　 t  ："
        Me.Label16.Top = 5.28125!
        Me.Label16.Width = 1.9375!
        '
        'Label17
        '
        Me.Label17.Border.BottomColor = System.Drawing.Color.Black
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.LeftColor = System.Drawing.Color.Black
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.RightColor = System.Drawing.Color.Black
        Me.Label17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.TopColor = System.Drawing.Color.Black
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.302083!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label17.Text = "            〃      　h1 ："
        Me.Label17.Top = 5.59375!
        Me.Label17.Width = 1.9375!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.Black
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.LeftColor = System.Drawing.Color.Black
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.RightColor = System.Drawing.Color.Black
        Me.Label18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.TopColor = System.Drawing.Color.Black
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.302083!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label18.Text = "            〃     　 h2 ："
        Me.Label18.Top = 5.90625!
        Me.Label18.Width = 1.9375!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.Black
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.LeftColor = System.Drawing.Color.Black
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.RightColor = System.Drawing.Color.Black
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.TopColor = System.Drawing.Color.Black
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Height = 0.1875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.989583!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label19.Text = "(m)"
        Me.Label19.Top = 4.65625!
        Me.Label19.Width = 0.3541667!
        '
        'Label20
        '
        Me.Label20.Border.BottomColor = System.Drawing.Color.Black
        Me.Label20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.LeftColor = System.Drawing.Color.Black
        Me.Label20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.RightColor = System.Drawing.Color.Black
        Me.Label20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Border.TopColor = System.Drawing.Color.Black
        Me.Label20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label20.Height = 0.1875!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.989583!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label20.Text = "(m)"
        Me.Label20.Top = 4.96875!
        Me.Label20.Width = 0.3541667!
        '
        'Label21
        '
        Me.Label21.Border.BottomColor = System.Drawing.Color.Black
        Me.Label21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Border.LeftColor = System.Drawing.Color.Black
        Me.Label21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Border.RightColor = System.Drawing.Color.Black
        Me.Label21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Border.TopColor = System.Drawing.Color.Black
        Me.Label21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label21.Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.989583!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label21.Text = "(m)"
        Me.Label21.Top = 5.28125!
        Me.Label21.Width = 0.3541667!
        '
        'Label22
        '
        Me.Label22.Border.BottomColor = System.Drawing.Color.Black
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.LeftColor = System.Drawing.Color.Black
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.RightColor = System.Drawing.Color.Black
        Me.Label22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.TopColor = System.Drawing.Color.Black
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Height = 0.1875!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.989583!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label22.Text = "(m)"
        Me.Label22.Top = 5.59375!
        Me.Label22.Width = 0.3541667!
        '
        'Label23
        '
        Me.Label23.Border.BottomColor = System.Drawing.Color.Black
        Me.Label23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.LeftColor = System.Drawing.Color.Black
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.RightColor = System.Drawing.Color.Black
        Me.Label23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.TopColor = System.Drawing.Color.Black
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Height = 0.1875!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.989583!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label23.Text = "(m)"
        Me.Label23.Top = 5.90625!
        Me.Label23.Width = 0.3541667!
        '
        'rptB1
        '
        Me.rptB1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptB1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptB1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB1.Border.RightColor = System.Drawing.Color.Black
        Me.rptB1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB1.Border.TopColor = System.Drawing.Color.Black
        Me.rptB1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB1.Height = 0.1875!
        Me.rptB1.HyperLink = Nothing
        Me.rptB1.Left = 3.302083!
        Me.rptB1.Name = "rptB1"
        Me.rptB1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptB1.Text = ""
        Me.rptB1.Top = 4.65625!
        Me.rptB1.Width = 0.625!
        '
        'rptB2
        '
        Me.rptB2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptB2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptB2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB2.Border.RightColor = System.Drawing.Color.Black
        Me.rptB2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB2.Border.TopColor = System.Drawing.Color.Black
        Me.rptB2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB2.Height = 0.1875!
        Me.rptB2.HyperLink = Nothing
        Me.rptB2.Left = 3.302083!
        Me.rptB2.Name = "rptB2"
        Me.rptB2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptB2.Text = ""
        Me.rptB2.Top = 4.96875!
        Me.rptB2.Width = 0.625!
        '
        'rptt
        '
        Me.rptt.Border.BottomColor = System.Drawing.Color.Black
        Me.rptt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptt.Border.LeftColor = System.Drawing.Color.Black
        Me.rptt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptt.Border.RightColor = System.Drawing.Color.Black
        Me.rptt.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptt.Border.TopColor = System.Drawing.Color.Black
        Me.rptt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptt.Height = 0.1875!
        Me.rptt.HyperLink = Nothing
        Me.rptt.Left = 3.302083!
        Me.rptt.Name = "rptt"
        Me.rptt.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptt.Text = ""
        Me.rptt.Top = 5.28125!
        Me.rptt.Width = 0.625!
        '
        'rptH1
        '
        Me.rptH1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptH1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptH1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH1.Border.RightColor = System.Drawing.Color.Black
        Me.rptH1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH1.Border.TopColor = System.Drawing.Color.Black
        Me.rptH1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH1.Height = 0.1875!
        Me.rptH1.HyperLink = Nothing
        Me.rptH1.Left = 3.302083!
        Me.rptH1.Name = "rptH1"
        Me.rptH1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptH1.Text = ""
        Me.rptH1.Top = 5.59375!
        Me.rptH1.Width = 0.625!
        '
        'rptH2
        '
        Me.rptH2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptH2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptH2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH2.Border.RightColor = System.Drawing.Color.Black
        Me.rptH2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH2.Border.TopColor = System.Drawing.Color.Black
        Me.rptH2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptH2.Height = 0.1875!
        Me.rptH2.HyperLink = Nothing
        Me.rptH2.Left = 3.302083!
        Me.rptH2.Name = "rptH2"
        Me.rptH2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptH2.Text = ""
        Me.rptH2.Top = 5.90625!
        Me.rptH2.Width = 0.625!
        '
        'Label24
        '
        Me.Label24.Border.BottomColor = System.Drawing.Color.Black
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.LeftColor = System.Drawing.Color.Black
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.RightColor = System.Drawing.Color.Black
        Me.Label24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.TopColor = System.Drawing.Color.Black
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.489583!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label24.Text = "(図-1)参照"
        Me.Label24.Top = 4.34375!
        Me.Label24.Width = 0.75!
        '
        'Label25
        '
        Me.Label25.Border.BottomColor = System.Drawing.Color.Black
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Border.LeftColor = System.Drawing.Color.Black
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Border.RightColor = System.Drawing.Color.Black
        Me.Label25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Border.TopColor = System.Drawing.Color.Black
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 3.1875!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "ddo-char-set: 128; font-size: 12pt; font-family: ＭＳ 明朝; "
        Me.Label25.Text = "(図-1)"
        Me.Label25.Top = 6.614583!
        Me.Label25.Width = 0.5729167!
        '
        'picFront
        '
        Me.picFront.Border.BottomColor = System.Drawing.Color.Black
        Me.picFront.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Border.LeftColor = System.Drawing.Color.Black
        Me.picFront.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Border.RightColor = System.Drawing.Color.Black
        Me.picFront.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Border.TopColor = System.Drawing.Color.Black
        Me.picFront.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picFront.Height = 2.125!
        Me.picFront.Image = CType(resources.GetObject("picFront.Image"), System.Drawing.Image)
        Me.picFront.ImageData = CType(resources.GetObject("picFront.ImageData"), System.IO.Stream)
        Me.picFront.Left = 0.3125!
        Me.picFront.LineWeight = 0!
        Me.picFront.Name = "picFront"
        Me.picFront.SizeMode = DataDynamics.ActiveReports.SizeModes.Stretch
        Me.picFront.Top = 7.0!
        Me.picFront.Width = 3.0!
        '
        'picSide
        '
        Me.picSide.Border.BottomColor = System.Drawing.Color.Black
        Me.picSide.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Border.LeftColor = System.Drawing.Color.Black
        Me.picSide.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Border.RightColor = System.Drawing.Color.Black
        Me.picSide.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Border.TopColor = System.Drawing.Color.Black
        Me.picSide.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.picSide.Height = 2.125!
        Me.picSide.Image = CType(resources.GetObject("picSide.Image"), System.Drawing.Image)
        Me.picSide.ImageData = CType(resources.GetObject("picSide.ImageData"), System.IO.Stream)
        Me.picSide.Left = 3.625!
        Me.picSide.LineWeight = 0!
        Me.picSide.Name = "picSide"
        Me.picSide.SizeMode = DataDynamics.ActiveReports.SizeModes.Stretch
        Me.picSide.Top = 7.0!
        Me.picSide.Width = 3.0!
        '
        'rptC1
        '
        Me.rptC1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptC1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptC1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC1.Border.RightColor = System.Drawing.Color.Black
        Me.rptC1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC1.Border.TopColor = System.Drawing.Color.Black
        Me.rptC1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC1.Height = 0.1875!
        Me.rptC1.HyperLink = Nothing
        Me.rptC1.Left = 4.4375!
        Me.rptC1.Name = "rptC1"
        Me.rptC1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptC1.Text = ""
        Me.rptC1.Top = 1.65625!
        Me.rptC1.Width = 0.625!
        '
        'rptC2
        '
        Me.rptC2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptC2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptC2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC2.Border.RightColor = System.Drawing.Color.Black
        Me.rptC2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC2.Border.TopColor = System.Drawing.Color.Black
        Me.rptC2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptC2.Height = 0.1875!
        Me.rptC2.HyperLink = Nothing
        Me.rptC2.Left = 4.4375!
        Me.rptC2.Name = "rptC2"
        Me.rptC2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptC2.Text = ""
        Me.rptC2.Top = 2.03125!
        Me.rptC2.Width = 0.625!
        '
        'rptθ
        '
        Me.rptθ.Border.BottomColor = System.Drawing.Color.Black
        Me.rptθ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Border.LeftColor = System.Drawing.Color.Black
        Me.rptθ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Border.RightColor = System.Drawing.Color.Black
        Me.rptθ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Border.TopColor = System.Drawing.Color.Black
        Me.rptθ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Height = 0.1875!
        Me.rptθ.HyperLink = Nothing
        Me.rptθ.Left = 4.4375!
        Me.rptθ.Name = "rptθ"
        Me.rptθ.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptθ.Text = ""
        Me.rptθ.Top = 2.40625!
        Me.rptθ.Width = 0.625!
        '
        'rptγe
        '
        Me.rptγe.Border.BottomColor = System.Drawing.Color.Black
        Me.rptγe.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγe.Border.LeftColor = System.Drawing.Color.Black
        Me.rptγe.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγe.Border.RightColor = System.Drawing.Color.Black
        Me.rptγe.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγe.Border.TopColor = System.Drawing.Color.Black
        Me.rptγe.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγe.Height = 0.1875!
        Me.rptγe.HyperLink = Nothing
        Me.rptγe.Left = 4.4375!
        Me.rptγe.Name = "rptγe"
        Me.rptγe.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptγe.Text = ""
        Me.rptγe.Top = 2.71875!
        Me.rptγe.Width = 0.625!
        '
        'rptγc
        '
        Me.rptγc.Border.BottomColor = System.Drawing.Color.Black
        Me.rptγc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγc.Border.LeftColor = System.Drawing.Color.Black
        Me.rptγc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγc.Border.RightColor = System.Drawing.Color.Black
        Me.rptγc.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγc.Border.TopColor = System.Drawing.Color.Black
        Me.rptγc.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγc.Height = 0.1875!
        Me.rptγc.HyperLink = Nothing
        Me.rptγc.Left = 4.4375!
        Me.rptγc.Name = "rptγc"
        Me.rptγc.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptγc.Text = ""
        Me.rptγc.Top = 3.03125!
        Me.rptγc.Width = 0.625!
        '
        'rptTaniC1
        '
        Me.rptTaniC1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Height = 0.1875!
        Me.rptTaniC1.HyperLink = Nothing
        Me.rptTaniC1.Left = 5.0625!
        Me.rptTaniC1.Name = "rptTaniC1"
        Me.rptTaniC1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniC1.Text = ""
        Me.rptTaniC1.Top = 1.65625!
        Me.rptTaniC1.Width = 0.5625!
        '
        'rptTaniC2
        '
        Me.rptTaniC2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniC2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniC2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC2.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniC2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC2.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniC2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC2.Height = 0.1875!
        Me.rptTaniC2.HyperLink = Nothing
        Me.rptTaniC2.Left = 5.0625!
        Me.rptTaniC2.Name = "rptTaniC2"
        Me.rptTaniC2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniC2.Text = ""
        Me.rptTaniC2.Top = 2.03125!
        Me.rptTaniC2.Width = 0.5625!
        '
        'rptTaniθ
        '
        Me.rptTaniθ.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Height = 0.1875!
        Me.rptTaniθ.HyperLink = Nothing
        Me.rptTaniθ.Left = 5.0625!
        Me.rptTaniθ.Name = "rptTaniθ"
        Me.rptTaniθ.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniθ.Text = ""
        Me.rptTaniθ.Top = 2.40625!
        Me.rptTaniθ.Width = 0.5625!
        '
        'rptTaniγe
        '
        Me.rptTaniγe.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniγe.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγe.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniγe.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγe.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniγe.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγe.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniγe.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγe.Height = 0.1875!
        Me.rptTaniγe.HyperLink = Nothing
        Me.rptTaniγe.Left = 5.0625!
        Me.rptTaniγe.Name = "rptTaniγe"
        Me.rptTaniγe.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniγe.Text = ""
        Me.rptTaniγe.Top = 2.71875!
        Me.rptTaniγe.Width = 0.5625!
        '
        'rptTaniγc
        '
        Me.rptTaniγc.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniγc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγc.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniγc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγc.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniγc.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγc.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniγc.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγc.Height = 0.1875!
        Me.rptTaniγc.HyperLink = Nothing
        Me.rptTaniγc.Left = 5.0625!
        Me.rptTaniγc.Name = "rptTaniγc"
        Me.rptTaniγc.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniγc.Text = ""
        Me.rptTaniγc.Top = 3.03125!
        Me.rptTaniγc.Width = 0.5625!
        '
        'rptKajyuT
        '
        Me.rptKajyuT.Border.BottomColor = System.Drawing.Color.Black
        Me.rptKajyuT.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKajyuT.Border.LeftColor = System.Drawing.Color.Black
        Me.rptKajyuT.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKajyuT.Border.RightColor = System.Drawing.Color.Black
        Me.rptKajyuT.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKajyuT.Border.TopColor = System.Drawing.Color.Black
        Me.rptKajyuT.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKajyuT.Height = 0.1875!
        Me.rptKajyuT.HyperLink = Nothing
        Me.rptKajyuT.Left = 4.4375!
        Me.rptKajyuT.Name = "rptKajyuT"
        Me.rptKajyuT.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptKajyuT.Text = ""
        Me.rptKajyuT.Top = 3.677083!
        Me.rptKajyuT.Width = 0.625!
        '
        'rptTaniKajyuT
        '
        Me.rptTaniKajyuT.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniKajyuT.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniKajyuT.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniKajyuT.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniKajyuT.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniKajyuT.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniKajyuT.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniKajyuT.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniKajyuT.Height = 0.1875!
        Me.rptTaniKajyuT.HyperLink = Nothing
        Me.rptTaniKajyuT.Left = 5.0625!
        Me.rptTaniKajyuT.Name = "rptTaniKajyuT"
        Me.rptTaniKajyuT.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniKajyuT.Text = ""
        Me.rptTaniKajyuT.Top = 3.677083!
        Me.rptTaniKajyuT.Width = 0.5625!
        '
        'rptToriKaku
        '
        Me.rptToriKaku.Border.BottomColor = System.Drawing.Color.Black
        Me.rptToriKaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptToriKaku.Border.LeftColor = System.Drawing.Color.Black
        Me.rptToriKaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptToriKaku.Border.RightColor = System.Drawing.Color.Black
        Me.rptToriKaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptToriKaku.Border.TopColor = System.Drawing.Color.Black
        Me.rptToriKaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptToriKaku.Height = 0.1875!
        Me.rptToriKaku.HyperLink = Nothing
        Me.rptToriKaku.Left = 4.4375!
        Me.rptToriKaku.Name = "rptToriKaku"
        Me.rptToriKaku.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptToriKaku.Text = ""
        Me.rptToriKaku.Top = 3.989583!
        Me.rptToriKaku.Width = 0.625!
        '
        'rptTaniTorikaku
        '
        Me.rptTaniTorikaku.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniTorikaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniTorikaku.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniTorikaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniTorikaku.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniTorikaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniTorikaku.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniTorikaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniTorikaku.Height = 0.1875!
        Me.rptTaniTorikaku.HyperLink = Nothing
        Me.rptTaniTorikaku.Left = 5.0625!
        Me.rptTaniTorikaku.Name = "rptTaniTorikaku"
        Me.rptTaniTorikaku.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniTorikaku.Text = ""
        Me.rptTaniTorikaku.Top = 3.989583!
        Me.rptTaniTorikaku.Width = 0.5625!
        '
        'Label26
        '
        Me.Label26.Border.BottomColor = System.Drawing.Color.Black
        Me.Label26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.LeftColor = System.Drawing.Color.Black
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.RightColor = System.Drawing.Color.Black
        Me.Label26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.TopColor = System.Drawing.Color.Black
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Height = 0.1875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.5104167!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label26.Text = "2.引揚力に対する検討"
        Me.Label26.Top = 9.291667!
        Me.Label26.Width = 1.5625!
        '
        'Label27
        '
        Me.Label27.Border.BottomColor = System.Drawing.Color.Black
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.LeftColor = System.Drawing.Color.Black
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.RightColor = System.Drawing.Color.Black
        Me.Label27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.TopColor = System.Drawing.Color.Black
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.65625!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label27.Text = "コンクリートブロック総重量　：　Wc (t)"
        Me.Label27.Top = 9.541667!
        Me.Label27.Width = 3.291667!
        '
        'WcShiki_chng
        '
        Me.WcShiki_chng.Border.BottomColor = System.Drawing.Color.Black
        Me.WcShiki_chng.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WcShiki_chng.Border.LeftColor = System.Drawing.Color.Black
        Me.WcShiki_chng.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WcShiki_chng.Border.RightColor = System.Drawing.Color.Black
        Me.WcShiki_chng.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WcShiki_chng.Border.TopColor = System.Drawing.Color.Black
        Me.WcShiki_chng.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WcShiki_chng.Height = 0.1875!
        Me.WcShiki_chng.HyperLink = Nothing
        Me.WcShiki_chng.Left = 0.90625!
        Me.WcShiki_chng.Name = "WcShiki_chng"
        Me.WcShiki_chng.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.WcShiki_chng.Text = "Wｃ = γc ・ B1 ・ B2 ・ t"
        Me.WcShiki_chng.Top = 9.822917!
        Me.WcShiki_chng.Width = 1.916667!
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.Black
        Me.Label30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Border.LeftColor = System.Drawing.Color.Black
        Me.Label30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Border.RightColor = System.Drawing.Color.Black
        Me.Label30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Border.TopColor = System.Drawing.Color.Black
        Me.Label30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Height = 0.1875!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.65625!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label30.Text = "コンクリートブロック上面の土の総重量　：　We (t)"
        Me.Label30.Top = 10.38542!
        Me.Label30.Width = 3.635417!
        '
        'WeShiki
        '
        Me.WeShiki.Border.BottomColor = System.Drawing.Color.Black
        Me.WeShiki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WeShiki.Border.LeftColor = System.Drawing.Color.Black
        Me.WeShiki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WeShiki.Border.RightColor = System.Drawing.Color.Black
        Me.WeShiki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WeShiki.Border.TopColor = System.Drawing.Color.Black
        Me.WeShiki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.WeShiki.Height = 0.1875!
        Me.WeShiki.HyperLink = Nothing
        Me.WeShiki.Left = 0.90625!
        Me.WeShiki.Name = "WeShiki"
        Me.WeShiki.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.WeShiki.Text = "We = γe ・ B1 ・ B2 ・ h2 ="
        Me.WeShiki.Top = 11.0!
        Me.WeShiki.Width = 5.71875!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.Black
        Me.Label32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Border.LeftColor = System.Drawing.Color.Black
        Me.Label32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Border.RightColor = System.Drawing.Color.Black
        Me.Label32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Border.TopColor = System.Drawing.Color.Black
        Me.Label32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Height = 0.1875!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.65625!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label32.Text = "コンクリートブロックの周面抵抗 ： R1"
        Me.Label32.Top = 11.27084!
        Me.Label32.Width = 2.625!
        '
        'rptTaniR1
        '
        Me.rptTaniR1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniR1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniR1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniR1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniR1.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniR1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniR1.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniR1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniR1.Height = 0.1875!
        Me.rptTaniR1.HyperLink = Nothing
        Me.rptTaniR1.Left = 3.28125!
        Me.rptTaniR1.Name = "rptTaniR1"
        Me.rptTaniR1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptTaniR1.Text = ""
        Me.rptTaniR1.Top = 11.27084!
        Me.rptTaniR1.Width = 0.6875!
        '
        'Label33
        '
        Me.Label33.Border.BottomColor = System.Drawing.Color.Black
        Me.Label33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.LeftColor = System.Drawing.Color.Black
        Me.Label33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
