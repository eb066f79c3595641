Imports System.Diagnostics
Imports System.IO
Imports System.Text.RegularExpressions
Imports ConcreteBlock
Imports DataDynamics.ActiveReports.Document

''' <summary>印刷: the heading-note dialog, the report preview and Save as PDF.</summary>
<Collection("UI")>
Public Class ReportTests

    ''' <summary>
    ''' Calculates the good case, switches the result window to the unit asked for, clicks 印刷,
    ''' types the note and OK; inspect then reads the preview (what it opens is answered by more),
    ''' and each window is closed when its answer is done.
    ''' </summary>
    Private Shared Sub Preview(ByVal kN As Boolean, ByVal inspect As Action(Of ActRptForm), ByVal ParamArray more() As Action(Of Form))
        ' Settings are reset so the result window opens in kgf, and kN comes only from the switch
        ' below.
        DefaultSettings()
        ' Answers must follow the order in which the windows open: the result window, then the
        ' note dialog that 印刷 opens, then the preview that OK opens. Each later window opens while
        ' the one before is still inside its click, so the result window closes only after the
        ' preview is done.
        Dim answers As New List(Of Action(Of Form)) From {
            Sub(r)
                Dim result = DirectCast(r, CalculationResultForm)
                If kN Then result.rdoKn.PerformClick()
                result.btnPrint.PerformClick()
                result.Close()
            End Sub,
            Sub(d)
                Dim note = DirectCast(d, dlgTyuusyaku)
                note.txtTyuusyaku.Text = "テスト工事 柱書"
                note.btnOK.PerformClick()
            End Sub,
            Sub(p)
                inspect(DirectCast(p, ActRptForm))
                p.Close()
            End Sub}
        ' Extra answers come after the preview's and serve windows opened from inside inspect,
        ' such as the save dialog and its message.
        answers.AddRange(more)
        Calculate(OpenMain(), GoodKgf, answers.ToArray())
    End Sub

    Private Shared Function Texts(ByVal page As Page) As List(Of String)
        ' Collects every text item the page draws, in the page's own order.
        Return page.Texts.Select(Function(t) t.Text).ToList()
    End Function

    Private Shared Sub ClickPdf(ByVal preview As ActRptForm)
        ' The viewer has a single toolbar, and the PDF item on it is found by its caption.
        Dim strip = preview.Viewer1.Controls.OfType(Of ToolStrip)().Single()
        strip.Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "PDFの保存").PerformClick()
    End Sub

    ''' <summary>What pdftotext prints when called with args and "-" (standard output) as the file to write.</summary>
    Private Shared Function Pdftotext(ByVal args As String) As String
        ' Needs pdftotext on the PATH. "-" as the output file sends the text to standard output,
        ' which is read to its end.
        Return Process.Start(New ProcessStartInfo("pdftotext", args & " -") With {.RedirectStandardOutput = True, .UseShellExecute = False}).StandardOutput.ReadToEnd()
    End Function

    ''' <summary>
    ''' The words of each page of a PDF with their boxes in points, as pdftotext -bbox places them,
    ''' leaving out those under 8pt tall: the ², ³ and ° that the report sets into a gap of a line.
    ''' </summary>
    Private Shared Function PdfWords(ByVal file As String) As List(Of List(Of (Text As String, Box As Drawing.RectangleF)))
        ' pdftotext -bbox writes one <page> element per page. Splitting on "<page " and skipping
        ' the part before the first gives one chunk per page, and each <word> yields its text and
        ' box. Val reads the coordinates with a dot decimal whatever the culture.
        Return Pdftotext("-bbox " & file).Split({"<page "}, StringSplitOptions.None).Skip(1).Select(
            Function(page) Regex.Matches(page, "<word xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)"" yMax=""([\d.]+)"">(.*?)</word>").Cast(Of Match)() _
                .Select(Function(m) (Text:=m.Groups(5).Value, Box:=Drawing.RectangleF.FromLTRB(CSng(Val(m.Groups(1).Value)), CSng(Val(m.Groups(2).Value)), CSng(Val(m.Groups(3).Value)), CSng(Val(m.Groups(4).Value))))) _
                .Where(Function(w) w.Box.Height >= 8).ToList()).ToList()
    End Function

    <Fact>
    Public Sub Print_PreviewLaysOutTheTwoPageReportInTf()
        Preview(False, Sub(p)
                           Dim pages = p.Viewer1.Document.Pages
                           ' The report has two pages. The first carries the heading note, the
                           ' date DateTimeJpn gives, T as 1000 and the (kgf) unit; the second
                           ' carries the calculation lines.
                           Assert.Equal(2, pages.Count)
                           Dim first = Texts(pages(0))
                           Assert.Contains("テスト工事 柱書", first)
                           Assert.Contains(New ActiveRptResult().DateTimeJpn(), first)
                           Assert.Contains("1000", first)
                           Assert.Contains("(kgf)", first)
                           Dim second = Texts(pages(1))
                           Assert.Contains("2.引揚力に対する検討", second)
                           ' The concrete weight is traced: 2.300 × 1.00 × 1.00 × 0.30 = 0.690,
                           ' matching the result window. There is one OK。 for each of the two
                           ' checks.
                           Assert.Contains("   = 2.300 × 1.00 × 1.00 × 0.30 = 0.690  (t)", second)
                           Assert.Contains("0.690 ＋ 1.120 ＋ 0.400", second)
                           Assert.Contains("0.710  (tf)", second)
                           Assert.Contains(" × 1.00 × 1.00 × 1.000 = 1.330  (tf)", second)
                           Assert.Contains("sf1 ・・・・・・・・・・・", second)
                           Assert.Equal(2, second.Where(Function(t) t = "OK。").Count())
                           ' The progress window must be gone once the preview is up.
                           Assert.Empty(Application.OpenForms.OfType(Of gyoumuKouzou.dlgWait)())

                           ' Laid out, no text of a page stands on another.
                           Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
                           ' The document is exported and read back with pdftotext, so overlaps
                           ' are judged on the laid-out page rather than on the report's text
                           ' items.
                           Call New DataDynamics.ActiveReports.Export.Pdf.PdfExport().Export(p.Viewer1.Document, file)
                           For Each words In PdfWords(file)
                               For i As Integer = 0 To words.Count - 1
                                   For j As Integer = i + 1 To words.Count - 1
                                       ' Every pair of words on a page is compared. An overlap
                                       ' counts only when it exceeds 0.5 pt in both width and
                                       ' height, so boxes that merely touch pass.
                                       Dim common = Drawing.RectangleF.Intersect(words(i).Box, words(j).Box)
                                       Assert.False(common.Width > 0.5 AndAlso common.Height > 0.5, words(i).Text & " over " & words(j).Text)
                                   Next
                               Next
                           Next
                           IO.File.Delete(file)
                       End Sub)
    End Sub

    <Fact>
    Public Sub Print_InKn_PrintsTheKnRow()
        ' In kN the report prints kN units and the 9.81 note. The sum rounds the result-window
        ' figures to two decimals (6.767 → 6.77, 10.980 → 10.98), and the tf line must be absent.
        Preview(True, Sub(p)
                          Dim all = p.Viewer1.Document.Pages.SelectMany(Function(pg) Texts(pg)).ToList()
                          Assert.Contains("6.93  (kN)", all)
                          Assert.Contains("(kN)", all)
                          Assert.Contains("9.81", all)
                          Assert.Contains("※ γe' = γe × 9.81", all)
                          Assert.Contains("6.77 ＋ 10.98 ＋ 3.92", all)
                          Assert.DoesNotContain("0.710  (tf)", all)
                      End Sub)
    End Sub

    ''' <summary>
    ''' Builds the report directly, without the note dialog or the preview, while the result window
    ''' of a calculation is open.
    ''' </summary>
    <Fact>
    Public Sub Report_CountsItsPagesInTheProgressWindow()
        DefaultSettings()
        Dim seen As New List(Of String)
        Calculate(OpenMain(), GoodKgf, Sub(r)
                                           Dim rpt As New ActiveRptResult
                                           ' At each page start, the caption holding "/" in the
                                           ' modeless progress window is recorded. Seeing "1 / 2"
                                           ' at page one shows the total is known before the first
                                           ' page is laid out.
                                           AddHandler rpt.PageStart, Sub() seen.Add(Application.OpenForms.OfType(Of gyoumuKouzou.dlgWait)().Single().Controls.Cast(Of Control)().First(Function(c) c.Text.Contains("/")).Text)
                                           rpt.Run()
                                           r.Close()
                                           ' The progress window must close when Run ends.
                                           Assert.Empty(Application.OpenForms.OfType(Of gyoumuKouzou.dlgWait)())
                                       End Sub)
        Assert.Equal({"1 / 2 ページ", "2 / 2 ページ"}, seen)
    End Sub

    <Fact>
    Public Sub Print_CancelInTheNoteDialogShowsNoPreview()
        DefaultSettings()
        ' Only two answers are given: if Cancel still opened a preview, Ui.Run would fail on a
        ' window with no answer left.
        Calculate(OpenMain(), GoodKgf,
                  Sub(r)
                      DirectCast(r, CalculationResultForm).btnPrint.PerformClick()
                      r.Close()
                  End Sub,
                  Sub(d) DirectCast(d, dlgTyuusyaku).btnCancel.PerformClick())
    End Sub

    <Fact>
    Public Sub SavePdf_WritesTheReportWhereTheUserSays()
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        Dim offered As String = Nothing
        Preview(False, AddressOf ClickPdf,
                Sub(s)
                    ' In the save dialog, the file-name box is the combo whose text begins with
                    ' the offered name. It is replaced with a temporary path before Save is
                    ' clicked.
                    Dim name = s.Controls.OfType(Of ComboBox)().Single(Function(c) c.Text.StartsWith("コンクリート"))
                    offered = name.Text
                    name.Text = file
                    s.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Save").PerformClick()
                End Sub,
                Says(file & vbCrLf & "に保存しました。"))
        ' The offered name is the report title followed by today's date as yyyyMMdd.
        Assert.Equal("コンクリートブロック設計計算検討結果(" & Date.Today.ToString("yyyyMMdd") & ")", offered)
        ' The saved file is read back to confirm it holds the report, not merely that it exists.
        Dim text As String = Pdftotext(file)
        Assert.Contains("テスト工事 柱書", text)
        Assert.Contains("2.引揚力に対する検討", text)
        Assert.Contains("0.690", text)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub SavePdf_CancelWritesNothing()
        ' Cancel in the save dialog must leave no file with the default name in either the current
        ' directory or the base directory.
        Dim places = {Environment.CurrentDirectory, AppDomain.CurrentDomain.BaseDirectory}
        Preview(False, AddressOf ClickPdf, Sub(s) s.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Cancel").PerformClick())
        Assert.Empty(places.SelectMany(Function(d) Directory.GetFiles(d, "コンクリートブロック設計計算検討結果*")))
    End Sub

End Class
