' Stand-in for the report engine's viewer control, which can't be had here: it shows a
' Document's pages (texts at their positions, lines) under a toolbar made from Toolbar.Tools.
' Clicking a tool raises ToolClick; the viewer's own tools do no more than exist.

Imports System.Collections.ObjectModel
Imports DataDynamics.ActiveReports.Toolbar

Namespace DataDynamics.ActiveReports.Toolbar

    Public Enum ButtonStyle
        Image
        Text
        TextImage
    End Enum

    Public Class Tool
        Private _caption As String = ""
        Private _toolTip As String = ""
        Friend Owner As ToolCollection

        Public Property Id As Integer
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Owner?.OnChanged()
            End Set
        End Property
        Public Property ToolTip As String
            Get
                Return _toolTip
            End Get
            Set(ByVal value As String)
                _toolTip = value
                Owner?.OnChanged()
            End Set
        End Property
    End Class

    Public Class Button
        Inherits Tool
        Public Property ImageIndex As Integer
        Public Property ButtonStyle As ButtonStyle
    End Class

    Public Class Separator
        Inherits Tool
    End Class

    Public Class ToolClickEventArgs
        Inherits EventArgs
        Public Sub New(ByVal tool As Tool)
            Me.Tool = tool
        End Sub
        Public ReadOnly Property Tool As Tool
    End Class

    Public Class ToolCollection
        Inherits Collection(Of Tool)
        Friend Event Changed As EventHandler
        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Tool)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As Tool)
            item.Owner = Me
            MyBase.SetItem(index, item)
            OnChanged()
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            OnChanged()
        End Sub
    End Class

    Public Class ViewerToolbar
        Friend ReadOnly Strip As New ToolStrip With {.Dock = DockStyle.Top}
        Public ReadOnly Property Tools As New ToolCollection
        Public Property Font As Font
            Get
                Return Strip.Font
            End Get
            Set(ByVal value As Font)
                Strip.Font = value
            End Set
        End Property
    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Viewer

    Public Enum ViewType
        Normal
        MultiplePage
        Continuous
    End Enum

    Public Class ReportViewerSettings
        Public Property CurrentPage As Integer
        Public Property MultiplePageCols As Integer
        Public Property MultiplePageRows As Integer
        Public Property ViewType As ViewType
    End Class

    Public Class TableOfContentsSettings
        Public Property Text As String
        Public Property Width As Integer
    End Class

    Public Class Viewer
        Inherits UserControl

        ''' <summary>Screen pixels for an inch of paper.</summary>
        Private Const Dpi As Single = 96
        Private _document As Global.DataDynamics.ActiveReports.Document.Document
        Private ReadOnly pagesPanel As New Panel With {.Dock = DockStyle.Fill, .AutoScroll = True, .BackColor = SystemColors.ControlDark}
        Private ReadOnly canvas As New PictureBox With {.Location = New Point(0, 0)}

        Public Event ToolClick(ByVal sender As Object, ByVal e As ToolClickEventArgs)

        ''' <summary>
        ''' These settings, like TabTitleLength, only hold their values. This viewer always shows
        ''' every page one under another, whereas the ActiveReports viewer takes its view type and
        ''' current page from them.
        ''' </summary>
        Public ReadOnly Property ReportViewer As New ReportViewerSettings
        Public ReadOnly Property TableOfContents As New TableOfContentsSettings
        Public Property TabTitleLength As Integer
        Public ReadOnly Property Toolbar As New ViewerToolbar

        Public Sub New()
            pagesPanel.Controls.Add(canvas)
            Controls.Add(pagesPanel)
            Controls.Add(Toolbar.Strip)
            Dim names() As String = {"目次", "-", "Print", "-", "Copy", "-", "Find", "-", "Single Page", "Multiple Pages", "Continuous",
                                     "-", "Zoom Out", "Zoom In", "Zoom", "-", "Previous Page", "Next Page", "Page", "-", "Back", "Forward", "-", "Annotations", "Help"}
            For i As Integer = 0 To names.Length - 1
                Dim t As Tool = If(names(i) = "-", New Separator(), New Button With {.ButtonStyle = ButtonStyle.TextImage})
                t.Id = i + 1
                t.Caption = If(names(i) = "-", "", names(i))
                t.ToolTip = t.Caption
                Toolbar.Tools.Add(t)
            Next
            AddHandler Toolbar.Tools.Changed, AddressOf BuildToolStrip
            BuildToolStrip(Nothing, EventArgs.Empty)
        End Sub

        Public Property Document As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return _document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                _document = value
                DrawPages()
            End Set
        End Property

        Private Sub BuildToolStrip(ByVal sender As Object, ByVal e As EventArgs)
            Toolbar.Strip.Items.Clear()
            For Each t As Tool In Toolbar.Tools
                If TypeOf t Is Separator Then
                    Toolbar.Strip.Items.Add(New ToolStripSeparator())
                Else
                    Dim tool As Tool = t
                    Dim item As New ToolStripButton(t.Caption) With {.ToolTipText = t.ToolTip}
                    AddHandler item.Click, Sub() RaiseEvent ToolClick(Me, New ToolClickEventArgs(tool))
                    Toolbar.Strip.Items.Add(item)
                End If
            Next
        End Sub

        ''' <summary>Draws the pages one under another, at their paper size.</summary>
        Private Sub DrawPages()
            If _document Is Nothing OrElse _document.Pages.Count = 0 Then
                canvas.Image = Nothing
                Return
            End If
            Const gap As Integer = 10
            Dim width As Integer = CInt(_document.Pages.Max(Function(p) p.Width) * Dpi) + 2 * gap
            Dim height As Integer = CInt(_document.Pages.Sum(Function(p) p.Height * Dpi + gap)) + gap
            Dim bmp As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(SystemColors.ControlDark)
                Dim top As Single = gap
                For Each p In _document.Pages
                    g.FillRectangle(Brushes.White, gap, top, p.Width * Dpi, p.Height * Dpi)
                    For Each l In p.Lines
                        ' Line weight is not read here, so every line is drawn one pixel wide. The
                        ' ActiveReports viewer draws each line at its LineWeight.
                        g.DrawLine(Pens.Black, gap + l.X1 * Dpi, top + l.Y1 * Dpi, gap + l.X2 * Dpi, top + l.Y2 * Dpi)
                    Next
                    For Each t In p.Texts
                        Using f As New Font("IPAMincho", t.FontSize, GraphicsUnit.Point), sf As New StringFormat(StringFormatFlags.NoWrap Or StringFormatFlags.NoClip) With {.Alignment = ToAlignment(t.Align)}
                            g.DrawString(t.Text, f, Brushes.Black, New RectangleF(gap + t.Left * Dpi, top + t.Top * Dpi, t.Width * Dpi, t.Height * Dpi), sf)
                        End Using
                    Next
                    top += p.Height * Dpi + gap
                Next
            End Using
            canvas.Image = bmp
            canvas.Size = bmp.Size
        End Sub

        Friend Shared Function ToAlignment(ByVal align As String) As StringAlignment
            Select Case align
                Case "center" : Return StringAlignment.Center
                Case "right" : Return StringAlignment.Far
                Case Else : Return StringAlignment.Near
            End Select
        End Function

    End Class

End Namespace
