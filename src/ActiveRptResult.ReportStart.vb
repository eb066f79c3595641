' Fills the labels of an ActiveReports result report from rows 0 and 1 of tb when the report
' starts, then stamps a creation date in the Japanese era calendar. ResultrdoFlg picks the unit
' set: 1 writes kN labels and takes most values from row 1, while 0 writes tf/kgf labels and takes
' every value from row 0. Each equation shown is built as text from stored inputs and a stored
' result, so nothing is recalculated here. DateTimeJpn is the only helper and is called last from
' the ReportStart handler.
Imports System.Data.OleDb
Imports System.Globalization

Partial Public Class ActiveRptResult
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Runs on ReportStart and only sets Text and Visible on controls. A column name missing from
    ''' tb throws, and so does a missing row 1 when ResultrdoFlg is 1.
    ''' </summary>
    Private Sub ActiveRptResult_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' SI branch: most values come from row 1, but γe, γc, the Wc result and the We result are
        ' still read from row 0 and labelled in t.
        If ResultrdoFlg = 1 Then
            rptTaniC1.Text = "(kN/m )"
            rptTaniC2.Text = "(kN/m )"
            rptTaniθ.Text = "( °)"
            rptTaniγe.Text = "(t/m )"
            rptTaniγc.Text = "(t/m )"
            rptTaniKajyuT.Text = "(kN)"
            rptTaniTorikaku.Text = "( °)"
            rptTaniR1.Text = "(kN)"
            rptETani.Text = "(kN)"
            rptTaniR2.Text = "(kN)"

            ' Decimal.Parse throws on an empty or non-numeric cell.
            rptKajyuT.Text = Format(Decimal.Parse(tb.Rows(1)("荷重")), "#####0.00")

            ' The format pattern applies only when the cell holds a number; a string cell prints
            ' unchanged. For example, 3.14159 with "####0.00" prints "3.14".
            rptC1.Text = String.Format("{0:####0.00}", tb.Rows(1)("c1"))
            rptC2.Text = String.Format("{0:####0.00}", tb.Rows(1)("c2"))
            rptγe.Text = String.Format("{0:####0.000}", tb.Rows(0)("Re"))
            rptγc.Text = String.Format("{0:####0.000}", tb.Rows(0)("Rc"))
            ' "####0" rounds to a whole number, so an angle of 35.6 prints "36".
            rptθ.Text = String.Format("{0:####0}", tb.Rows(1)("摩擦角"))
            rptToriKaku.Text = String.Format("{0:####0}", tb.Rows(1)("取り付角"))
            rptB2.Text = String.Format("{0:####0.00}", tb.Rows(1)("B2"))
            rptB1.Text = String.Format("{0:####0.00}", tb.Rows(1)("B1"))
            rptt.Text = String.Format("{0:####0.00}", tb.Rows(1)("t"))
            rptH1.Text = String.Format("{0:####0.00}", tb.Rows(1)("H1"))
            rptH2.Text = String.Format("{0:####0.00}", tb.Rows(1)("H2"))

            ' Only the stored Wc is printed, not the product, so the formula matches only if the
            ' row already holds Rc × B1 × B2 × t. For example, 2.300 × 1.00 × 1.00 × 0.50 shows "=
            ' 1.150  (t)".
            WcShiki.Text = "   = " & String.Format("{0:####0.000}", tb.Rows(0)("Rc")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("B1")) & " × " _
                        & String.Format("{0:####0.00}", tb.Rows(1)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("t")) & " = " _
                        & String.Format("{0:####0.000}", tb.Rows(0)("Wc")) & "  (t)"
            WeShiki.Text = "   = " & String.Format("{0:####0.000}", tb.Rows(0)("Re")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("B1")) & " × " _
                        & String.Format("{0:####0.00}", tb.Rows(1)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("H2")) & " = " _
                        & String.Format("{0:####0.000}", tb.Rows(0)("We")) & "  (t)"
            ' The text begins with " × " and so continues the text placed before it. Only the
            ' stored R1 is printed after "=".
            R1Shiki.Text = " × " & String.Format("{0:####0.00}", tb.Rows(1)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("t")) & " × " _
                        & String.Format("{0:####0.00}", tb.Rows(1)("c2")) & " = " & String.Format("{0:####0.00}", tb.Rows(1)("R1")) & "  (kN)"


            rptTsinθ.Text = String.Format("{0:####0.00}", tb.Rows(1)("Tsinθ")) & "  (kN)"

            '重量の代入
            txtWcWeKansanShiki.Visible = True

            '発生安全率（安定計算）の式
            lblHasseiAnritsuShikiBunshi1.Text = ("Wc' + We' + R1")
            ' The primed symbols Wc' and We' mark weights in kN; the tf branch writes the same
            ' labels without primes.
            lblHikiageNeddAnritsuShikiBunshi1.Text = ("Wc' + We' + R1")
            ' The numerator and denominator are printed separately, next to the stored ratio
            ' 発生安全率. The ratio is not worked out from them.
            AnzenBunshi.Text = String.Format("{0:####0.00}", tb.Rows(1)("Wc")) & " ＋ " & String.Format("{0:####0.00}", tb.Rows(1)("We")) & " ＋ " & String.Format("{0:####0.00}", tb.Rows(1)("R1"))
            AnzenBunbo.Text = String.Format("{0:####0.00}", tb.Rows(1)("Tsinθ"))
            rptInHasAnzen.Text = String.Format("{0:####0.00}", tb.Rows(1)("発生安全率"))
            rptYouHasAnzen2.Text = String.Format("{0:####0.00}", tb.Rows(1)("発生安全率")) & " )"

            E_h1.Text = String.Format("{0:####0.00}", tb.Rows(1)("H1"))
            E_h2.Text = String.Format("{0:####0.00}", tb.Rows(1)("H2"))
            E_B2.Text = String.Format("{0:####0.00}", tb.Rows(1)("B2"))
            E_φ.Text = String.Format("{0:####0}", tb.Rows(1)("摩擦角"))
            ' The SI branch labels the soil unit weight γe' and prints the conversion note "γe' =
            ' γe × 9.81" beside it.
            E_Shiki.Text = "γe'"
            E_Shiki1.Text = " ＋ 2  × " & String.Format("{0:####0.00}", tb.Rows(1)("c1")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("t")) & " × "

            E_φ2.Text = String.Format("{0:####0}", tb.Rows(1)("摩擦角"))

            γe1.Text = "※ γe' = γe × 9.81"
            ' The passive earth pressure value already holds its kN unit suffix, as do the other
            ' force labels in this branch.
            rptE.Text = String.Format("{0:####0.00}", tb.Rows(1)("コンクリートブロック正面の受動土圧")) & "  (kN)"
            E_re.Text = String.Format("{0:####0.00}", tb.Rows(1)("Re"))
            RE_Shiki.Text = " × " & String.Format("{0:####0.00}", tb.Rows(1)("B1")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(1)("c2")) & " = " & String.Format("{0:####0.00}", tb.Rows(1)("コンクリートブロック底面の抵抗")) & "  (kN)"


            γe1.Text = "※ γe' = γe × 9.81"

            rptTcosθ.Text = String.Format("{0:####0.00}", tb.Rows(1)("荷重による水平力")) & "  (kN)"
            ' The horizontal check pairs the front passive pressure plus base resistance over the
            ' horizontal load force, beside the stored 平行安全発生率.
            SuiAnzen1.Text = String.Format("{0:####0.00}", tb.Rows(1)("コンクリートブロック正面の受動土圧")) & " ＋ " & String.Format("{0:####0.00}", tb.Rows(1)("コンクリートブロック底面の抵抗"))
            SuiAnzen2.Text = String.Format("{0:####0.00}", tb.Rows(1)("荷重による水平力"))
            rptSuiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(1)("平行安全発生率"))
            rptSuiAnzen2.Text = String.Format("{0:####0.00}", tb.Rows(1)("平行安全発生率")) & " )"

            rptSyoT.Text = "T(kN)"
            rptSoT.Text = "T(kN)"

        ElseIf ResultrdoFlg = 0 Then

            ' tf branch: every value comes from row 0. Cohesions, forces and weights use three
            ' decimals here, not the two used in the SI branch.
            rptTaniC1.Text = "(t/m )"
            rptTaniC2.Text = "(t/m )"
            rptTaniθ.Text = "( °)"
            rptTaniγe.Text = "(t/m )"
            rptTaniγc.Text = "(t/m )"
            rptTaniKajyuT.Text = "(kgf)"
            rptTaniTorikaku.Text = "( °)"
            rptTaniR1.Text = "(tf)"
            rptETani.Text = "(tf)"
            rptTaniR2.Text = "(tf)"

            ' The load is multiplied by 1000 to fit the kgf label and is shown with no decimals,
            ' so 2.5 prints "2500". CDec throws if the cell is empty or not numeric.
            rptKajyuT.Text = String.Format("{0:######0}", CDec(tb.Rows(0)("荷重")) * 1000)
            rptC1.Text = String.Format("{0:####0.000}", tb.Rows(0)("c1"))
            rptC2.Text = String.Format("{0:####0.000}", tb.Rows(0)("c2"))
            rptγe.Text = String.Format("{0:####0.000}", tb.Rows(0)("Re"))
            rptγc.Text = String.Format("{0:####0.000}", tb.Rows(0)("Rc"))
            rptθ.Text = String.Format("{0:####0}", tb.Rows(0)("摩擦角"))
            rptToriKaku.Text = String.Format("{0:####0}", tb.Rows(0)("取り付角"))
            rptB2.Text = String.Format("{0:####0.00}", tb.Rows(0)("B2"))
            rptB1.Text = String.Format("{0:####0.00}", tb.Rows(0)("B1"))
            ' Only t is passed through CDec before formatting, so a non-numeric t throws here
            ' rather than printing as-is.
            rptt.Text = String.Format("{0:####0.00}", CDec(tb.Rows(0)("t")))
            rptH1.Text = String.Format("{0:####0.00}", tb.Rows(0)("H1"))
            rptH2.Text = String.Format("{0:####0.00}", tb.Rows(0)("H2"))

            WcShiki.Text = "   = " & String.Format("{0:####0.000}", tb.Rows(0)("Rc")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("B1")) & " × " _
                        & String.Format("{0:####0.00}", tb.Rows(0)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("t")) & " = " _
                        & String.Format("{0:####0.000}", tb.Rows(0)("Wc")) & "  (t)"
            WeShiki.Text = "   = " & String.Format("{0:####0.000}", tb.Rows(0)("Re")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("B1")) & " × " _
                        & String.Format("{0:####0.00}", tb.Rows(0)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("H2")) & " = " _
                        & String.Format("{0:####0.000}", tb.Rows(0)("We")) & "  (t)"
            ' R1 and c2 use three decimals, so 0.5 prints "0.500" and the text ends in tf.
            R1Shiki.Text = " × " & String.Format("{0:####0.00}", tb.Rows(0)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("t")) & " × " _
                         & String.Format("{0:####0.000}", tb.Rows(0)("c2")) & " = " & String.Format("{0:####0.000}", tb.Rows(0)("R1")) & "  (tf)"

            rptTsinθ.Text = String.Format("{0:####0.000}", tb.Rows(0)("Tsinθ")) & "  (tf)"

            '重量の代入
            txtWcWeKansanShiki.Visible = False

            '発生安全率（安定計算）の式
            lblHasseiAnritsuShikiBunshi1.Text = ("Wc + We + R1")
            lblHikiageNeddAnritsuShikiBunshi1.Text = ("Wc + We + R1")
            ' The tf branch takes Wc, We and R1 from row 0, not row 1 as in the SI branch.
            AnzenBunshi.Text = String.Format("{0:####0.000}", tb.Rows(0)("Wc")) & " ＋ " & String.Format("{0:####0.000}", tb.Rows(0)("We")) & " ＋ " & String.Format("{0:####0.000}", tb.Rows(0)("R1"))
            AnzenBunbo.Text = String.Format("{0:####0.000}", tb.Rows(0)("Tsinθ"))
            rptInHasAnzen.Text = String.Format("{0:####0.00}", tb.Rows(0)("発生安全率"))
            rptYouHasAnzen2.Text = String.Format("{0:####0.00}", tb.Rows(0)("発生安全率")) & " )"

            E_h1.Text = String.Format("{0:####0.00}", tb.Rows(0)("H1"))
            E_h2.Text = String.Format("{0:####0.00}", tb.Rows(0)("H2"))
            E_B2.Text = String.Format("{0:####0.00}", tb.Rows(0)("B2"))
            E_φ.Text = String.Format("{0:####0}", tb.Rows(0)("摩擦角"))
            E_Shiki.Text = "γe"
            E_Shiki1.Text = " ＋ 2  × " & String.Format("{0:####0.000}", tb.Rows(0)("c1")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("B2")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("t")) & " × "
            E_φ2.Text = String.Format("{0:####0}", tb.Rows(0)("摩擦角"))
            rptE.Text = String.Format("{0:####0.000}", tb.Rows(0)("コンクリートブロック正面の受動土圧")) & "  (tf)"
            E_re.Text = String.Format("{0:####0.000}", tb.Rows(0)("Re"))
            RE_Shiki.Text = " × " & String.Format("{0:####0.00}", tb.Rows(0)("B1")) & " × " & String.Format("{0:####0.00}", tb.Rows(0)("B2")) & " × " & String.Format("{0:####0.000}", tb.Rows(0)("c2")) & " = " & String.Format("{0:####0.000}", tb.Rows(0)("コンクリートブロック底面の抵抗")) & "  (tf)"

            rptTcosθ.Text = String.Format("{0:####0.000}", tb.Rows(0)("荷重による水平力")) & "  (tf)"
            SuiAnzen1.Text = String.Format("{0:####0.000}", tb.Rows(0)("コンクリートブロック正面の受動土圧")) & " ＋ " & String.Format("{0:####0.000}", tb.Rows(0)("コンクリートブロック底面の抵抗"))
            SuiAnzen2.Text = String.Format("{0:####0.000}", tb.Rows(0)("荷重による水平力"))
            rptSuiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(0)("平行安全発生率"))
            rptSuiAnzen2.Text = String.Format("{0:####0.00}", tb.Rows(0)("平行安全発生率")) & " )"

            ' These headers match the kgf unit written in rptTaniKajyuT above.
            rptSyoT.Text = "T(kgf)"
            rptSoT.Text = "T(kgf)"

        End If


            ' This part sits outside the If and runs for every flag value, including values other
            ' than 0 and 1. It always reads row 0 and shows one decimal, so 2.46 prints "( =
            ' 2.5)".
            rptAnzen1.Text = "( = " & String.Format("{0:####0.0}", tb.Rows(0)("引揚力安全率")) & ")"
            rptAnzen2.Text = "( = " & String.Format("{0:####0.0}", tb.Rows(0)("水平力安全率")) & ")"
            ' In VB, Nothing also equals "", so an unset Ipbox leaves rptTyusyaku with its
            ' design-time text.
            If Ipbox <> "" Then
                rptTyusyaku.Text = Ipbox
            End If

            '作成日の代入
            rptDateTime.Text = DateTimeJpn()

    End Sub

    ''' <summary>
    ''' Returns the current local date as an era name, then a two-digit era year, month and day, so
    ''' year 5 of an era prints as "05".
    ''' </summary>
    Function DateTimeJpn() As String
        Dim myDTF As New CultureInfo("ja-JP", True)
        ' The calendar must be swapped before formatting. The culture's default calendar is
        ' Gregorian, so without this swap "yy" would give the Gregorian year.
        myDTF.DateTimeFormat.Calendar = New JapaneseCalendar

        ' "gg" gives the era name and "M"/"d" give the month and day without leading zeros.
        Dim strDateTimeJpn As String = DateTime.Now.ToString("ggyy年M月d日", myDTF)

        Return strDateTimeJpn

    End Function

End Class
