''' <summary>
''' Converts four values between unit pairs: force (kgf and KN), two per-area and per-volume values
''' (t/㎡ or t/㎥ and N/㎡ or N/㎥), and load (t and KN). Load fills each combo with a blank entry and
''' two unit labels, then selects the blank. Key filters limit the text boxes to digits, backspace
''' and a period, while the combos ignore typed keys and use Enter to move focus. The convert button
''' handles each row on its own in Decimal, dividing or multiplying by the factor that the combo
''' index picks. Closing the dialog re-enables a menu item on MainForm.
''' </summary>
Public Class dlgTaniChange

    Private Sub dlgTaniChange_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' FormClosing also fires when btnQuit_Click calls Close, so this line runs whether the
        ' dialog closes through that button or the window's close box.
        MainForm.tsmTaniTransCalc.Enabled = True
    End Sub

#Region "事前処理"
    Private Sub dlgTaniChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----アイコン表示
        Me.Icon = My.Resources.icon

        '-----画面起動時の初期表示
        With cmb1.Items
            ' Index 0 is the blank entry, which clears the result; index 1 divides and index 2
            ' multiplies in btnDo_Click, so reordering these items reverses the conversion.
            .Add("")      '初期の空白項目
            .Add("kgf")
            .Add("KN")
        End With
        ' Until the user picks a unit, btnDo_Click takes its Else branch for this row and clears
        ' txtChange1.
        cmb1.SelectedIndex = 0

        With cmb2.Items
            .Add("")      '初期の空白項目
            .Add("t/㎡")
            .Add("N/㎡")
        End With
        cmb2.SelectedIndex = 0

        With cmb3.Items
            .Add("")      '初期の空白項目
            .Add("t/㎥")
            .Add("N/㎥")
        End With
        cmb3.SelectedIndex = 0

        With cmb4.Items
            .Add("")      '初期の空白項目
            .Add("t")
            .Add("KN")
        End With
        cmb4.SelectedIndex = 0

    End Sub
#End Region

#Region "入力制御"
    '↓入力フォームへの文字入力を制御
    Private Sub txtVal1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVal1.KeyPress, txtVal2.KeyPress, txtVal3.KeyPress, txtVal4.KeyPress, txtChange1.KeyPress, txtChange2.KeyPress, txtChange3.KeyPress, txtChange4.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))

        ' Key 46 is the period. More than one period still gets through, and btnDo_Click then
        ' skips that row because Double.TryParse fails. This filter also covers the txtChange
        ' boxes.
        If Not (Chr(KeyAscii) >= "0" And Chr(KeyAscii) <= "9") And Chr(KeyAscii) <> vbBack And KeyAscii <> 46 Then
            KeyAscii = 0
        End If

        If KeyAscii = 0 Then
            e.Handled = True
        End If

    End Sub
#End Region

