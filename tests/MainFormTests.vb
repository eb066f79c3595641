Imports System.Drawing
Imports System.Reflection
Imports ConcreteBlock

''' <summary>The main window: start, field guidance, input checks, h2, soil reference values.</summary>
<Collection("UI")>
Public Class MainFormTests

    <Fact>
    Public Sub Start_TakesUnitAndMenuChecksFromSettings()
        ' Each unit setting is tried in turn. The window is closed first so that OpenMain builds a
        ' fresh one, which reads the settings as it starts. SankouchiRendou is set opposite to the
        ' other two, so each menu check is shown to follow its own setting.
        For Each kN As Boolean In {True, False}
            CloseMain()
            Settings.tsmTaniTrans = kN
            Settings.SankouchiRendou = Not kN
            Settings.AutoSave = kN
            Dim main = OpenMain()
            Ui.Run(Sub()
                       Assert.Equal(kN, main.rdoKn.Checked)
                       Assert.Equal(Not kN, main.rdoKgf.Checked)
                       Assert.Equal(Not kN, main.tsmSankouRendou.Checked)
                       Assert.Equal(kN, main.tsmAutoSaveSetting.Checked)
                       ' In both cases the menu item offers the unit that is not in force.
                       Assert.Equal(If(kN, "MKS単位系 [ kgf ]に切替", "SI単位系 [ kN ]に切替"), main.tsmTaniTrans.Text)
                       Assert.Equal(If(kN, "[kN]", "[kgf]"), main.lblUnitT.Text)
                       Assert.Equal(If(kN, "T(kN)", "T(kgf)"), main.SokumenT.Text)
                       Assert.Equal(If(kN, "[kN/m  ]", "[tf/m  ]"), main.lblUnitMNen.Text)
                       Dim soil = Ui.Find(Of ComboBox)(main, "cmbTsutiSyurui")
                       ' The soil list has 11 entries, and the first of them is blank.
                       Assert.Equal(11, soil.Items.Count)
                       Assert.Equal("", soil.Items(0))
                   End Sub)
        Next
    End Sub

    <Fact>
    Public Sub FocusingAField_ShowsItsGuidanceAndMarksItsLabel()
        DefaultSettings()
        Dim main = OpenMain()
        Ui.Run(Sub()
                   Dim message = Ui.Find(Of RichTextBox)(main, "rtxtMessage")
                   ' Focus alone shows the field's guidance and marks its label blue. Leaving the
                   ' field returns the label to black, and the guidance is replaced rather than
                   ' appended.
                   Box(main, "txtB1Sunpou").Focus()
                   Assert.Contains("<<寸法 B1>>", message.Text)
                   Assert.Equal(Color.Blue, main.SokumenB1.ForeColor)
                   Box(main, "txtB1Sunpou").Text = "1"
                   Box(main, "txtConTaniWeight").Focus()
                   Assert.Equal(Color.Black, main.SokumenB1.ForeColor)
                   Assert.Contains("参考値 : 2.3 t/㎥", message.Text)
                   Assert.DoesNotContain("寸法 B1", message.Text)
                   Box(main, "txtTsuchinenM").Focus()
                   ' The C1 range shown is the kgf one, since this test runs in kgf.
                   Assert.Contains("0～30.000", message.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' Raises the protected OnKeyPress through reflection, which dispatches to the box's own
    ''' override and its KeyPress handlers as a real keystroke would. The result is True when the
    ''' key was let through, that is, not marked Handled.
    ''' </summary>
    Private Shared Function Press(ByVal main As Form, ByVal name As String, ByVal key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Ui.Run(Sub()
                   Dim b = Box(main, name)
                   b.Focus()
                   GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(b, {e})
               End Sub)
        Return Not e.Handled
    End Function

    <Fact>
    Public Sub Keys_AreFilteredAndEnterMovesOn()
        Dim main = OpenMain()
        ' B1 takes digits and the point but not letters. The angle field refuses the point, so it
        ' takes whole numbers only, and Enter moves focus on to B2.
        Assert.True(Press(main, "txtB1Sunpou", "5"c))
        Assert.True(Press(main, "txtB1Sunpou", "."c))
        Assert.False(Press(main, "txtB1Sunpou", "a"c))
        Assert.False(Press(main, "txtSenKaku", "."c))
        Assert.True(Press(main, "txtSenKaku", "7"c))
        Press(main, "txtB1Sunpou", ChrW(13))
        Assert.Equal("txtB2Sunpou", Ui.Get(Function() main.ActiveControl.Name))
    End Sub

    <Fact>
    Public Sub LeavingAField_RefusesBadInputAndFormatsGoodInput()
        DefaultSettings()
        Dim main = OpenMain()
        ' A malformed number or an out-of-range one raises a message and keeps focus in the field
        ' until it is corrected.
        Enter(main, "txtB1Sunpou", "1.2.3", Says("数値"))
        Assert.Equal("txtB1Sunpou", Ui.Get(Function() main.ActiveControl.Name))
        Enter(main, "txtB1Sunpou", "31", Says("0.10～30.00"))
        Assert.Equal("txtB1Sunpou", Ui.Get(Function() main.ActiveControl.Name))
        ' 2.349 becomes 2.34, not 2.35, so extra decimals are cut off rather than rounded. An
        ' empty field passes unchanged.
        Enter(main, "txtB1Sunpou", "2.349")
        Assert.Equal("2.34", Ui.Get(Function() Box(main, "txtB1Sunpou").Text))
        Enter(main, "txtB1Sunpou", "")
        Assert.Equal("", Ui.Get(Function() Box(main, "txtB1Sunpou").Text))
        ' The range of C1 follows the unit: 30.000 in kgf.
        Enter(main, "txtTsuchinenM", "31", Says("0～30.000"))
        ' Accepted C1 values are shown with three decimals.
        Enter(main, "txtTsuchinenM", "2.5")
        Assert.Equal("2.500", Ui.Get(Function() Box(main, "txtTsuchinenM").Text))
    End Sub

    <Fact>
    Public Sub H2_IsH1LessT()
        Dim main = OpenMain()
        ' h2 is refreshed whenever either value changes: 1.25 − 0.3 = 0.95, then 1.25 − 0.5 =
        ' 0.75.
        Enter(main, "txtTSunpou", "0.3")
        Enter(main, "txtH1Sunpou", "1.25")
        Assert.Equal("0.95", Ui.Get(Function() Box(main, "txtH2Sunpou").Text))
        Enter(main, "txtTSunpou", "0.5")
        Assert.Equal("0.75", Ui.Get(Function() Box(main, "txtH2Sunpou").Text))
        ' With t given, h1 below t is refused.
        Enter(main, "txtH1Sunpou", "0.2", Says("0.50～6.00"))
        ' With h1 given, t above h1 is refused; moving on into h1 leaves it to h1's check.
        Enter(main, "txtH1Sunpou", "1.25")
        ' t is typed and focus moves straight to B1, so t's own check runs. Its upper bound is the
        ' current h1, 1.25, so 1.5 is refused.
        Ui.Run(Sub()
                   Box(main, "txtTSunpou").Focus()
                   Box(main, "txtTSunpou").Text = "1.5"
                   Box(main, "txtB1Sunpou").Focus()
               End Sub, Says("0.10～1.25"))
        Enter(main, "txtTSunpou", "1.5")
        ' h1's lower bound is now t, 1.50, so 1.25 is refused.
        Enter(main, "txtH1Sunpou", "1.25", Says("1.50～6.00"))
    End Sub

    <Fact>
    Public Sub ChoosingASoil_FillsItsReferenceValuesInTheUnit()
        ' Both units are run. Index 3 fills a unit weight and an angle and leaves C1 blank. Index
        ' 8 fills a weight and a C1 of 2.500, or 24.52 in kN (2.500 × 9.80665 ≈ 24.517).
        For Each kN As Boolean In {False, True}
            DefaultSettings(kN)
            Dim main = OpenMain()
            Ui.Run(Sub()
                       Dim soil = Ui.Find(Of ComboBox)(main, "cmbTsutiSyurui")
                       soil.SelectedIndex = 3
                       Assert.Equal({"1.700", "35", ""}, {Box(main, "txtTsuWeight").Text, Box(main, "txtTsuMkaku").Text, Box(main, "txtTsuchinenM").Text})
                       soil.SelectedIndex = 8
                       Assert.Equal({"1.600", "", If(kN, "24.52", "2.500")}, {Box(main, "txtTsuWeight").Text, Box(main, "txtTsuMkaku").Text, Box(main, "txtTsuchinenM").Text})
                       ' With tsmSankouRendou unchecked, choosing a soil no longer fills anything,
                       ' so the weight from index 8 stays.
                       main.tsmSankouRendou.Checked = False
                       soil.SelectedIndex = 1
                       Assert.Equal("1.600", Box(main, "txtTsuWeight").Text)
                   End Sub)
        Next
    End Sub

End Class
