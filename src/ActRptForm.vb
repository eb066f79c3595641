''' <summary>
''' Shows a calculation-result report in a viewer and lets the user save it as a PDF. On load, the
''' form sizes and centres itself, adds a PDF-save button to the viewer toolbar, then removes and
''' relabels toolbar tools by index. It then runs an ActiveRptResult and gives its document to the
''' viewer. A toolbar click with the button's Id 1000 calls PdfExport, which runs a separate report
''' instance and writes it to the file the user picks. AddExportMenu must run before ChangeMenu,
''' because ChangeMenu's indices count the inserted button.
''' </summary>
Public Class ActRptForm
    Private frm As ActRptForm

    Private Sub ActRptForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Setting()
        AddExportMenu()
        ChangeMenu()
        ' A local report is built for the viewer. The Finally block disposes it whether Run
        ' succeeds or throws. On failure the viewer gets no document and only the message box
        ' appears.
        Dim rpt As ActiveRptResult = New ActiveRptResult
        Try
            '帳表出力処理
            rpt.Run()
            Me.Viewer1.Document = rpt.Document
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            rpt.Dispose()
        End Try
    End Sub

#Region " Setting Form "
    Private Sub Setting()
        '******************************
        ' Initialize Style
        '******************************
        Me.Icon = My.Resources.icon
        '******************************
        ' << FORMサイズ >>
        ' FormControl.ChangeFormSize(<Form Name>, True, 【W】, 【H】, 【Ctl区間X】, 【Ctl区間B】)
        ' ※FormControl.ChangeFormSizeを使う場合は、スタートアップ時に  |表示位置は指定のままとする  としておく
        Gslsn08.Sys.FormControl.ChangeFormSize(Me, True, 1000, 860)
        ' << 実行位置 >> フォームを画面中央へ
        Me.CenterToScreen()
    End Sub
#End Region

#Region "属性追加"

    '************************************************************************
    ' <機能>Viewerツールバーへのエクスポート関連ボタン追加
    '************************************************************************
    Private Sub AddExportMenu()
        'PDF保存
        Dim SavePdfItem As New DataDynamics.ActiveReports.Toolbar.Button
        SavePdfItem.ImageIndex = 13
        SavePdfItem.ButtonStyle = DataDynamics.ActiveReports.Toolbar.ButtonStyle.TextImage
        SavePdfItem.Caption = "PDFの保存"
        ' This Id must equal the Case value in Viewer1_ToolClick. If the two differ, the button
        ' does nothing.
        SavePdfItem.Id = 1000
        SavePdfItem.ToolTip = "PDF形式で保存"
        ' Inserting at position 3 moves every later tool up by one. ChangeMenu's hard-coded
        ' indices depend on this shift.
        Me.Viewer1.Toolbar.Tools.Insert(3, SavePdfItem)
    End Sub

    '************************************************************************
    ' <機能>Viewerツールバークリック時の処理分岐
    ' <引数>sender  :呼び出し元オブジェクト
    ' <引数>e       :イベントオプション
    '************************************************************************
    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            ' Only Id 1000 is routed. Clicks on any other tool do nothing here.
            Select Case e.Tool.Id
                Case 1000 'PDF Save
                    Me.PdfExport()
            End Select
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show(ex.ToString)
        End Try
    End Sub

    '************************************************************************
    ' <機能>PDFファイルエクスポート処理
    '************************************************************************
    Private Sub PdfExport()
        Dim sfd As New System.Windows.Forms.SaveFileDialog
        Dim pdfexp As New DataDynamics.ActiveReports.Export.Pdf.PdfExport
        Dim rpt As New ActiveRptResult
        Try
            sfd.AddExtension = True
            sfd.DefaultExt = "pdf"
            sfd.Filter = "PDFファイル(*.pdf)|*.pdf"
            Dim str As String = "コンクリートブロック設計計算検討結果"
            ' The default name is the title followed by today's date as eight digits (yyyyMMdd) in
            ' parentheses. AddExtension with DefaultExt adds ".pdf" when the user types no
            ' extension.
            sfd.FileName = str & "(" & System.DateTime.Now.Date.ToString("yyyyMMdd") & ")"

            If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Each export runs its own report instance rather than reusing the one from load.
                ' That one was already disposed in the Load handler's Finally block.
                rpt.Run(True)
                pdfexp.Export(rpt.Document, sfd.FileName)
            Else
                ' Returning inside Try still runs the Finally disposals. It also skips the success
                ' message, as the return in Catch does.
                Return
            End If
        Catch ex As Exception
            Gslsn08.Win.Forms.MessageBoxCust.Show("PDFのエクスポートに失敗しました。" + vbCrLf + vbCrLf + ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        Finally
            sfd.Dispose()
            rpt.Dispose()
            pdfexp.Dispose()
        End Try
        ' This line is reached only after the dialog returned OK and the export raised no
        ' exception.
        Gslsn08.Win.Forms.MessageBoxCust.Show(sfd.FileName + vbCrLf + "に保存しました。", "PDF Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

#End Region

#Region "メニュー制御"
    '************************************************************************
    ' <機能>Viewerツールバーメニュー制御 (機能制限等)
    '************************************************************************
    Private Sub ChangeMenu()
        '所与項目制限
        Me.Viewer1.Toolbar.Tools.RemoveAt(24)
        ' Removals go from the highest index down. Each RemoveAt therefore leaves the positions of
        ' the lower tools still to be removed unchanged.
        Me.Viewer1.Toolbar.Tools.RemoveAt(23)
        Me.Viewer1.Toolbar.Tools.RemoveAt(22)
        Me.Viewer1.Toolbar.Tools.RemoveAt(21)
        Me.Viewer1.Toolbar.Tools.RemoveAt(6)
        Me.Viewer1.Toolbar.Tools.RemoveAt(5)
        Me.Viewer1.Toolbar.Tools.RemoveAt(1)
        Me.Viewer1.Toolbar.Tools.RemoveAt(0)

        ' These indices refer to the list after the eight removals. For example, the tool at index
        ' 2 after the PDF insert is now at index 0, because indices 0 and 1 were removed.
        Me.Viewer1.Toolbar.Tools(0).Caption = "印刷"
        Me.Viewer1.Toolbar.Tools(0).ToolTip = "印刷"
        Me.Viewer1.Toolbar.Tools(3).ToolTip = "検索"
        Me.Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"
        Me.Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"
        Me.Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"
        Me.Viewer1.Toolbar.Tools(9).ToolTip = "縮小"
        Me.Viewer1.Toolbar.Tools(10).ToolTip = "拡大"
        Me.Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"
        Me.Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"
        Me.Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"
        Me.Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"

    End Sub

#End Region

End Class
