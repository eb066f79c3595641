' Stand-in for the report engine's PDF export, which can't be had here: it writes a Document's
' pages (texts and lines) as a PDF through PDFsharp, with the IPA Mincho font for every family.

Imports PdfSharp.Drawing
Imports PdfSharp.Fonts
Imports PdfSharp.Pdf

Namespace DataDynamics.ActiveReports.Export.Pdf

    Public Class PdfExport
        Implements IDisposable

        Private Shared ReadOnly fontLock As New Object

        Public Sub Export(ByVal document As Global.DataDynamics.ActiveReports.Document.Document, ByVal fileName As String)
            SyncLock fontLock
                If GlobalFontSettings.FontResolver Is Nothing Then GlobalFontSettings.FontResolver = New MinchoFontResolver()
            End SyncLock
            Using pdf As New PdfDocument()
                For Each p In document.Pages
                    Dim page As PdfPage = pdf.AddPage()
                    page.Width = XUnit.FromInch(p.Width)
                    page.Height = XUnit.FromInch(p.Height)
                    Using g As XGraphics = XGraphics.FromPdfPage(page)
                        For Each l In p.Lines
                            ' Every line is drawn black here, while the ActiveReports PDF export
                            ' keeps a line's own color.
                            g.DrawLine(New XPen(XColors.Black, l.Weight * 0.75), l.X1 * 72, l.Y1 * 72, l.X2 * 72, l.Y2 * 72)
                        Next
                        For Each t In p.Texts
                            If t.Text = "" Then Continue For
                            Dim f As New XFont("IPAMincho", t.FontSize, XFontStyleEx.Regular)
                            Dim format As XStringFormat = If(t.Align = "center", XStringFormats.TopCenter, If(t.Align = "right", XStringFormats.TopRight, XStringFormats.TopLeft))
                            g.DrawString(t.Text, f, XBrushes.Black, New XRect(t.Left * 72, t.Top * 72, t.Width * 72, t.Height * 72), format)
                        Next
                    End Using
                Next
                pdf.Save(fileName)
            End Using
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    ''' <summary>Gives PDFsharp Debian's IPA Mincho (fonts-ipafont-mincho) for every family.</summary>
    Friend Class MinchoFontResolver
        Implements IFontResolver

        Private Const FontFile As String = "/usr/share/fonts/opentype/ipafont-mincho/ipam.ttf"

        Public Function ResolveTypeface(ByVal familyName As String, ByVal bold As Boolean, ByVal italic As Boolean) As FontResolverInfo Implements IFontResolver.ResolveTypeface
            Return New FontResolverInfo("IPAMincho")
        End Function

        Public Function GetFont(ByVal faceName As String) As Byte() Implements IFontResolver.GetFont
            Return System.IO.File.ReadAllBytes(FontFile)
        End Function

    End Class

End Namespace
