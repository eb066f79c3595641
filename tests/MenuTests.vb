Imports ConcreteBlock

''' <summary>The main window's menu items, buttons and unit buttons.</summary>
<Collection("UI")>
Public Class MenuTests

    ''' <summary>
    ''' Reads C1, C2 and T in one trip to the UI thread, in that order.
    ''' </summary>
    Private Shared Function Values(ByVal main As MainForm) As String()
        Return Ui.Get(Function() {Box(main, "txtTsuchinenM").Text, Box(main, "txtTsuchinenG").Text, Box(main, "txtSenAddWeight").Text})
    End Function

    ''' <summary>
    ''' Writes Text straight into the boxes without focusing them, so no leave check or reformatting
    ''' runs on these values.
    ''' </summary>
    Private Shared Sub SetValues(ByVal main As MainForm, ByVal c1 As String, ByVal c2 As String, ByVal t As String)
        Ui.Run(Sub()
                   Box(main, "txtTsuchinenM").Text = c1
                   Box(main, "txtTsuchinenG").Text = c2
                   Box(main, "txtSenAddWeight").Text = t
               End Sub)
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheMainWindow()
        ' The exit button and the exit menu item must each dispose the main window; a fresh window
        ' is opened for the second.
        Dim main = OpenMain()
        Ui.Run(Sub() Ui.Find(Of Button)(main, "btnExit").PerformClick())
        Assert.True(main.IsDisposed)
        main = OpenMain()
        Ui.Run(Sub() main.tsmExit.PerformClick())
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub UnitSwitch_ConvertsEachWayAndRelabels()
        DefaultSettings()
        Dim main = OpenMain()
        ' Starting in kgf, switching to kN multiplies each value by 9.80665 and keeps two
        ' decimals: 1.000 → 9.81, 2.500 → 24.52, and a T of 1000 kgf → 9.81 kN.
        SetValues(main, "1.000", "2.500", "1000")
        Ui.Run(Sub() main.rdoKn.PerformClick())
        Assert.Equal({"9.81", "24.52", "9.81"}, Values(main))
        Ui.Run(Sub()
                   Assert.Equal({"[kN/m  ]", "[kN]", "T(kN)", "T(kN)", "MKS単位系 [ kgf ]に切替"}, {main.lblUnitGNen.Text, main.lblUnitT.Text, main.SyoumenT.Text, main.SokumenT.Text, main.tsmTaniTrans.Text})
                   ' The unit buttons' Tag holds which unit is in force, True on the kN button.
                   Assert.Equal({True, False}, {CBool(main.rdoKn.Tag), CBool(main.rdoKgf.Tag)})
                   ' The menu item switches back to kgf and relabels the unit captions.
                   main.tsmTaniTrans.PerformClick()
                   Assert.True(main.rdoKgf.Checked)
                   Assert.Equal({"[tf/m  ]", "[kgf]", "T(kgf)", "SI単位系 [ kN ]に切替"}, {main.lblUnitMNen.Text, main.lblUnitT.Text, main.SyoumenT.Text, main.tsmTaniTrans.Text})
               End Sub)
        ' Converting back does not drift. 9.81 / 9.80665 ≈ 1.0003 and 24.52 / 9.80665 ≈ 2.5003
        ' show as 1.000 and 2.500 again, and 9.81 kN shows as 1000 kgf.
        Assert.Equal({"1.000", "2.500", "1000"}, Values(main))
        ' The menu item switches in both directions.
        Ui.Run(Sub() main.tsmTaniTrans.PerformClick())
        Assert.True(Ui.Get(Function() main.rdoKn.Checked))
    End Sub

    <Fact>
    Public Sub UnitSwitch_TheUnitInForceChangesNothing()
        DefaultSettings()
        Dim main = OpenMain()
        SetValues(main, "1.000", "2.500", "1000")
        ' Clicking the unit already in force must leave values and labels as they were, with no
        ' second conversion.
        Ui.Run(Sub() main.rdoKgf.PerformClick())
        Assert.Equal({"1.000", "2.500", "1000"}, Values(main))
        Assert.Equal("[kgf]", Ui.Get(Function() main.lblUnitT.Text))
    End Sub

    <Fact>
    Public Sub UnitSwitch_LeavesEmptyFieldsEmpty()
        DefaultSettings()
        Dim main = OpenMain()
        ' Empty fields stay empty while filled ones convert: 5.000 × 9.80665 ≈ 49.03.
        SetValues(main, "", "5.000", "")
        Ui.Run(Sub() main.rdoKn.PerformClick())
        Assert.Equal({"", "49.03", ""}, Values(main))
    End Sub

    <Fact>
    Public Sub UnitButtons_ShowTheirGuidance()
        Dim main = OpenMain()
        Ui.Run(Sub()
                   ' Focusing a unit button brings up guidance that names both unit systems.
                   main.rdoKn.Focus()
                   Assert.Contains("SI単位系 [ kN ]", Ui.Find(Of RichTextBox)(main, "rtxtMessage").Text)
                   Assert.Contains("MKS単位系 [ kgf ]", Ui.Find(Of RichTextBox)(main, "rtxtMessage").Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClearAll_EmptiesEveryInputAndTheSoilList()
        DefaultSettings()
        Dim main = OpenMain()
        Ui.Run(Sub()
                   ' Fills every good input and picks a soil, then clears through the menu. Each
                   ' field must end up empty and the soil list back on its blank first entry.
                   For Each kv In GoodKgf
                       Box(main, kv.Key).Text = kv.Value
                   Next
                   Ui.Find(Of ComboBox)(main, "cmbTsutiSyurui").SelectedIndex = 2
                   main.tsmAllInputClear.PerformClick()
                   Assert.All(GoodKgf.Keys, Sub(name) Assert.Equal("", Box(main, name).Text))
                   Assert.Equal(0, Ui.Find(Of ComboBox)(main, "cmbTsutiSyurui").SelectedIndex)
               End Sub)
    End Sub

    <Fact>
    Public Sub CutCopyPaste_WorkOnTheFocusedField()
        Dim main = OpenMain()
        Ui.Run(Sub()
                   ' Cut, copy and paste act on whichever box has focus, through the clipboard.
                   ' Text copied from B1 pastes into B2, and cutting empties B2 but keeps the text
                   ' on the clipboard for t.
                   Dim b1 = Box(main, "txtB1Sunpou"), b2 = Box(main, "txtB2Sunpou"), t = Box(main, "txtTSunpou")
                   b1.Text = "1.25"
                   b1.Focus()
                   b1.SelectAll()
                   main.tsmStrCopy.PerformClick()
                   b2.Focus()
                   main.tsmStrPaste.PerformClick()
                   Assert.Equal("1.25", b2.Text)
                   b2.SelectAll()
                   main.tsmStrCut.PerformClick()
                   Assert.Equal("", b2.Text)
                   t.Focus()
                   main.tsmStrPaste.PerformClick()
                   Assert.Equal("1.25", t.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub Calculator_ConvertsEachWayAndIsGreyedWhileOpen()
        Dim main = OpenMain()
        Ui.Run(Sub()
                   ' The calculator opens modeless, so it is found among the open forms with no
                   ' answer needed. Its menu item stays greyed until the calculator closes.
                   main.tsmTaniTransCalc.PerformClick()
                   Assert.False(main.tsmTaniTransCalc.Enabled)
                   Dim calc = Application.OpenForms.OfType(Of dlgTaniChange)().Single()
                   ' The calculator must open wholly inside the screen's working area; its bounds
                   ' serve as the failure message.
                   Assert.True(Screen.FromControl(calc).WorkingArea.Contains(calc.Bounds), calc.Bounds.ToString())
                   calc.txtVal1.Text = "98.0665"
                   calc.cmb1.SelectedIndex = 1
                   calc.txtVal2.Text = "10"
                   calc.cmb2.SelectedIndex = 2
                   calc.txtVal3.Text = "3"
                   calc.btnDo.PerformClick()
                   ' Each row converts its value from the unit chosen in its own list. 98.0665 in
                   ' row one gives 10000, and 10 in row two gives 98.06650. Row three, whose list
                   ' is left as it opened, gives an empty result.
                   Assert.Equal({"10000", "98.06650", ""}, {calc.txtChange1.Text, calc.txtChange2.Text, calc.txtChange3.Text})
                   calc.btnQuit.PerformClick()
                   Assert.True(main.tsmTaniTransCalc.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Settings_SavedInOneRunAreReadByTheNext()
        DefaultSettings()
        Dim main = OpenMain()
        Ui.Run(Sub()
                   ' The save menu item writes the settings. Settings.Reload then rereads the
                   ' stored values, so the check sees what was saved, not what is in memory.
                   main.rdoKn.PerformClick()
                   main.tsmSankouRendou.Checked = False
                   main.tsmSaveSetting.PerformClick()
               End Sub)
        Settings.Reload()
        Assert.Equal({True, False, False}, {Settings.tsmTaniTrans, Settings.SankouchiRendou, Settings.AutoSave})
        ' A new window starts from the saved settings.
        main = OpenMain()
        Assert.True(Ui.Get(Function() main.rdoKn.Checked AndAlso Not main.tsmSankouRendou.Checked))
        ' With 設定の自動保存 checked, closing the window saves them.
        Ui.Run(Sub()
                   ' With auto-save checked, closing the window saves the current unit, kgf, along
                   ' with the auto-save flag itself.
                   main.tsmAutoSaveSetting.Checked = True
                   main.rdoKgf.PerformClick()
                   main.Close()
               End Sub)
        Settings.Reload()
        Assert.Equal({False, True}, {Settings.tsmTaniTrans, Settings.AutoSave})
        ' Settings outlive the test, so the defaults are put back for the tests that follow.
        DefaultSettings()
    End Sub

    <Fact>
    Public Sub Help_ShowsTheSoilTableAndTheVersion()
        Dim main = OpenMain()
        ' The message text is read and the box closed before asserting, so the box is gone even
        ' when an assertion fails.
        Ui.Run(Sub() main.tsmJibanSyogen.PerformClick(), Sub(f)
                                                            Dim text = MessageText(f)
                                                            f.Close()
                                                            ' The soil table gives, for each soil, its weight,
                                                            ' its angle, and its C1 with the kN value in
                                                            ' brackets, all lined up with spaces.
                                                            Assert.Contains(" (砂質土) ごく密な    1.900      45", text)
                                                            Assert.Contains(" (粘性土) 中位の    1.600            2.500 (24.52)", text)
                                                        End Sub)
        Ui.Run(Sub() main.tsmVersion.PerformClick(), Says("ConcreteBlock" & Environment.NewLine & "Version 1.0.0.0"))
    End Sub

End Class
