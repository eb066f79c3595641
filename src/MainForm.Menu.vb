Partial Public Class MainForm

#Region "終了"
    ''' <summary>
    ''' Runs the main window's buttons and menus: closing with an optional settings save, switching
    ''' between kgf and kN, clearing and clipboard editing, the unit calculator and the help boxes.
    ''' Every unit switch, from either radio button or the menu item, goes through ChangeTani.
    ''' ChangeTani converts the cohesion and load boxes first and relabels only after all of them
    ''' converted. The radio buttons' Tags, kept equal to Checked, record the unit in force.
    ''' Settings reach disk only through SaveSetting, on request or at close when auto save is
    ''' checked.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click, tsmExit.Click
        Me.Close()
    End Sub

    '設定の自動保存
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If tsmAutoSaveSetting.Checked Then SaveSetting()
    End Sub
#End Region

#Region "単位の切替"
    Private Sub rdoKgf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.Click
        ChangeTani(False)
    End Sub

    Private Sub rdoKn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.Click
        ChangeTani(True)
    End Sub

    Private Sub tsmTaniTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmTaniTrans.Click
        ' The menu item asks for the unit opposite the one in force, read from rdoKn's Tag rather
        ' than from Checked.
        ChangeTani(Not CBool(rdoKn.Tag))
    End Sub

    ''' <summary>
    ''' Switches the input unit: converts C1, C2 (tf/m² ⇔ kN/m²) and T (kgf ⇔ kN) and relabels the
    ''' units as MainForm_Load does. The unit already in force (Tag True) changes nothing.
    ''' </summary>
    Private Sub ChangeTani(ByVal toKn As Boolean)
        ' A radio button's Click can arrive when that unit is already active, so the target's Tag
        ' ends the call and values are never converted twice.
        If CBool(If(toKn, rdoKn.Tag, rdoKgf.Tag)) Then Exit Sub

        ' Held True while the boxes are rewritten; Finally clears it on success and failure alike.
        _FlagTaniChangeing = True
        Try
            For Each box As TextBox In New TextBox() {txtTsuchinenM, txtTsuchinenG}
                If box.Text = "" Then Continue For
                If toKn Then
                    ' One tf/m² is 9.80665 kN/m². 2.500 becomes 24.516625, shown as 24.52; back,
                    ' 24.52 / 9.80665 is 2.50034, shown as 2.500.
                    box.Text = Format(Math.Round(CDec(box.Text) * 9.80665D, 2, MidpointRounding.AwayFromZero), "##0.00")
                Else
                    box.Text = Format(Math.Round(CDec(box.Text) / 9.80665D, 3, MidpointRounding.AwayFromZero), "##0.000")
                End If
            Next
            If txtSenAddWeight.Text <> "" Then
                If toKn Then
                    ' Kgf to kN also divides by 1000: 1000 kgf gives 9.80665, shown as 9.81. The
                    ' reverse rounds to whole kgf, so 9.81 returns as 1000.
                    txtSenAddWeight.Text = Format(Math.Round(CDec(txtSenAddWeight.Text) * 9.80665D / 1000, 2, MidpointRounding.AwayFromZero), "##0.00")
                Else
                    txtSenAddWeight.Text = Format(Math.Round(CDec(txtSenAddWeight.Text) * 1000 / 9.80665D, 0, MidpointRounding.AwayFromZero), "####0")
                End If
            End If
        Catch ex As Exception
            ' CDec throws on text that is not a number. The radio buttons are set back from the
            ' Tags, and the unit labels keep the old unit.
            MsgBox("単位を変換できません。入力データを確認して下さい。", MsgBoxStyle.Exclamation)
            rdoKn.Checked = CBool(rdoKn.Tag)
            rdoKgf.Checked = CBool(rdoKgf.Tag)
            Exit Sub
        Finally
            _FlagTaniChangeing = False
        End Try

        ' Reached only when every box converted. Checked and Tag are set together so they keep
        ' agreeing.
        rdoKn.Checked = toKn
        rdoKgf.Checked = Not toKn
        rdoKn.Tag = toKn
        rdoKgf.Tag = Not toKn
        If toKn Then
            tsmTaniTrans.Text = "MKS単位系 [ kgf ]に切替"
            lblUnitMNen.Text = "[kN/m  ]"
            lblUnitGNen.Text = "[kN/m  ]"
            lblUnitT.Text = "[kN]"
            SyoumenT.Text = "T(kN)"
            SokumenT.Text = "T(kN)"
        Else
            tsmTaniTrans.Text = "SI単位系 [ kN ]に切替"
            lblUnitMNen.Text = "[tf/m  ]"
            lblUnitGNen.Text = "[tf/m  ]"
            lblUnitT.Text = "[kgf]"
            SyoumenT.Text = "T(kgf)"
            SokumenT.Text = "T(kgf)"
        End If
    End Sub

    Private Sub rdoKgf_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoKgf.Enter, rdoKn.Enter
        ' Shared help for both radio buttons. Like the GotFocus help, it replaces the whole pane
        ' text.
        Dim msg As String = "　<<入力単位の切替>>" + System.Environment.NewLine + System.Environment.NewLine
        msg = msg + "　入力単位を選択" + System.Environment.NewLine
        msg = msg + "　" + MSGKGF + " : C1, C2 [tf/㎡]  T [kgf]" + System.Environment.NewLine
        msg = msg + "　" + MSGKN + " : C1, C2 [kN/㎡]  T [kN]"

        rtxtMessage.Text = msg
    End Sub
