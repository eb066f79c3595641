' Turns the form's inputs into figures for a concrete block under an attached load, then finds an
' uplift safety factor and a horizontal safety factor and compares each with a required factor
' from txtAnzen1 or txtAnzen2. btnKeisan_Click runs the whole path. It passes the CheckTextNULL
' gate, fills two parallel rows of tb whose values differ by the factor 9.80665, and adds the
' derived columns in order, since each formula reads columns added before it. It then sets the
' OK/NOT OK text and sign fields and opens CalculationResultForm modally. Any exception inside the
' Try sets FlagCal False and calls tb.Reset, and the Leave handler keeps txtH2Sunpou at H1 minus
' t, which the calculation reads as H2.
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.IO.StringReader
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "計算ボタンイベント"

    ''' <summary>
    ''' Runs for both the button and the menu item. intGyo restarts at 0 and is raised once after
    ''' the horizontal force and once after the horizontal factor, so it reaches 2 only when the Try
    ''' block gets that far. A False from CheckTextNULL leaves before any row is added.
    ''' </summary>
    Private Sub btnKeisan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeisan.Click, tsmCalc.Click

        '計算行を初期化する
        intGyo = 0

        'パラメータのNULLチェックを行う
        If CheckTextNULL() = False Then
            Exit Sub
        End If

        'テーブルに2行追加
        tb.Rows.Add()
        ' Row 0 and row 1 hold the same quantity at two scales, and every later formula is
        ' evaluated once per row from that row's own cells.
        tb.Rows.Add()

        '計算処理
        Try

            '計算データ入力(kgf)
            If rdoKgf.Checked = True Then

                ' In kgf mode row 0 takes the entered value and row 1 the value times 9.80665,
                ' while lengths and angles are copied unchanged to both rows. Unit weights and
                ' cohesions go through ToRoundDown with 3, lengths with 2. Example: Rc 2.3 gives
                ' 2.3 in row 0 and 22.555295 in row 1 before ToRoundDown.
                tb.Columns.Add("Rc", GetType(Decimal))
                tb.Rows(0)("Rc") = ToRoundDown(Decimal.Parse(txtConTaniWeight.Text), 3)
                tb.Rows(1)("Rc") = ToRoundDown(Decimal.Parse(txtConTaniWeight.Text) * 9.80665D, 3)

                tb.Columns.Add("B1", GetType(Decimal))
                tb.Rows(0)("B1") = ToRoundDown(Decimal.Parse(txtB1Sunpou.Text), 2)
                tb.Rows(1)("B1") = ToRoundDown(Decimal.Parse(txtB1Sunpou.Text), 2)

                tb.Columns.Add("B2", GetType(Decimal))
                tb.Rows(0)("B2") = ToRoundDown(Decimal.Parse(txtB2Sunpou.Text), 2)
                tb.Rows(1)("B2") = ToRoundDown(Decimal.Parse(txtB2Sunpou.Text), 2)

                tb.Columns.Add("t", GetType(Decimal))
                tb.Rows(0)("t") = ToRoundDown(Decimal.Parse(txtTSunpou.Text), 2)
                tb.Rows(1)("t") = ToRoundDown(Decimal.Parse(txtTSunpou.Text), 2)

                tb.Columns.Add("Re", GetType(Decimal))
                tb.Rows(0)("Re") = ToRoundDown(Decimal.Parse(txtTsuWeight.Text), 3)
                tb.Rows(1)("Re") = ToRoundDown(Decimal.Parse(txtTsuWeight.Text) * 9.80665D, 3)

                tb.Columns.Add("H2", GetType(Decimal))
                tb.Rows(0)("H2") = ToRoundDown(Decimal.Parse(txtH2Sunpou.Text), 2)
                tb.Rows(1)("H2") = ToRoundDown(Decimal.Parse(txtH2Sunpou.Text), 2)

                tb.Columns.Add("c2", GetType(Decimal))
                tb.Rows(0)("c2") = ToRoundDown(Decimal.Parse(txtTsuchinenG.Text), 3)
                tb.Rows(1)("c2") = ToRoundDown(Decimal.Parse(txtTsuchinenG.Text) * 9.80665D, 3)

                tb.Columns.Add("荷重", GetType(Decimal))
                ' The added load is divided by 1000 and not passed through ToRoundDown, so an
                ' entry of 500 becomes 0.5 in row 0 and 4.903325 in row 1.
                tb.Rows(0)("荷重") = Decimal.Parse(txtSenAddWeight.Text) / 1000
                tb.Rows(1)("荷重") = Decimal.Parse(txtSenAddWeight.Text) / 1000 * 9.80665D

                tb.Columns.Add("取り付角", GetType(Decimal))
                ' Integer.Parse rejects text with a decimal point, so a fractional angle throws
                ' and ends in the general catch with tb reset.
                tb.Rows(0)("取り付角") = Integer.Parse(txtSenKaku.Text)
                tb.Rows(1)("取り付角") = Integer.Parse(txtSenKaku.Text)

                tb.Columns.Add("摩擦角", GetType(Decimal))
                tb.Rows(0)("摩擦角") = Integer.Parse(txtTsuMkaku.Text)
                tb.Rows(1)("摩擦角") = Integer.Parse(txtTsuMkaku.Text)

                'on=c_c1=H1
                tb.Columns.Add("c1", GetType(Decimal))
                tb.Rows(0)("c1") = ToRoundDown(Decimal.Parse(txtTsuchinenM.Text), 3)
                tb.Rows(1)("c1") = ToRoundDown(Decimal.Parse(txtTsuchinenM.Text) * 9.80665D, 3)

                tb.Columns.Add("H1", GetType(Decimal))
                tb.Rows(0)("H1") = ToRoundDown(Decimal.Parse(txtH1Sunpou.Text), 2)
                tb.Rows(1)("H1") = ToRoundDown(Decimal.Parse(txtH1Sunpou.Text), 2)

                '計算データ入力(kN)
            ElseIf rdoKn.Checked = True Then

                ' In kN mode Rc, Re and the lengths are filled the same way as in kgf mode. Only
                ' c2, 荷重 and c1 differ: row 1 takes the entered figure, row 0 divides it by
                ' 9.80665, and ToRoundDown is called with 2 instead of 3.
                tb.Columns.Add("Rc", GetType(Decimal))
                tb.Rows(0)("Rc") = ToRoundDown(Decimal.Parse(txtConTaniWeight.Text), 3)
                tb.Rows(1)("Rc") = ToRoundDown(Decimal.Parse(txtConTaniWeight.Text) * 9.80665D, 3)

                tb.Columns.Add("B1", GetType(Decimal))
                tb.Rows(0)("B1") = ToRoundDown(Decimal.Parse(txtB1Sunpou.Text), 2)
                tb.Rows(1)("B1") = ToRoundDown(Decimal.Parse(txtB1Sunpou.Text), 2)

                tb.Columns.Add("B2", GetType(Decimal))
                tb.Rows(0)("B2") = ToRoundDown(Decimal.Parse(txtB2Sunpou.Text), 2)
                tb.Rows(1)("B2") = ToRoundDown(Decimal.Parse(txtB2Sunpou.Text), 2)

                tb.Columns.Add("t", GetType(Decimal))
                tb.Rows(0)("t") = ToRoundDown(Decimal.Parse(txtTSunpou.Text), 2)
                tb.Rows(1)("t") = ToRoundDown(Decimal.Parse(txtTSunpou.Text), 2)

                tb.Columns.Add("Re", GetType(Decimal))
                tb.Rows(0)("Re") = ToRoundDown(Decimal.Parse(txtTsuWeight.Text), 3)
                tb.Rows(1)("Re") = ToRoundDown(Decimal.Parse(txtTsuWeight.Text) * 9.80665D, 3)

                tb.Columns.Add("H2", GetType(Decimal))
                tb.Rows(0)("H2") = ToRoundDown(Decimal.Parse(txtH2Sunpou.Text), 2)
                tb.Rows(1)("H2") = ToRoundDown(Decimal.Parse(txtH2Sunpou.Text), 2)

                tb.Columns.Add("c2", GetType(Decimal))
                tb.Rows(0)("c2") = ToRoundDown(Decimal.Parse(txtTsuchinenG.Text) / 9.80665D, 2)
                tb.Rows(1)("c2") = ToRoundDown(Decimal.Parse(txtTsuchinenG.Text), 2)

                tb.Columns.Add("荷重", GetType(Decimal))
                ' There is no division by 1000 here, so an entry of 4.9 stays 4.9 in row 1 and
                ' becomes about 0.4997 in row 0.
                tb.Rows(0)("荷重") = Decimal.Parse(txtSenAddWeight.Text) / 9.80665D
                tb.Rows(1)("荷重") = Decimal.Parse(txtSenAddWeight.Text)

                tb.Columns.Add("取り付角", GetType(Decimal))
                tb.Rows(0)("取り付角") = Integer.Parse(txtSenKaku.Text)
                tb.Rows(1)("取り付角") = Integer.Parse(txtSenKaku.Text)

                tb.Columns.Add("摩擦角", GetType(Decimal))
                tb.Rows(0)("摩擦角") = Integer.Parse(txtTsuMkaku.Text)
                tb.Rows(1)("摩擦角") = Integer.Parse(txtTsuMkaku.Text)

                'on=c_c1=H1
                tb.Columns.Add("c1", GetType(Decimal))
                tb.Rows(0)("c1") = ToRoundDown(Decimal.Parse(txtTsuchinenM.Text) / 9.80665D, 2)
                tb.Rows(1)("c1") = ToRoundDown(Decimal.Parse(txtTsuchinenM.Text), 2)

                tb.Columns.Add("H1", GetType(Decimal))
                tb.Rows(0)("H1") = ToRoundDown(Decimal.Parse(txtH1Sunpou.Text), 2)
                tb.Rows(1)("H1") = ToRoundDown(Decimal.Parse(txtH1Sunpou.Text), 2)

            End If

            'セメントブロック正面の受動土圧公式を計算
            Dim Angle1 As Decimal = System.Convert.ToDecimal(((45 + (Integer.Parse(tb.Rows(0)("摩擦角")) / 2)) * 3.1415926535897936) / 180)
            ' Attachment angle θ in radians, read from 取り付角. θ=0 makes Tsinθ zero, and
            ' both ratios then divide by a Decimal zero, which raises DivideByZeroException.
            Dim Angle2 As Decimal = System.Convert.ToDecimal((Integer.Parse(tb.Rows(0)("取り付角")) * 3.14159265358979323846D) / 180)

            '1.重量
            tb.Columns.Add("Wc", GetType(Decimal))
            ' Wc is Rc·B1·B2·t rounded to 3 places, and We is Re·B1·B2·H2 rounded to 2, both with
            ' midpoints away from zero. Example: Rc 2.3, B1 0.5, B2 0.5, t 0.6 gives Wc 0.345; Re
            ' 1.8 with H2 0.4 gives We 0.18.
            tb.Rows(0)("Wc") = Math.Round(Decimal.Parse(tb.Rows(0)("Rc")) * Decimal.Parse(tb.Rows(0)("B1")) * Decimal.Parse(tb.Rows(0)("B2")) * Decimal.Parse(tb.Rows(0)("t")), 3, MidpointRounding.AwayFromZero)
            tb.Rows(1)("Wc") = Math.Round(Decimal.Parse(tb.Rows(1)("Rc")) * Decimal.Parse(tb.Rows(1)("B1")) * Decimal.Parse(tb.Rows(1)("B2")) * Decimal.Parse(tb.Rows(1)("t")), 3, MidpointRounding.AwayFromZero)

            tb.Columns.Add("We", GetType(Decimal))
            tb.Rows(0)("We") = Math.Round(Decimal.Parse(tb.Rows(0)("Re")) * Decimal.Parse(tb.Rows(0)("B1")) * Decimal.Parse(tb.Rows(0)("B2")) * Decimal.Parse(tb.Rows(0)("H2")), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("We") = Math.Round(Decimal.Parse(tb.Rows(1)("Re")) * Decimal.Parse(tb.Rows(1)("B1")) * Decimal.Parse(tb.Rows(1)("B2")) * Decimal.Parse(tb.Rows(1)("H2")), 2, MidpointRounding.AwayFromZero)

            '2.地表面より土圧に掛かる面の上面までの高さ
            tb.Columns.Add("R1", GetType(Decimal))
            ' 4/3 is a Double, so the product is computed in Double and converted back with
            ' Convert.ToDecimal before rounding to 2 places. B2 0.5, t 0.6 and c2 1.2 give 0.48.
            tb.Rows(0)("R1") = Math.Round(System.Convert.ToDecimal((4 / 3) * Decimal.Parse(tb.Rows(0)("B2")) * Decimal.Parse(tb.Rows(0)("t")) * Decimal.Parse(tb.Rows(0)("c2"))), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("R1") = Math.Round(System.Convert.ToDecimal((4 / 3) * Decimal.Parse(tb.Rows(1)("B2")) * Decimal.Parse(tb.Rows(1)("t")) * Decimal.Parse(tb.Rows(1)("c2"))), 2, MidpointRounding.AwayFromZero)

            '3.突き刺し力の垂直力
            tb.Columns.Add("Tsinθ", GetType(Decimal))
            ' Math.Sin takes a Double, so 荷重 is widened and the product converted back to Decimal.
            ' At θ 30 a load of 0.5 gives 0.25.
            tb.Rows(0)("Tsinθ") = Math.Round(System.Convert.ToDecimal(Decimal.Parse(tb.Rows(0)("荷重")) * Math.Sin(Angle2)), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("Tsinθ") = Math.Round(System.Convert.ToDecimal(Decimal.Parse(tb.Rows(1)("荷重")) * Math.Sin(Angle2)), 2, MidpointRounding.AwayFromZero)

            'Sf=(1+2+3)/3
            tb.Columns.Add("発生安全率", GetType(Decimal))
            ' Sf is the sum of the three resisting terms over the vertical pull, worked in
            ' Decimal. With Wc 0.345, We 0.18, R1 0.48 and Tsinθ 0.25 it is 1.005 / 0.25 = 4.02.
            tb.Rows(0)("発生安全率") = Math.Round((Decimal.Parse(tb.Rows(0)("Wc")) + Decimal.Parse(tb.Rows(0)("We")) + Decimal.Parse(tb.Rows(0)("R1"))) / Decimal.Parse(tb.Rows(0)("Tsinθ")), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("発生安全率") = Math.Round((Decimal.Parse(tb.Rows(1)("Wc")) + Decimal.Parse(tb.Rows(1)("We")) + Decimal.Parse(tb.Rows(1)("R1"))) / Decimal.Parse(tb.Rows(1)("Tsinθ")), 2, MidpointRounding.AwayFromZero)

            '設定ファイルから読み込む
            tb.Columns.Add("引揚力安全率", GetType(Decimal))
            ' The text is converted with CType; blank or non-numeric text throws and lands in the
            ' general catch.
            tb.Rows(0)("引揚力安全率") = Math.Round(CType(txtAnzen1.Text, Decimal), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("引揚力安全率") = Math.Round(CType(txtAnzen1.Text, Decimal), 2, MidpointRounding.AwayFromZero)

            '判断フラグ
            If rdoKgf.Checked = True Then
                ' The row compared follows the unit choice, row 0 for kgf and row 1 for kN. The
                ' test is strictly greater, so a factor equal to the required one is NOT OK and
                ' gets the sign "<".
                If Decimal.Parse(tb.Rows(0)("発生安全率")) > Decimal.Parse(tb.Rows(0)("引揚力安全率")) Then
                    strInHandan = "OK"
                    strInFugou = ">"
                Else
                    strInHandan = "NOT OK"
                    strInFugou = "<"
                End If
            ElseIf rdoKn.Checked = True Then
                If Decimal.Parse(tb.Rows(1)("発生安全率")) > Decimal.Parse(tb.Rows(1)("引揚力安全率")) Then
                    strInHandan = "OK"
                    strInFugou = ">"
                Else
                    strInHandan = "NOT OK"
                    strInFugou = "<"
                End If
            End If

            'Pe 4.コンクリートブロック正面の受動土圧
            '=1/2*Re*(H1^2-H2^2)*B2*(TAN(Angle1))^2+2*c1*B2*t*TAN(Angle1)
            tb.Columns.Add("コンクリートブロック正面の受動土圧", GetType(Decimal))
            ' Angle1 is 45° + φ/2 in radians, with φ from 摩擦角; φ 30 gives 60° and a Tan² of 3.
            ' VB's ^ yields Double, so most of the expression is evaluated in Double and CDec
            ' brings it back. Example: Re 1.8, H1 1.0, H2 0.4, B2 0.5, c1 0 gives
            ' 0.5·1.8·0.84·0.5·3 = 1.134, rounded to 1.13.
            tb.Rows(0)("コンクリートブロック正面の受動土圧") = Math.Round(CDec(System.Convert.ToDecimal((1 / 2) * Decimal.Parse(tb.Rows(0)("Re")) * ((Decimal.Parse(tb.Rows(0)("H1")) ^ 2) - (Decimal.Parse(tb.Rows(0)("H2")) ^ 2))) * Decimal.Parse(tb.Rows(0)("B2")) * (System.Math.Tan(Angle1) ^ 2) + (2 * Decimal.Parse(tb.Rows(0)("c1")) * Decimal.Parse(tb.Rows(0)("B2")) * Decimal.Parse(tb.Rows(0)("t"))) * System.Math.Tan(Angle1)), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("コンクリートブロック正面の受動土圧") = Math.Round(CDec(System.Convert.ToDecimal((1 / 2) * Decimal.Parse(tb.Rows(1)("Re")) * ((Decimal.Parse(tb.Rows(1)("H1")) ^ 2) - (Decimal.Parse(tb.Rows(1)("H2")) ^ 2))) * Decimal.Parse(tb.Rows(1)("B2")) * (System.Math.Tan(Angle1) ^ 2) + (2 * Decimal.Parse(tb.Rows(1)("c1")) * Decimal.Parse(tb.Rows(1)("B2")) * Decimal.Parse(tb.Rows(1)("t"))) * System.Math.Tan(Angle1)), 2, MidpointRounding.AwayFromZero)

            'Cf 5.コンクリートブロック底面の抵抗
            '=4/3*B1*B2*c2
            tb.Columns.Add("コンクリートブロック底面の抵抗", GetType(Decimal))
            ' Follows the same Double-then-Decimal path as R1, with B1 in place of t. B1 0.5, B2
            ' 0.5 and c2 1.2 give 0.4.
            tb.Rows(0)("コンクリートブロック底面の抵抗") = Math.Round(System.Convert.ToDecimal((4 / 3) * Decimal.Parse(tb.Rows(0)("B1")) * Decimal.Parse(tb.Rows(0)("B2")) * Decimal.Parse(tb.Rows(0)("c2"))), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("コンクリートブロック底面の抵抗") = Math.Round(System.Convert.ToDecimal((4 / 3) * Decimal.Parse(tb.Rows(1)("B1")) * Decimal.Parse(tb.Rows(1)("B2")) * Decimal.Parse(tb.Rows(1)("c2"))), 2, MidpointRounding.AwayFromZero)

            '6.荷重による水平力 横押し力:Rh
            '= T * COS(Angle2)
            tb.Columns.Add("荷重による水平力", GetType(Decimal))
            ' Uses Math.Cos of the same Angle2. At θ 90 the cosine is a tiny nonzero Double,
            ' rounding to 2 places makes Rh 0.00, and the division below then raises
            ' DivideByZeroException.
            tb.Rows(0)("荷重による水平力") = Math.Round(System.Convert.ToDecimal(Decimal.Parse(tb.Rows(0)("荷重")) * Math.Cos(Angle2)), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("荷重による水平力") = Math.Round(System.Convert.ToDecimal(Decimal.Parse(tb.Rows(1)("荷重")) * Math.Cos(Angle2)), 2, MidpointRounding.AwayFromZero)

            '項数増加
            intGyo += 1


            'S 平行安全発生
            'Sf' Sf = (Pe + Cf) / Rh
            tb.Columns.Add("平行安全発生率", GetType(Decimal))
            ' Sf' = (Pe + Cf) / Rh in Decimal. Pe 1.13, Cf 0.4 and Rh 0.43 (0.5·cos 30°) give 1.53
            ' / 0.43 ≈ 3.558, rounded to 3.56.
            tb.Rows(0)("平行安全発生率") = Math.Round((Decimal.Parse(tb.Rows(0)("コンクリートブロック正面の受動土圧")) + Decimal.Parse(tb.Rows(0)("コンクリートブロック底面の抵抗"))) / (Decimal.Parse(tb.Rows(0)("荷重による水平力"))), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("平行安全発生率") = Math.Round((Decimal.Parse(tb.Rows(1)("コンクリートブロック正面の受動土圧")) + Decimal.Parse(tb.Rows(1)("コンクリートブロック底面の抵抗"))) / (Decimal.Parse(tb.Rows(1)("荷重による水平力"))), 2, MidpointRounding.AwayFromZero)

            '項数増加
            intGyo += 1

            '設定ファイルから読み込む
            tb.Columns.Add("水平力安全率", GetType(Decimal))
            ' Read like 引揚力安全率, so txtAnzen2 must hold a valid number even when the uplift check
            ' is already NOT OK.
            tb.Rows(0)("水平力安全率") = Math.Round(CType(txtAnzen2.Text, Decimal), 2, MidpointRounding.AwayFromZero)
            tb.Rows(1)("水平力安全率") = Math.Round(CType(txtAnzen2.Text, Decimal), 2, MidpointRounding.AwayFromZero)

            '判断フラグ
            If rdoKgf.Checked = True Then
                ' Uses the same row choice and strict comparison as the uplift check, but sets
                ' strSuiHandan and strSuiFugou.
                If Decimal.Parse(tb.Rows(0)("平行安全発生率")) > Decimal.Parse(tb.Rows(0)("水平力安全率")) Then
                    strSuiHandan = "OK"
                    strSuiFugou = ">"
                Else
                    strSuiHandan = "NOT OK"
                    strSuiFugou = "<"
                End If
            ElseIf rdoKn.Checked = True Then
                If Decimal.Parse(tb.Rows(1)("平行安全発生率")) > Decimal.Parse(tb.Rows(1)("水平力安全率")) Then
                    strSuiHandan = "OK"
                    strSuiFugou = ">"
                Else
                    strSuiHandan = "NOT OK"
                    strSuiFugou = "<"
                End If
            End If

        Catch exp As DivideByZeroException
            ' A division by a zero Tsinθ or Rh ends here. Both catches set FlagCal False, call
            ' tb.Reset and leave before any result form is created.
            FlagCal = False
            MsgBox("0除算が発生しています。入力データを確認して下さい。", MsgBoxStyle.Exclamation, "計算エラー")
            tb.Reset() '行のクリア
            Exit Sub
        Catch ex As Exception
            ' Every other failure, such as unparsable text from Decimal.Parse or Integer.Parse,
            ' comes here with a generic message.
            FlagCal = False
            MsgBox("入力データを確認して下さい。", MsgBoxStyle.Exclamation)
            tb.Reset() '行のクリア
            Exit Sub
        End Try

        '開いているフォームがある場合は、それを閉じる
        Dim openForm As Form
        ' Forms owned by this one are closed before the new result form is created and shown.
        For Each openForm In OwnedForms
            openForm.Close()
        Next

        '計算表示フォームを表示する
        Dim CalcResultForm As New CalculationResultForm

        '計算画面をモーダルで開く
        Using CalcResultForm
            'M1001 011 2012/04/06 START ビューワにアイコンが表示される為追記
            CalcResultForm.ShowInTaskbar = False
            'M1001 011 2012/04/06 E N D

            CalcResultForm.ShowDialog()
        End Using

    End Sub

#End Region

#Region "パラメータ入力変更イベント"

    ''' <summary>
    ''' Shared by the H1 and t boxes, so H2 is refreshed whenever either loses focus. It does
    ''' nothing until both boxes hold text.
    ''' </summary>
    Private Sub txtH1Sunpou_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH1Sunpou.Leave, txtTSunpou.Leave
        If txtH1Sunpou.Text = "" Or txtTSunpou.Text = "" Then
            Exit Sub
        End If

        Dim dH1 As Decimal
        Dim dT As Decimal
        Dim dH2 As Decimal
        Dim dTmp As Decimal

        ' A non-numeric entry sends focus back to the offending box and leaves txtH2Sunpou
        ' unchanged.
        If Decimal.TryParse(txtH1Sunpou.Text, dTmp) = True Then

            dH1 = Decimal.Parse(txtH1Sunpou.Text)

        Else
            '入力が無ければ、フォーカスを戻す
            txtH1Sunpou.Focus()
            Exit Sub
        End If

        '数字をチェック
        If Decimal.TryParse(txtTSunpou.Text, dTmp) = True Then

            dT = Decimal.Parse(txtTSunpou.Text)

        Else
            '入力が無ければ、フォーカスを戻す
            txtTSunpou.Focus()
            Exit Sub
        End If

        '計算処理
        dH2 = dH1 - dT

        ' H2 = H1 − t with no range check. H1 1.0 and t 0.6 give 0.4, and a t above H1 gives a
        ' negative H2 that the calculation then uses.
        txtH2Sunpou.Text = dH2.ToString()

    End Sub

#End Region

End Class
