' Stand-in for dlgWait of the gyoumuKouzou library, which can't be had here: a small window
' that shows a text and the page being made out of the total given to New.

Namespace gyoumuKouzou

    Public Class dlgWait
        Inherits Form

        Private ReadOnly lblText As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly lblCount As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Private ReadOnly total As Integer

        Public Sub New(ByVal total As Integer)
            Me.total = total
            Text = "作成中"
            FormBorderStyle = FormBorderStyle.FixedDialog
            ControlBox = False
            ShowInTaskbar = False
            StartPosition = FormStartPosition.CenterScreen
            ClientSize = New Size(260, 70)
            Controls.Add(lblCount)
            Controls.Add(lblText)
        End Sub

        Public Property FreeText As String
            Get
                Return lblText.Text
            End Get
            Set(ByVal value As String)
                lblText.Text = value
            End Set
        End Property

        ''' <summary>Shows the page now being made.</summary>
        Public Sub NowCount(ByVal page As String)
            lblCount.Text = page & " / " & total & " ページ"
            Refresh()
        End Sub

        Public Sub CloseDlg()
            Close()
        End Sub

    End Class

End Namespace
