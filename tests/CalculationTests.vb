Imports System.Drawing
Imports ConcreteBlock

''' <summary>計算 and the result window.</summary>
<Collection("UI")>
Public Class CalculationTests

    ''' <summary>An answer that reads the result window and closes it.</summary>
    Private Shared Function Result(ByVal check As Action(Of CalculationResultForm)) As Action(Of Form)
        ' Close sits in Finally so the modal result window ends whether or not check throws, while
        ' the thrown assertion still reaches Ui.Run, which records it as the test's failure.
        Return Sub(f)
                   Try
                       check(DirectCast(f, CalculationResultForm))
                   Finally
                       f.Close()
                   End Try
               End Sub
    End Function

    <Fact>
    Public Sub Calculate_ShowsBothFactorsAndVerdictsInKgf()
        DefaultSettings()
        Dim main = OpenMain()
        ' The good inputs are calculated and the result window is checked while it is open. The
        ' uplift figures tie together as (0.690 + 1.120 + 0.400) / 0.710 = 2.210 / 0.710 ≈ 3.113,
        ' which is shown as 3.11.
        Calculate(main, GoodKgf, Result(Sub(r)
                                            Assert.Equal({"0.690", "1.120", "0.400", "0.710", "3.11"}, {r.lblConWholeWeight.Text, r.lblTsuchiAboveWeight.Text, r.lblConSyuteikou.Text, r.lblSuityokuInyou.Text, r.lblInHasseiAnzen.Text})
                                            ' The horizontal check traces the same way: (2.260 +
                                            ' 1.330) / 0.710 = 3.590 / 0.710 ≈ 5.056, which is
                                            ' shown as 5.06.
                                            Assert.Equal({"2.260", "1.330", "0.710", "5.06"}, {r.lblJyudouDoatsu.Text, r.lblTeimenTeikou.Text, r.lblSuiheiryoku.Text, r.lblSuiHasseiAnzen.Text})
                                            ' Both factors exceed the required 2.0, which gives
                                            ' the two ">" signs and the two OKs. Forces carry the
                                            ' [tf] heading because the test runs in kgf.
                                            Assert.Equal({"2.0", "2.0", ">", ">", "OK", "OK", "[tf]"}, {r.lblInyouAnzen.Text, r.lblSuiheiAnzen.Text, r.lblInFugou.Text, r.lblSuiFugou.Text, r.lblInyouHandan.Text, r.lblSyuheiHandan.Text, r.lblConTeiko.Text})
                                            Assert.True(r.rdoKgf.Checked)
                                            Assert.True(r.btnPrint.Visible)
                                        End Sub))
        Assert.Equal(0, tb.Rows.Count)
    End Sub

    <Fact>
    Public Sub Calculate_InKn_ShowsTheKnRow()
        ' The settings start in kN, so the main window opens in kN and C1, C2 and T are typed as
        ' kN values.
        DefaultSettings(kN:=True)
        Dim main = OpenMain()
        Dim inputs = With_(GoodKgf, "txtTsuchinenM", "9.81", "txtTsuchinenG", "9.81", "txtSenAddWeight", "9.81")
        Calculate(main, inputs, Result(Sub(r)
                                           Assert.Equal("[kN]", r.lblConTeiko.Text)
                                           Assert.True(r.rdoKn.Checked)
                                           ' The converted figures fit the tf results times
                                           ' 9.80665 (0.690 → 6.767, 0.400 → 3.92). This run
                                           ' differs in the last digit (6.94, 3.12) from switching
                                           ' a tf run's display (6.93, 3.11), because it
                                           ' calculates from inputs typed in kN rather than
                                           ' converting tf results.
                                           Assert.Equal({"6.767", "10.980", "3.92", "6.94", "3.12"}, {r.lblConWholeWeight.Text, r.lblTsuchiAboveWeight.Text, r.lblConSyuteikou.Text, r.lblSuityokuInyou.Text, r.lblInHasseiAnzen.Text})
                                           Assert.Equal({"OK", "OK"}, {r.lblInyouHandan.Text, r.lblSyuheiHandan.Text})
                                       End Sub))
    End Sub

    <Fact>
    Public Sub Calculate_ANotOkFactorIsRedAndHidesPrint()
        DefaultSettings()
        Dim main = OpenMain()
        ' Raising the required uplift factor to 5.0 puts the computed 3.11 below it. That side
        ' flips to "<" and NOT OK in red, the horizontal side keeps OK, and 印刷 is hidden.
        Calculate(main, With_(GoodKgf, "txtAnzen1", "5.0"), Result(Sub(r)
                                                                        Assert.Equal({"NOT OK", "<", "OK"}, {r.lblInyouHandan.Text, r.lblInFugou.Text, r.lblSyuheiHandan.Text})
                                                                        Assert.Equal(Color.Red, r.lblInyouHandan.ForeColor)
                                                                        Assert.NotEqual(Color.Red, r.lblSyuheiHandan.ForeColor)
                                                                        Assert.False(r.btnPrint.Visible)
                                                                    End Sub))
    End Sub

    <Fact>
    Public Sub Calculate_NamesTheFirstEmptyField()
        Dim main = OpenMain()
        ' Two fields are blank, but the message names only B1 and focus lands on that field. The
        ' check therefore stops at the first empty field in its order.
        Calculate(main, With_(GoodKgf, "txtB1Sunpou", "", "txtAnzen2", ""), Says("寸法 B1"))
        Assert.Equal("txtB1Sunpou", Ui.Get(Function() main.ActiveControl.Name))
        Assert.Equal(0, tb.Rows.Count)
    End Sub

    <Fact>
    Public Sub Calculate_ATsinThetaThatRoundsToZeroGivesTheDivisionMessage()
        DefaultSettings()
        Dim main = OpenMain()
        ' These inputs trip the calculation's division guard, so the message names 0除算 and no
        ' result window opens. The second Calculate shows the window is not left stuck.
        Calculate(main, With_(GoodKgf, "txtSenAddWeight", "100", "txtSenKaku", "1"), Says("0除算"))
        Assert.Equal(0, tb.Columns.Count)
        ' The window still calculates afterwards.
        Calculate(main, GoodKgf, Result(Sub(r) Assert.Equal("3.11", r.lblInHasseiAnzen.Text)))
    End Sub

    <Fact>
    Public Sub ResultWindow_RadioButtonsSwitchTheShownUnit()
        DefaultSettings()
        Dim main = OpenMain()
        Calculate(main, GoodKgf, Result(Sub(r)
                                            ' Switching the open result window to kN redisplays
                                            ' the same calculation converted, e.g. 0.690 × 9.80665
                                            ' ≈ 6.767. Switching back restores the tf figures.
                                            r.rdoKn.PerformClick()
                                            Assert.Equal({"[kN]", "6.767", "10.980", "3.92", "6.93"}, {r.lblConTeiko.Text, r.lblConWholeWeight.Text, r.lblTsuchiAboveWeight.Text, r.lblConSyuteikou.Text, r.lblSuityokuInyou.Text})
                                            ' ResultrdoFlg follows the chosen unit: 1 for kN and 0
                                            ' for kgf, as the two checks show.
                                            Assert.Equal(1, ResultrdoFlg)
                                            r.rdoKgf.PerformClick()
                                            Assert.Equal({"[tf]", "0.690", "0.400"}, {r.lblConTeiko.Text, r.lblConWholeWeight.Text, r.lblConSyuteikou.Text})
                                            Assert.Equal(0, ResultrdoFlg)
                                        End Sub))
    End Sub

End Class
