' Shows the results held in the shared table tb and lets the user switch units, print or close.
' Row 0 of tb feeds the tf display and row 1 feeds the kN display. Load copies the main form's
' unit choice, fills the value labels from the matching row, and shows the safety factors,
' inequality signs and judgments from shared strings. The two radio handlers repeat the
' unit-specific part of Load and record the shown row in ResultrdoFlg. Closing resets tb, so the
' table must be filled again before this form is shown next.
Imports PLCMessage.frmMessageBox

Public Class CalculationResultForm
    ''' <summary>
    ''' DataTable.Reset removes both rows and columns, so any code reading tb after this form closes
    ''' finds it empty.
    ''' </summary>
    Private Sub CalculationResultForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        '印刷テーブル初期化
        tb.Reset()
    End Sub

    Private Sub CalculationResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The print button is shown only when both the uplift and horizontal judgments are exactly
        ' "OK". Any other value leaves it as the designer set it.
        If strInHandan = "OK" And strSuiHandan = "OK" Then
            btnPrint.Visible = True
        End If

        ' If neither unit button on the main form is checked, no value labels are filled and
        ' ResultrdoFlg keeps whatever value it had before.
        If MainForm.rdoKgf.Checked Then
            rdoKgf.Select()
            lblConTeiko.Text = "[tf]"
            lblInyou.Text = "[tf]"
            lblSyoumenJyudou.Text = "[tf]"
            lblTeimenTeiko.Text = "[tf]"
            lblSuiheiNijyu.Text = "[tf]"
            '引揚力
            lblConWholeWeight.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("Wc")) 'コンクリートブロック総重量 Wc
            lblTsuchiAboveWeight.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("We")) 'コンクリートブロック上面の土の総重量 We
            lblConSyuteikou.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("R1")) 'コンクリートブロックの周面抵抗 R1
            lblSuityokuInyou.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("Tsinθ")) 'Tsinθ
            lblInHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(0).Item("発生安全率")) '発生安全率
            '水平力
            lblJyudouDoatsu.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("コンクリートブロック正面の受動土圧"))
            lblTeimenTeikou.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("コンクリートブロック底面の抵抗"))
            lblSuiheiryoku.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("荷重による水平力"))
            lblSuiHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(0).Item("平行安全発生率"))
            ' ResultrdoFlg records which row is on screen: 0 for the tf row, 1 for the kN row.
            ResultrdoFlg = 0
        ElseIf MainForm.rdoKn.Checked Then
            rdoKn.Select()
            lblConTeiko.Text = "[kN]"
            lblInyou.Text = "[kN]"
            lblSyoumenJyudou.Text = "[kN]"
            lblTeimenTeiko.Text = "[kN]"
            lblSuiheiNijyu.Text = "[kN]"
            '引揚力
            lblConWholeWeight.Text = String.Format("{0:####0.000}", tb.Rows(1).Item("Wc")) 'コンクリートブロック総重量 Wc
            lblTsuchiAboveWeight.Text = String.Format("{0:####0.000}", tb.Rows(1).Item("We")) 'コンクリートブロック上面の土の総重量 We
            ' In the kN display, R1, Tsinθ and the horizontal-force values are rounded to two
            ' decimals, while Wc and We keep three.
            lblConSyuteikou.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("R1")) 'コンクリートブロックの周面抵抗 R1
            lblSuityokuInyou.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("Tsinθ")) 'Tsinθ
            lblInHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("発生安全率")) '発生安全率
            '水平力
            lblJyudouDoatsu.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("コンクリートブロック正面の受動土圧"))
            lblTeimenTeikou.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("コンクリートブロック底面の抵抗"))
            lblSuiheiryoku.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("荷重による水平力"))
            lblSuiHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("平行安全発生率"))
            ResultrdoFlg = 1
        End If

        ' Both safety factors are read from row 0 whatever unit is shown, and are formatted with
        ' one decimal, so 2.04 shows as 2.0.
        lblInyouAnzen.Text = String.Format("{0:#0.0}", tb.Rows(0).Item("引揚力安全率")) '引揚力安全率
        lblSuiheiAnzen.Text = String.Format("{0:#0.0}", tb.Rows(0).Item("水平力安全率")) '水平力安全率

        lblInFugou.Text = strInFugou '引揚力不等号
        lblSuiFugou.Text = strSuiFugou '水平力不等号

        '判定
        If strInHandan = "NOT OK" Then
            lblInyouHandan.ForeColor = Color.Red
        End If
        If strSuiHandan = "NOT OK" Then
            lblSyuheiHandan.ForeColor = Color.Red
        End If
        ' The judgment text is set after the colour and is shown as given, whatever its value.
        lblInyouHandan.Text = strInHandan '引揚力判定
        lblSyuheiHandan.Text = strSuiHandan '水平力判定
    End Sub

    '閉じる
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    '印刷
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Printing is reached only through the dialog that Chusyaku opens.
        Chusyaku()
    End Sub

    '柱書テーブル作成
    Private Sub Chusyaku()
        ' Using disposes the modal dialog once ShowDialog returns. The dialog result is not
        ' inspected here.
        Using dlg As New dlgTyuusyaku()
            dlg.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' This repeats the tf branch of Load so the user can switch units after loading. When changing
    ''' a format or a column name, change it in both places.
    ''' </summary>
    Private Sub rdoKgf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.Click
        lblConTeiko.Text = "[tf]"
        lblInyou.Text = "[tf]"
        lblSyoumenJyudou.Text = "[tf]"
        lblTeimenTeiko.Text = "[tf]"
        lblSuiheiNijyu.Text = "[tf]"
        '引揚力
        lblConWholeWeight.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("Wc")) 'コンクリートブロック総重量 Wc
        lblTsuchiAboveWeight.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("We")) 'コンクリートブロック上面の土の総重量 We
        lblConSyuteikou.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("R1")) 'コンクリートブロックの周面抵抗 R1
        lblSuityokuInyou.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("Tsinθ")) 'Tsinθ
        lblInHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(0).Item("発生安全率")) '発生安全率
        '水平力
        lblJyudouDoatsu.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("コンクリートブロック正面の受動土圧"))
        lblTeimenTeikou.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("コンクリートブロック底面の抵抗"))
        lblSuiheiryoku.Text = String.Format("{0:####0.000}", tb.Rows(0).Item("荷重による水平力"))
        lblSuiHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(0).Item("平行安全発生率"))
        ResultrdoFlg = 0
    End Sub
    ''' <summary>
    ''' This mirrors the kN branch of Load and must stay in step with it, including the two-decimal
    ''' formats.
    ''' </summary>
    Private Sub rdoKn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.Click
        lblConTeiko.Text = "[kN]"
        lblInyou.Text = "[kN]"
        lblSyoumenJyudou.Text = "[kN]"
        lblTeimenTeiko.Text = "[kN]"
        lblSuiheiNijyu.Text = "[kN]"
        '引揚力
        lblConWholeWeight.Text = String.Format("{0:####0.000}", tb.Rows(1).Item("Wc")) 'コンクリートブロック総重量 Wc
        lblTsuchiAboveWeight.Text = String.Format("{0:####0.000}", tb.Rows(1).Item("We")) 'コンクリートブロック上面の土の総重量 We
        lblConSyuteikou.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("R1")) 'コンクリートブロックの周面抵抗 R1
        lblSuityokuInyou.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("Tsinθ")) 'Tsinθ
        lblInHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("発生安全率")) '発生安全率
        '水平力
        lblJyudouDoatsu.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("コンクリートブロック正面の受動土圧"))
        lblTeimenTeikou.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("コンクリートブロック底面の抵抗"))
        lblSuiheiryoku.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("荷重による水平力"))
        lblSuiHasseiAnzen.Text = String.Format("{0:####0.00}", tb.Rows(1).Item("平行安全発生率"))
        ResultrdoFlg = 1
    End Sub
End Class
