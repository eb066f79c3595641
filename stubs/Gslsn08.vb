' Stand-in for Gslsn08, the maker's common library, which can't be had here.
' Only the members that ConcreteBlock calls, written from its callers.

Namespace Gslsn08.Sys

    Public Class Check

        ''' <summary>
        ''' Range check of a text box on leaving it. An empty box passes when allowEmpty is True
        ''' (every caller passes True); a value outside min..max is refused with a message that
        ''' gives the range, the box gets the focus back, and False comes back.
        ''' </summary>
        Public Shared Function CheckValueScope(ByVal box As TextBox, ByVal min As String, ByVal max As String, ByVal unused As Boolean, ByVal allowEmpty As Boolean) As Boolean
            If box.Text = "" Then Return allowEmpty
            Dim value As Decimal
            If Decimal.TryParse(box.Text, value) AndAlso value >= CDec(min) AndAlso value <= CDec(max) Then Return True
            MessageBox.Show("入力可能範囲は " & min & "～" & max & " です。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            box.Focus()
            box.SelectAll()
            Return False
        End Function

    End Class

    Public Class MathSn

        ''' <summary>Cuts the value to the given number of decimals (toward zero).</summary>
        Public Shared Function MyRoundDown(ByVal value As Object, ByVal digits As Integer, ByVal unused As Boolean, ByVal unusedFormat As String) As Decimal
            Dim scale As Decimal = CDec(Math.Pow(10, digits))
            Return Decimal.Truncate(CDec(value) * scale) / scale
        End Function

    End Class

    Public Class FormControl

        Public Shared Sub ChangeFormSize(ByVal form As Form, ByVal unused As Boolean, ByVal width As Integer, ByVal height As Integer)
            form.Size = New Size(width, height)
        End Sub

    End Class

End Namespace

Namespace Gslsn08.Win.Forms

    Public Class MessageBoxCust

        Public Shared Function Show(ByVal text As String, Optional ByVal caption As String = "", Optional ByVal buttons As MessageBoxButtons = MessageBoxButtons.OK, Optional ByVal icon As MessageBoxIcon = MessageBoxIcon.None) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

    End Class

End Namespace
