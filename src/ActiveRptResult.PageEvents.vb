' Shows progress for a two-page report: the page-start handler creates the wait dialog before page
' 1 and reports each page number, and the page-end handler closes it after page 2.
Imports gyoumuKouzou
Imports gyoumuKouzou.shisan
Imports ShisanCalc2007
Imports MathTextBox

Partial Public Class ActiveRptResult
    Inherits DataDynamics.ActiveReports.ActiveReport3
    'コンクリートブロックの検討

    Private Sub ActiveRptResult_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        'ページ開始時
        If Me.m_nowPage = 1 Then    'データ取得前(１ページ目出力前)
            m_waitDlg = New dlgWait(2)  '2ﾍﾟｰｼﾞ分
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If

        m_waitDlg.NowCount(Me.m_nowPage.ToString)
    End Sub

    Private Sub ActiveRptResult_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        'ページ終了時
        If Me.m_nowPage = 2 Then
            m_waitDlg.CloseDlg()
        End If

        ' The dialog exists only if this counter was 1 at an earlier page start.
        Me.m_nowPage += 1
    End Sub
End Class