#End Region

#Region "編集"
    Private Sub tsmAllInputClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAllInputClear.Click
        For Each box As TextBox In InputBoxes()
            box.Text = ""
        Next
        ' Index 0 is the blank soil entry. When the index changes and reference filling is on, the
        ' selection handler clears its boxes and fills nothing.
        cmbTsutiSyurui.SelectedIndex = 0
    End Sub

    Private Sub tsmStrCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStrCut.Click
        ' Acts on whichever text box has the focus, the message pane included; other focused
        ' controls are ignored.
        If TypeOf ActiveControl Is TextBoxBase Then DirectCast(ActiveControl, TextBoxBase).Cut()
    End Sub

    Private Sub tsmStrCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStrCopy.Click
        If TypeOf ActiveControl Is TextBoxBase Then DirectCast(ActiveControl, TextBoxBase).Copy()
    End Sub

    Private Sub tsmStrPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmStrPaste.Click
        If TypeOf ActiveControl Is TextBoxBase Then DirectCast(ActiveControl, TextBoxBase).Paste()
    End Sub
#End Region

#Region "ツール"
    Private Sub tsmTaniTransCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmTaniTransCalc.Click
        '単位変換電卓 (its FormClosing turns the item back on)
        tsmTaniTransCalc.Enabled = False
        Dim dlg As New dlgTaniChange
        dlg.Show(Me)
    End Sub

    Private Sub tsmSaveSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSaveSetting.Click
        SaveSetting()
    End Sub

    ''' <summary>Stores the unit (True for kN) and the two menu checks in My.Settings and saves them.</summary>
    Private Sub SaveSetting()
        ' True means kN, the meaning MainForm_Load gives this setting when it restores the unit.
        My.Settings.tsmTaniTrans = rdoKn.Checked
        My.Settings.SankouchiRendou = tsmSankouRendou.Checked
        My.Settings.AutoSave = tsmAutoSaveSetting.Checked
        My.Settings.Save()
    End Sub
#End Region

#Region "ヘルプ"
    ''' <summary>地盤の諸元表: the reference values that choosing a soil type fills in.</summary>
    Private Sub tsmJibanSyogen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmJibanSyogen.Click
        ' Entry i - 1 belongs to combo item i, in the list order built in MainForm_Load. Each
        ' value matches what the selection handler fills in, with the kN cohesion in brackets.
        Dim values() As String = {"1.500      25", "1.600      30", "1.700      35", "1.800      40", "1.900      45",
                                  "1.500            1.000 (9.81)", "1.550            1.000 (9.81)", "1.600            2.500 (24.52)",
                                  "1.650            5.000 (49.03)", "1.700           10.000 (98.07)"}
        Dim msg As String = "土の種類                γe[t/㎥]  φ[°]  C1[tf/㎡] ([kN/㎡])" + System.Environment.NewLine
        For i As Integer = 1 To 10
            msg = msg + cmbTsutiSyurui.Items(i).ToString() + "    " + values(i - 1) + System.Environment.NewLine
        Next
        MsgBox(msg, MsgBoxStyle.Information, "地盤の諸元表")
    End Sub

    Private Sub tsmVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVersion.Click
        MsgBox(My.Application.Info.Title + System.Environment.NewLine + "Version " + My.Application.Info.Version.ToString(), MsgBoxStyle.Information, "バージョン情報")
    End Sub
#End Region

End Class
