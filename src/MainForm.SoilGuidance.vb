' Shows input guidance in the rtxtMessage box whenever one of the soil or concrete input fields
' gets focus, replacing the previous field's guidance. Each handler builds its text and then
' assigns it to the box. The cohesion handlers choose the range line from the unit radio buttons
' rdoKgf and rdoKn. The concrete handler instead fills the class-level line array, sets lineCnt
' and writes the entries to the box in a loop.
Imports System

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub cmbTsutiSyurui_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTsutiSyurui.GotFocus
        Dim msg As String = "　<<土の種類>>" + System.Environment.NewLine + System.Environment.NewLine
        msg = msg + "　土の種類を選択" + System.Environment.NewLine
        msg = msg + "  参考値は、「ヘルプ」→「地盤の諸元表」"

        rtxtMessage.Text = msg
    End Sub

    Private Sub txtTsuchinenM_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuchinenM.GotFocus
        Dim msg As String = "　<<土の粘着力(掘削前)>>" + System.Environment.NewLine + System.Environment.NewLine
        msg = msg + "　土の粘着力(掘削前)を入力" + System.Environment.NewLine
        ' The range line follows the selected unit: 0 to 30.000 for rdoKgf or 0 to 300.00 for
        ' rdoKn. If neither button is checked, no range line is added.
        If rdoKgf.Checked = True Then
            msg += "   【入力可能範囲 0～30.000】" + System.Environment.NewLine
        ElseIf rdoKn.Checked = True Then
            msg += "　 【入力可能範囲 0～300.00】" + System.Environment.NewLine
        End If
        msg = msg + "  参考値は、「ヘルプ」→「地盤の諸元表」を参照"

        rtxtMessage.Text = msg
    End Sub

    Private Sub txtTsuchinenG_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuchinenG.GotFocus
        Dim msg As String = "　<<土の粘着力(掘削後)>>" + System.Environment.NewLine + System.Environment.NewLine
        msg = msg + "　土の粘着力(掘削後)を入力" + System.Environment.NewLine
        ' The same unit-dependent range choice applies as for the pre-excavation cohesion.
        If rdoKgf.Checked = True Then
            msg += "  【入力可能範囲 0～30.000】" + System.Environment.NewLine
        ElseIf rdoKn.Checked = True Then
            msg += "　【入力可能範囲 0～300.00】" + System.Environment.NewLine
        End If
        msg = msg + "　0.500～5.000 t/㎡ (5.00～50.00kN/㎡) 程度"

        rtxtMessage.Text = msg
    End Sub

    Private Sub txtTsuMkaku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuMkaku.GotFocus
        Dim msg As String = "　<<土の内部摩擦角Φ>>" + System.Environment.NewLine + System.Environment.NewLine
        msg = msg + "　土の内部摩擦角を入力" + System.Environment.NewLine
        msg = msg + "　【入力可能範囲 0～60】" + System.Environment.NewLine
        msg = msg + "  参考値は、「ヘルプ」→「地盤の諸元表」を参照" + System.Environment.NewLine

        rtxtMessage.Text = msg
    End Sub

    Private Sub txtTsuWeight_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuWeight.GotFocus
        Dim msg As String = "　<<土の単位重量>>" + System.Environment.NewLine + System.Environment.NewLine
        msg = msg + "　土の単位重量を入力" + System.Environment.NewLine
        msg = msg + "　【入力可能範囲 0.100～3.000】" + System.Environment.NewLine
        msg = msg + "  参考値は、「ヘルプ」→「地盤の諸元表」を参照"

        rtxtMessage.Text = msg
    End Sub

    Private Sub txtConTaniWeight_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtConTaniWeight.GotFocus
        Dim idx As Integer

        ' lineCnt is reset and incremented before each later entry, so it ends at 4 with entries 0
        ' through 4 filled, and the loop below writes exactly those.
        lineCnt = 0
        '-------------------------------------
        ' メッセージ
        ' <<コンクリートブロックの単位重量>>
        '-------------------------------------
        line(lineCnt) = "　<<コンクリートブロックの単位重量>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""

        lineCnt = lineCnt + 1
        line(lineCnt) = "　コンクリートの単位重量を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "  【入力可能範囲 0.100～3.000】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "  参考値 : 2.3 t/㎥   "

        For idx = 0 To lineCnt
            ' Empty entries become a single space, so the blank separator after the heading is
            ' still written as its own line.
            If line(idx) = "" Then
                line(idx) = " "
            End If
            ' Entry 0 assigns Text, which clears the previous field's message. Later entries are
            ' appended, and an entry at index MAXLINE is appended without a trailing newline.
            If idx = 0 Then
                rtxtMessage.Text = line(idx) + System.Environment.NewLine
            ElseIf idx = MAXLINE Then
                rtxtMessage.AppendText(line(idx))
            Else
                If idx <> MAXLINE AndAlso idx <> 0 Then
                    rtxtMessage.AppendText(line(idx) + System.Environment.NewLine)
                End If
            End If
        Next
    End Sub

End Class
