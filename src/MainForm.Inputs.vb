' Each input field gets a help text in rtxtMessage when it gains focus. When the field is left,
' its entry is range-checked and reformatted to a fixed number of decimals. Every GotFocus handler
' fills the shared line array and lineCnt from index 0 and prints it, and many of them turn a
' label on the side or front drawing blue. The matching Leave handler turns that label black
' again. The kgf and kN radio buttons pick which range and decimal format apply to the ground and
' load fields. The t and h1 fields bound each other, and a failed check on either clears h2.
' MainForm_Load sets the unit system from saved settings and fills the soil list.
' cmbTsutiSyurui_SelectedIndexChanged then uses that list's index to fill in reference soil
' values.
Imports Gslsn08.Sys

Partial Public Class MainForm
    
    '++++++++++++++++++++++++++++++++++++++++
    '寸法説明
    '++++++++++++++++++++++++++++++++++++++++
    Private Sub txtB1Sunpou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB1Sunpou.GotFocus
        ' The help is built in the shared line array, with lineCnt left on the last filled index
        ' so the loop prints entries 0 to lineCnt. Every GotFocus handler rewrites from index 0,
        ' so the shown text holds only this field's lines. Here it is four lines: title, blank,
        ' instruction and range.
        lineCnt = 0
        line(lineCnt) = "　<<寸法 B1>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　側面図 (B1) を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 0.10～30.00】"
        ' An empty entry becomes a single space before printing. Index 0 replaces the box's whole
        ' text. Later indexes are appended, each with a newline, except an index equal to MAXLINE,
        ' which is appended without one.
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        ' Blue marks the B1 dimension on the side view while it is edited. txtB1Sunpou_LostFocus
        ' sets it back to black.
        SokumenB1.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Same layout as the B1 help. The range shown matches the 0.10 to 30.00 check in
    ''' txtB2Sunpou_LostFocus.
    ''' </summary>
    Private Sub txtB2Sunpou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB2Sunpou.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<寸法 B2>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　正面図 (B2) を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 0.10～30.00】"
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        SyoumenB2.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' The help for t shows an upper limit that depends on the current h1 text.
    ''' </summary>
    Private Sub txtTSunpou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSunpou.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<寸法 t>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　正面図 (t) を入力"
        lineCnt = lineCnt + 1
        ' With h1 empty, the fixed limit 5.00 is shown. Otherwise h1 is shown to two places, so an
        ' h1 of "3.456" gives "0.10 ～3.46". The h1 text must convert with CDec here.
        If txtH1Sunpou.Text = "" Then
            line(lineCnt) = "　【入力可能範囲 0.10～5.00】"
        Else
            line(lineCnt) = "　【入力可能範囲 0.10 ～" & Format(CDec(txtH1Sunpou.Text), "#0.00") & "】"
        End If
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        SyoumenSt.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' The help for h1 shows a lower limit that depends on the current t text, mirroring the t help
    ''' above.
    ''' </summary>
    Private Sub txtH1Sunpou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH1Sunpou.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<寸法 h1>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　側面図 (h1) を入力"
        lineCnt = lineCnt + 1
        ' With t filled in, the range starts at t. For example, a t of "0.8" is shown as
        ' "0.80～6.00", the same bounds txtH1Sunpou_LostFocus applies.
        If txtTSunpou.Text <> "" Then
            line(lineCnt) = "　【入力可能範囲 " & Format(CDec(txtTSunpou.Text), "#0.00") & "～6.00】"
        Else
            line(lineCnt) = "　【入力可能範囲 0.10～6.00】"
        End If
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        SokumenH1.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' The help for h2 has three lines and no range, since h2 is only displayed. Its Leave handler
    ''' runs the character check alone.
    ''' </summary>
    Private Sub txtH2Sunpou_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH2Sunpou.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<寸法 h2>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　正面図 (h2) が表示(自動計算)"
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        SyoumenH2.ForeColor = Color.Blue
    End Sub


    Private Sub txtSenAddWeight_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenAddWeight.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<支線に加わる荷重>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　支線に加わる荷重を入力"
        lineCnt = lineCnt + 1
        ' The range line depends on the unit radio, so switching units changes what the next focus
        ' shows.
        If rdoKgf.Checked Then
            ' kgf loads are whole numbers and kN loads carry two decimals, matching
            ' txtSenAddWeight_LostFocus.
            line(lineCnt) = "  【入力可能範囲  100～99999】"
        ElseIf rdoKn.Checked Then
            line(lineCnt) = "　【入力可能範囲 1.00～999.00】"
        End If
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        ' T appears on both the front and side views, so both labels are highlighted, and both are
        ' reset in txtSenAddWeight_LostFocus.
        SokumenT.ForeColor = Color.Blue
        SyoumenT.ForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' The 1 to 89 range shown matches the check in txtSenKaku_LostFocus.
    ''' </summary>
    Private Sub txtSenKaku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenKaku.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<支線の取り付角度>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　側面図 (θ) を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1～89】"
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
        Sokumenθ.ForeColor = Color.Blue
    End Sub


    ''' <summary>
    ''' This help has five lines, the last giving the reference value 2. No drawing label is
    ''' highlighted, and the Leave handler changes no colour.
    ''' </summary>
    Private Sub txtAnzen1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzen1.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<引揚力必要安全率>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　引揚力必要安全率を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1.0～10.0】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　参考値: 2"
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same five-line layout as the txtAnzen1 help, with the same range and reference value.
    ''' </summary>
    Private Sub txtAnzen2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzen2.GotFocus
        lineCnt = 0
        line(lineCnt) = "　<<水平力必要安全率>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　水平力必要安全率を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1.0～10.0】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　参考値: 2"
        For i As Integer = 0 To lineCnt
            If line(i) = "" Then line(i) = " "
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = Me.MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i <> Me.MAXLINE AndAlso i <> 0 Then
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If
        Next
    End Sub


    '++++++++++++++++++++++++++++++++++++++++
    '寸法入力チェック
    '++++++++++++++++++++++++++++++++++++++++
    Private Sub txtTsuchinenM_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuchinenM.Leave
        ' InputMojiCheck runs first, and a False result skips both the range check and the
        ' reformat. In kgf mode the range is 0 to 30.000, with the value MathSn.MyRoundDown
        ' returns for three places. In kN mode the range is 0 to 300.00 with two places.
        If InputMojiCheck(txtTsuchinenM) = False Then Exit Sub
        If rdoKgf.Checked Then
            If Check.CheckValueScope(txtTsuchinenM, "0", "30.000", False, True) = True Then
                ' An empty field is left empty: formatting is skipped, so it is never turned into
                ' "0.000".
                If txtTsuchinenM.Text = "" Then Exit Sub
                ' "###0.000" always prints at least one integer digit and exactly three decimals,
                ' so a value of 0.5 is shown as "0.500".
                txtTsuchinenM.Text = Format(MathSn.MyRoundDown(txtTsuchinenM.Text, 3, False, ""), "###0.000")
            End If
        Else
            If Check.CheckValueScope(txtTsuchinenM, "0", "300.00", False, True) = True Then
                If txtTsuchinenM.Text = "" Then Exit Sub
                txtTsuchinenM.Text = Format(MathSn.MyRoundDown(txtTsuchinenM.Text, 2, False, ""), "##0.00")
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same rule as txtTsuchinenM: three decimals in kgf mode and two in kN mode, within the same
    ''' two ranges.
    ''' </summary>
    Private Sub txtTsuchinenG_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuchinenG.Leave
        If InputMojiCheck(txtTsuchinenG) = False Then Exit Sub
        If rdoKgf.Checked Then
            If Check.CheckValueScope(txtTsuchinenG, "0", "30.000", False, True) = True Then
                If txtTsuchinenG.Text = "" Then Exit Sub
                txtTsuchinenG.Text = Format(MathSn.MyRoundDown(txtTsuchinenG.Text, 3, False, ""), "##0.000")
            End If
        Else
            If Check.CheckValueScope(txtTsuchinenG, "0", "300.00", False, True) = True Then
                If txtTsuchinenG.Text = "" Then Exit Sub
                txtTsuchinenG.Text = Format(MathSn.MyRoundDown(txtTsuchinenG.Text, 2, False, ""), "##0.00")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The angle is kept as whole degrees from 0 to 60. The "##0" format rounds the Decimal, so
    ''' 32.6 is shown as "33".
    ''' </summary>
    Private Sub txtTsuMkaku_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuMkaku.Leave
        If InputMojiCheck(txtTsuMkaku) = False Then Exit Sub
        If Check.CheckValueScope(txtTsuMkaku, "0", "60", False, True) = True Then
            If txtTsuMkaku.Text = "" Then Exit Sub
            txtTsuMkaku.Text = Format(CDec(txtTsuMkaku.Text), "##0")
        End If
    End Sub

    ''' <summary>
    ''' Unit weight uses the same 0.100 to 3.000 range and three decimals whichever unit radio is
    ''' checked.
    ''' </summary>
    Private Sub txtTsuWeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuWeight.Leave
        If InputMojiCheck(txtTsuWeight) = False Then Exit Sub
        If Check.CheckValueScope(txtTsuWeight, "0.100", "3.000", False, True) = True Then
            If txtTsuWeight.Text = "" Then Exit Sub
            txtTsuWeight.Text = Format(MathSn.MyRoundDown(txtTsuWeight.Text, 3, False, ""), "##0.000")
        End If
    End Sub

    ''' <summary>
    ''' Checked exactly like txtTsuWeight: 0.100 to 3.000, three decimals.
    ''' </summary>
    Private Sub txtConTaniWeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConTaniWeight.Leave
        If InputMojiCheck(txtConTaniWeight) = False Then Exit Sub
        If Check.CheckValueScope(txtConTaniWeight, "0.100", "3.000", False, True) = True Then
            If txtConTaniWeight.Text = "" Then Exit Sub
            txtConTaniWeight.Text = Format(MathSn.MyRoundDown(txtConTaniWeight.Text, 3, False, ""), "##0.000")
        End If
    End Sub

    ''' <summary>
    ''' The labels are reset at the end whether or not the range check passes. Only a failed
    ''' InputMojiCheck leaves them blue, because it exits first.
    ''' </summary>
    Private Sub txtSenAddWeight_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenAddWeight.Leave
        If InputMojiCheck(txtSenAddWeight) = False Then Exit Sub
        If rdoKgf.Checked Then
            ' In kgf mode the check's result is not used and the text is not reformatted, so an
            ' accepted entry keeps the digits as typed.
            Check.CheckValueScope(txtSenAddWeight, "100", "99999", False, True)
        Else
            If Check.CheckValueScope(txtSenAddWeight, "1.00", "999.00", False, True) = True Then
                If txtSenAddWeight.Text = "" Then Exit Sub
                txtSenAddWeight.Text = Format(MathSn.MyRoundDown(txtSenAddWeight.Text, 2, False, ""), "##0.00")
            End If
        End If
        SyoumenT.ForeColor = Color.Black
        SokumenT.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The mounting angle is kept between 1 and 89 whole degrees. "##0" rounds a decimal entry to
    ''' the nearest degree.
    ''' </summary>
    Private Sub txtSenKaku_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSenKaku.Leave
        If InputMojiCheck(txtSenKaku) = False Then Exit Sub
        If Check.CheckValueScope(txtSenKaku, "1", "89", False, True) = True Then
            If txtSenKaku.Text = "" Then Exit Sub
            txtSenKaku.Text = Format(CDec(txtSenKaku.Text), "##0")
        End If
        Sokumenθ.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The B1 and B2 checks match their help ranges: 0.10 to 30.00, two decimals.
    ''' </summary>
    Private Sub txtB1Sunpou_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB1Sunpou.Leave
        If InputMojiCheck(txtB1Sunpou) = False Then Exit Sub
        If Check.CheckValueScope(txtB1Sunpou, "0.10", "30.00", False, True) = True Then
            If txtB1Sunpou.Text = "" Then Exit Sub
            txtB1Sunpou.Text = Format(MathSn.MyRoundDown(txtB1Sunpou.Text, 2, False, ""), "##0.00")
        End If
        SokumenB1.ForeColor = Color.Black
    End Sub

    Private Sub txtB2Sunpou_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB2Sunpou.Leave
        If InputMojiCheck(txtB2Sunpou) = False Then Exit Sub
        If Check.CheckValueScope(txtB2Sunpou, "0.10", "30.00", False, True) = True Then
            If txtB2Sunpou.Text = "" Then Exit Sub
            txtB2Sunpou.Text = Format(MathSn.MyRoundDown(txtB2Sunpou.Text, 2, False, ""), "##0.00")
        End If
        SyoumenB2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' While h1 is empty, t is checked against the fixed range 0.10 to 5.00. A failed check in
    ''' either branch clears h2, so h2 shows nothing while t is out of range.
    ''' </summary>
    Private Sub txtTSunpou_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTSunpou.Leave
        If InputMojiCheck(txtTSunpou) = False Then Exit Sub
        If txtH1Sunpou.Text = "" Then
            If Check.CheckValueScope(txtTSunpou, "0.10", "5.00", False, True) = True Then
                If txtTSunpou.Text = "" Then Exit Sub
                txtTSunpou.Text = Format(MathSn.MyRoundDown(txtTSunpou.Text, 2, False, ""), "##0.00")
            Else
                txtH2Sunpou.Text = ""
            End If
        Else
            ' With h1 given, the upper bound is h1 to two places (at most 5.00), as the focus help
            ' shows. When the focus moves on into h1, h1's own check refuses an h1 below t instead:
            ' checking on both sides would send the focus back and forth without end.
            If Check.CheckValueScope(txtTSunpou, "0.10", If(Me.ActiveControl Is txtH1Sunpou, "5.00", Format(Math.Min(CDec(txtH1Sunpou.Text), 5D), "#0.00")), False, True) = True Then
                If txtTSunpou.Text = "" Then Exit Sub
                txtTSunpou.Text = Format(MathSn.MyRoundDown(txtTSunpou.Text, 2, False, ""), "##0.00")
            Else
                txtH2Sunpou.Text = ""
            End If
        End If
        SyoumenSt.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' h1 must lie between t and 6.00. As with t, a failed check clears h2.
    ''' </summary>
    Private Sub txtH1Sunpou_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH1Sunpou.Leave
        If InputMojiCheck(txtH1Sunpou) = False Then Exit Sub
        If txtTSunpou.Text = "" Then
            If Check.CheckValueScope(txtH1Sunpou, "0.10", "6.00", False, True) = True Then
                If txtH1Sunpou.Text = "" Then Exit Sub
                txtH1Sunpou.Text = Format(MathSn.MyRoundDown(txtH1Sunpou.Text, 2, False, ""), "##0.00")
            Else
                txtH2Sunpou.Text = ""
            End If
        Else
            ' The lower bound is t to two places, so a t of "1.25" requires h1 from 1.25 to 6.00.
            ' This check applies wherever the focus goes next.
            If Check.CheckValueScope(txtH1Sunpou, Format(CDec(txtTSunpou.Text), "#0.00"), "6.00", False, True) = True Then
                If txtH1Sunpou.Text = "" Then Exit Sub
                txtH1Sunpou.Text = Format(MathSn.MyRoundDown(txtH1Sunpou.Text, 2, False, ""), "##0.00")
            Else
                txtH2Sunpou.Text = ""
            End If
        End If
        SokumenH1.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' h2 gets no range check or reformat here, only the character check and the label reset.
    ''' </summary>
    Private Sub txtH2Sunpou_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH2Sunpou.Leave
        If InputMojiCheck(txtH2Sunpou) = False Then Exit Sub
        SyoumenH2.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Both safety factors are kept between 1.0 and 10.0, with one decimal.
    ''' </summary>
    Private Sub txtAnzen1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzen1.Leave
        If InputMojiCheck(txtAnzen1) = False Then Exit Sub
        If Check.CheckValueScope(txtAnzen1, "1.0", "10.0", False, True) = True Then
            If txtAnzen1.Text = "" Then Exit Sub
            txtAnzen1.Text = Format(MathSn.MyRoundDown(txtAnzen1.Text, 1, False, ""), "##0.0")
        End If
    End Sub

    ''' <summary>
    ''' Checked exactly like txtAnzen1.
    ''' </summary>
    Private Sub txtAnzen2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAnzen2.Leave
        If InputMojiCheck(txtAnzen2) = False Then Exit Sub
        If Check.CheckValueScope(txtAnzen2, "1.0", "10.0", False, True) = True Then
            If txtAnzen2.Text = "" Then Exit Sub
            txtAnzen2.Text = Format(MathSn.MyRoundDown(txtAnzen2.Text, 1, False, ""), "##0.0")
        End If
    End Sub


    ''' <summary>
    ''' flag is set True while the settings are applied and the list is filled, and set back to
    ''' False at the end of Load.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        flag = True
        Me.Icon = My.Resources.icon

        tsmSankouRendou.Checked = My.Settings.SankouchiRendou
        tsmAutoSaveSetting.Checked = My.Settings.AutoSave
        ' A True tsmTaniTrans setting means kN. The menu text then names the system it would
        ' switch to, kgf. Each radio's Tag holds a Boolean copy of its starting checked state.
        If My.Settings.tsmTaniTrans = True Then
            tsmTaniTrans.Text = "MKS単位系 [ kgf ]に切替"
            rdoKn.Checked = True
            rdoKn.Tag = True
            rdoKgf.Tag = False
        Else
            tsmTaniTrans.Text = "SI単位系 [ kN ]に切替"
            rdoKgf.Checked = True
            rdoKgf.Tag = True
            rdoKn.Tag = False
        End If

        ' The branch above always checks exactly one radio, so one of these two label sets is
        ' always applied.
        If rdoKgf.Checked Then
            lblUnitMNen.Text = "[tf/m  ]"
            lblUnitGNen.Text = "[tf/m  ]"
            lblUnitT.Text = "[kgf]"
            SyoumenT.Text = "T(kgf)"
            SokumenT.Text = "T(kgf)"

        ElseIf rdoKn.Checked Then
            lblUnitMNen.Text = "[kN/m  ]"
            lblUnitGNen.Text = "[kN/m  ]"
            lblUnitT.Text = "[kN]"
            SyoumenT.Text = "T(kN)"
            SokumenT.Text = "T(kN)"

        End If

        cmbTsutiSyurui.ContextMenu = New ContextMenu() '右クリックメニュー無効
        ' The item order is relied on by cmbTsutiSyurui_SelectedIndexChanged. Index 0 is the empty
        ' choice, 1 to 5 are the sandy soils and 6 to 10 are the clay soils.
        With cmbTsutiSyurui.Items
            .Add("")
            .Add(" (砂質土) ごくゆるい")
            .Add(" (砂質土) ゆるい")
            .Add(" (砂質土) 締った")
            .Add(" (砂質土) 密な")
            .Add(" (砂質土) ごく密な")

            .Add(" (粘性土) 特に柔らか")
            .Add(" (粘性土) 柔らかい")
            .Add(" (粘性土) 中位の")
            .Add(" (粘性土) 堅い")
            .Add(" (粘性土) 非常に堅い")
        End With

        flag = False
    End Sub

    ''' <summary>
    ''' Nothing happens unless the reference-value link menu item is checked. The three fields are
    ''' cleared first, so switching between a sandy and a clay choice leaves no value from the other
    ''' kind behind.
    ''' </summary>
    Private Sub cmbTsutiSyurui_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTsutiSyurui.SelectedIndexChanged
        If tsmSankouRendou.Checked = False Then Exit Sub
        txtTsuWeight.Text = ""
        txtTsuMkaku.Text = ""
        txtTsuchinenM.Text = ""
        ' Index 0 leaves all three fields empty. Sandy soils fill weight and angle, and clay soils
        ' fill weight and txtTsuchinenM. Setting Text here does not raise the Leave checks.
        Select Case cmbTsutiSyurui.SelectedIndex
            Case 0
                'none
            Case 1
                ' Weight and angle are the same strings in both unit modes. Weight rises by 0.100
                ' and angle by 5 degrees for each sandy step.
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.500"
                    txtTsuMkaku.Text = "25"
                Else
                    txtTsuWeight.Text = "1.500"
                    txtTsuMkaku.Text = "25"
                End If
            Case 2
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.600"
                    txtTsuMkaku.Text = "30"
                Else
                    txtTsuWeight.Text = "1.600"
                    txtTsuMkaku.Text = "30"
                End If
            Case 3
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.700"
                    txtTsuMkaku.Text = "35"
                Else
                    txtTsuWeight.Text = "1.700"
                    txtTsuMkaku.Text = "35"
                End If
            Case 4
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.800"
                    txtTsuMkaku.Text = "40"
                Else
                    txtTsuWeight.Text = "1.800"
                    txtTsuMkaku.Text = "40"
                End If
            Case 5
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.900"
                    txtTsuMkaku.Text = "45"
                Else
                    txtTsuWeight.Text = "1.900"
                    txtTsuMkaku.Text = "45"
                End If
            ' For the clay soils, the kN value is the kgf-mode value times 9.80665, to two places.
            ' So 1.000 gives 9.81, 2.500 gives 24.52, 5.000 gives 49.03 and 10.000 gives 98.07.
            Case 6
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.500"
                    txtTsuchinenM.Text = "1.000"
                Else
                    txtTsuWeight.Text = "1.500"
                    txtTsuchinenM.Text = "9.81"
                End If
            Case 7
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.550"
                    txtTsuchinenM.Text = "1.000"
                Else
                    txtTsuWeight.Text = "1.550"
                    txtTsuchinenM.Text = "9.81"
                End If
            Case 8
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.600"
                    txtTsuchinenM.Text = "2.500"
                Else
                    txtTsuWeight.Text = "1.600"
                    txtTsuchinenM.Text = "24.52"
                End If
            Case 9
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.650"
                    txtTsuchinenM.Text = "5.000"
                Else
                    txtTsuWeight.Text = "1.650"
                    txtTsuchinenM.Text = "49.03"
                End If
            ' The largest clay entries, 10.000 and 98.07, stay inside the 30.000 and 300.00 limits
            ' that txtTsuchinenM_LostFocus applies in each mode.
            Case 10
                If rdoKgf.Checked Then
                    txtTsuWeight.Text = "1.700"
                    txtTsuchinenM.Text = "10.000"
                Else
                    txtTsuWeight.Text = "1.700"
                    txtTsuchinenM.Text = "98.07"
                End If
        End Select

    End Sub

End Class