#Region "変換"

    Private Sub btnDo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDo.Click

        Dim henkan1 As Decimal                   '変換後
        Dim henkan2 As Decimal                   '変換後
        Dim henkan3 As Decimal                   '変換後
        Dim henkan4 As Decimal                   '変換後

        Dim sTemp As Double

        ' Double.TryParse is only a gate, and the value is parsed again as Decimal below. Text
        ' that does not parse, including empty text, skips the whole row, so that row's result box
        ' keeps its earlier value and is not cleared.
        If Double.TryParse(txtVal1.Text, sTemp) = True Then

            If cmb1.SelectedIndex = 1 Then
                If txtVal1.Text.ToString = "" Then
                    Exit Sub
                End If

                ' Index 1 divides by 0.00980665 kN per kgf in Decimal, e.g. 98.0665 / 0.00980665 =
                ' 10000.
                henkan1 = Decimal.Divide(Decimal.Parse(txtVal1.Text.ToString), Decimal.Parse("0.00980665"))

                txtChange1.Text = henkan1.ToString
            ElseIf cmb1.SelectedIndex = 2 Then
                If txtVal1.Text.ToString = "" Then
                    Exit Sub
                End If

                ' Index 2 multiplies by 0.00980665, e.g. 1000 × 0.00980665 = 9.80665.
                henkan1 = Decimal.Multiply(Decimal.Parse(txtVal1.Text.ToString), Decimal.Parse("0.00980665"))

                ' Decimal multiplication adds the scales of both operands, so 1000 × 0.00980665
                ' shows as "9.80665000", with eight decimal places.
                txtChange1.Text = henkan1.ToString
            Else
                txtChange1.Text = ""
            End If

        End If

        If Double.TryParse(txtVal2.Text, sTemp) = True Then

            If cmb2.SelectedIndex = 1 Then
                If txtVal2.Text.ToString = "" Then
                    Exit Sub
                End If

                ' Rows 2 to 4 all use the factor 9.80665. Index 1 divides, so 19.6133 / 9.80665 =
                ' 2.
                henkan2 = Decimal.Divide(Decimal.Parse(txtVal2.Text.ToString), Decimal.Parse("9.80665"))

                txtChange2.Text = henkan2.ToString
            ElseIf cmb2.SelectedIndex = 2 Then
                If txtVal2.Text.ToString = "" Then
                    Exit Sub
                End If

                ' Index 2 multiplies, so 2 × 9.80665 = 19.6133.
                henkan2 = Decimal.Multiply(Decimal.Parse(txtVal2.Text.ToString), Decimal.Parse("9.80665"))

                txtChange2.Text = henkan2.ToString
            Else
                txtChange2.Text = ""
            End If

        End If

        If Double.TryParse(txtVal3.Text, sTemp) = True Then

            If cmb3.SelectedIndex = 1 Then
                If txtVal3.Text.ToString = "" Then
                    Exit Sub
                End If

                ' This is the same calculation as row 2, with only the unit labels changed to
                ' per-volume units.
                henkan3 = Decimal.Divide(Decimal.Parse(txtVal3.Text.ToString), Decimal.Parse("9.80665"))

                txtChange3.Text = henkan3.ToString
            ElseIf cmb3.SelectedIndex = 2 Then
                If txtVal3.Text.ToString = "" Then
                    Exit Sub
                End If

                henkan3 = Decimal.Multiply(Decimal.Parse(txtVal3.Text.ToString), Decimal.Parse("9.80665"))

                txtChange3.Text = henkan3.ToString
            Else
                txtChange3.Text = ""
            End If

        End If

        If Double.TryParse(txtVal4.Text, sTemp) = True Then

            If cmb4.SelectedIndex = 1 Then
                If txtVal4.Text.ToString = "" Then
                    Exit Sub
                End If

                ' Here index 1 is "t" and index 2 is "KN", so 1 t is shown as 9.80665 KN.
                henkan4 = Decimal.Divide(Decimal.Parse(txtVal4.Text.ToString), Decimal.Parse("9.80665"))

                txtChange4.Text = henkan4.ToString
            ElseIf cmb4.SelectedIndex = 2 Then
                If txtVal4.Text.ToString = "" Then
                    Exit Sub
                End If

                henkan4 = Decimal.Multiply(Decimal.Parse(txtVal4.Text.ToString), Decimal.Parse("9.80665"))

                txtChange4.Text = henkan4.ToString
            Else
                txtChange4.Text = ""
            End If

        End If

    End Sub
#End Region

#Region "閉じる"
    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        ' Close raises FormClosing, which re-enables the menu item on MainForm.
        Me.Close()
    End Sub
#End Region

#Region "コンボボックスの制御"
    '↓入力フォームへの文字入力を制御
    Private Sub cmb1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb1.KeyPress, cmb2.KeyPress, cmb3.KeyPress, cmb4.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))

        ' Enter (13) moves focus forward to the next tab-stop control and wraps around at the end
        ' of the tab order.
        If KeyAscii = 13 Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
        ' Every key, Enter included, is marked as handled, so typing cannot change the combo text.
        KeyAscii = 0

        If KeyAscii = 0 Then
            e.Handled = True
        End If

    End Sub

#End Region

End Class
