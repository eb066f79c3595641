Partial Public Class MainForm

    ''' <summary>Every input field, in the window's tab order.</summary>
    Private Function InputBoxes() As TextBox()
        Return New TextBox() {txtTsuchinenM, txtTsuchinenG, txtTsuMkaku, txtTsuWeight, txtConTaniWeight,
                              txtB1Sunpou, txtB2Sunpou, txtTSunpou, txtH1Sunpou, txtH2Sunpou, txtSenAddWeight, txtSenKaku, txtAnzen1, txtAnzen2}
    End Function

    ''' <summary>
    ''' Before a calculation: the first empty input is named in a message
    ''' (its Tag holds the name), gets the focus, and False comes back.
    ''' </summary>
    Private Function CheckTextNULL() As Boolean
        For Each box As TextBox In InputBoxes()
            If box.Text = "" Then
                MsgBox(box.Tag & " を入力して下さい。", MsgBoxStyle.Exclamation, "入力エラー")
                box.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' On leaving a field: text that is not a number is refused with a message and the field keeps
    ''' the focus. An empty field passes; the range check deals with it.
    ''' </summary>
    Private Function InputMojiCheck(ByVal box As TextBox) As Boolean
        Dim value As Decimal
        If box.Text = "" OrElse Decimal.TryParse(box.Text, value) Then Return True
        MsgBox("数値を入力して下さい。", MsgBoxStyle.Exclamation, "入力エラー")
        box.Focus()
        box.SelectAll()
        Return False
    End Function

End Class
