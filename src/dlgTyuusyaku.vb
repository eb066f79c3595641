''' <summary>
''' 柱書: asks for the heading note printed on the report, then opens the report preview.
''' </summary>
Public Class dlgTyuusyaku

    Private Sub dlgTyuusyaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-----アイコン表示
        Me.Icon = My.Resources.icon
    End Sub

    ''' <summary>OK stores the note for the report and shows the preview modally.</summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Ipbox = txtTyuusyaku.Text
        Using frm As New ActRptForm
            frm.ShowInTaskbar = False
            frm.ShowDialog()
        End Using
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
