' Stand-in for the report engine that ActiveRptResult is written for (DataDynamics.ActiveReports,
' DDCssLib), which can't be had here. A plain renderer: Run raises ReportStart, then lays the
' sections out into pages of texts and lines in inches (Document.Pages), raising PageStart and
' PageEnd around each page. The designer's property bags only hold their values.

Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports DataDynamics.ActiveReports.Document

Namespace DDCssLib

    Public Class StyleSheetRule
        Public Sub New(ByVal css As String, ByVal name As String, Optional ByVal basedOn As String = "")
            Me.Css = css
            Me.Name = name
            Me.BasedOn = basedOn
        End Sub
        Public Property Css As String
        Public Property Name As String
        Public Property BasedOn As String
    End Class

End Namespace

Namespace DataDynamics.ActiveReports

    Public Enum BorderLineStyle
        None
        Solid
    End Enum

    Public Enum SizeModes
        Clip
        Stretch
        Zoom
    End Enum

    Public Enum SummaryType
        None
        GrandTotal
        PageCount
    End Enum

    Public Enum SummaryRunning
        None
        Group
        All
    End Enum

    Public Class Border
        Public Property BottomColor As Color
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftColor As Color
        Public Property LeftStyle As BorderLineStyle
        Public Property RightColor As Color
        Public Property RightStyle As BorderLineStyle
        Public Property TopColor As Color
        Public Property TopStyle As BorderLineStyle
    End Class

    ''' <summary>A report control; positions and sizes are in inches within its section.</summary>
    Public Class ARControl
        Implements ISupportInitialize
        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single = 1.0!
        Public Property Height As Single = 0.2!
        Public Property Visible As Boolean = True
        Public ReadOnly Property Border As New Border
        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(ByVal value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Label
        Inherits ARControl
        Public Property Text As String = ""
        Public Property Style As String = ""
        Public Property HyperLink As String
    End Class

    Public Class TextBox
        Inherits Label
        ''' <summary>
        ''' CanGrow is only held here, because every text keeps its set Height. In ActiveReports a
        ''' CanGrow text box grows to fit its text.
        ''' </summary>
        Public Property CanGrow As Boolean = True
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning
    End Class

    Public Class Picture
        Inherits ARControl
        Public Property Image As Image
        Public Property ImageData As IO.Stream
        Public Property SizeMode As SizeModes
        Public Property HyperLink As String
        Public Property LineWeight As Single = 1.0!
    End Class

    Public Class Line
        Inherits ARControl
        Public Property LineWeight As Single = 1.0!
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

    Public Class PageBreak
        Inherits ARControl
    End Class

    Public Class Section
        Public Property Name As String
        Public Property Height As Single = 0.25!
        ''' <summary>
        ''' CanGrow is only held here, and Run always moves down by the fixed Height. In
        ''' ActiveReports a CanGrow section grows to hold what it prints.
        ''' </summary>
        Public Property CanGrow As Boolean = True
        Public ReadOnly Property Controls As New List(Of ARControl)
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class Detail
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class Margins
        Public Property Top As Single = 1.0!
        Public Property Bottom As Single = 1.0!
        Public Property Left As Single = 1.0!
        Public Property Right As Single = 1.0!
    End Class

    Public Class PageSettings
        Public Property DefaultPaperSize As Boolean = True
        Public Property Gutter As Single
        Public ReadOnly Property Margins As New Margins
        Public Property Orientation As PageOrientation
        Public Property PaperKind As Drawing.Printing.PaperKind
        Public Property PaperWidth As Single = 8.5!
        Public Property PaperHeight As Single = 11.0!
    End Class

    Public Class ActiveReport3
        Inherits Component
        Implements ISupportInitialize

        Public Event ReportStart As EventHandler
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler

        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property StyleSheet As New List(Of DDCssLib.StyleSheetRule)
        Public ReadOnly Property Sections As New List(Of Section)
        Public ReadOnly Property Document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")

        Public Sub Run()
            Run(False)
        End Sub

        ''' <summary>
        ''' Raises ReportStart, then makes one page for each part of the Detail section between its
        ''' page breaks; the page header and footer go on every page.
        ''' </summary>
        Public Sub Run(ByVal syncDocument As Boolean)
            RaiseEvent ReportStart(Me, EventArgs.Empty)
            Document.Pages.Clear()
            ' Only the first Detail section is laid out, and only once. This stub reads no data
            ' source, while ActiveReports prints the detail section once for each record.
            Dim detail As Section = Sections.OfType(Of Detail)().FirstOrDefault()
            Dim cuts As New List(Of Single) From {0}
            If detail IsNot Nothing Then cuts.AddRange(detail.Controls.OfType(Of PageBreak)().Select(Function(b) b.Top).OrderBy(Function(t) t))
            Dim ps As PageSettings = PageSettings
            For i As Integer = 0 To cuts.Count - 1
                RaiseEvent PageStart(Me, EventArgs.Empty)
                ' Orientation is not read here, so a Landscape report keeps PaperWidth and
                ' PaperHeight as set, unlike ActiveReports, which turns the page.
                Dim page As New Page(ps.PaperWidth, ps.PaperHeight)
                Dim y As Single = ps.Margins.Top
                Dim number As Integer = i + 1
                For Each s As Section In Sections
                    If TypeOf s Is PageHeader Then
                        Place(page, s.Controls, y, 0, Single.MaxValue, number, cuts.Count)
                        y += s.Height
                    ElseIf TypeOf s Is PageFooter Then
                        Place(page, s.Controls, ps.PaperHeight - ps.Margins.Bottom - s.Height, 0, Single.MaxValue, number, cuts.Count)
                    Else
                        Dim last As Single = If(i + 1 < cuts.Count, cuts(i + 1), Single.MaxValue)
                        Place(page, s.Controls, y - cuts(i), cuts(i), last, number, cuts.Count)
                    End If
                Next
                Document.Pages.Add(page)
                RaiseEvent PageEnd(Me, EventArgs.Empty)
            Next
        End Sub

        ''' <summary>Puts the visible controls whose Top lies in first..last on the page, moved down by dy.</summary>
        Private Sub Place(ByVal page As Page, ByVal controls As List(Of ARControl), ByVal dy As Single, ByVal first As Single, ByVal last As Single, ByVal number As Integer, ByVal count As Integer)
            Dim dx As Single = PageSettings.Margins.Left
            For Each c As ARControl In controls
                ' Only lines, labels and text boxes reach the page in this stub. Pictures and
                ' borders are dropped, whereas ActiveReports renders them.
                If Not c.Visible OrElse c.Top < first OrElse c.Top >= last Then Continue For
                If TypeOf c Is Line Then
                    Dim l As Line = DirectCast(c, Line)
                    page.Lines.Add(New PageLine With {.X1 = l.X1 + dx, .Y1 = l.Y1 + dy, .X2 = l.X2 + dx, .Y2 = l.Y2 + dy, .Weight = l.LineWeight})
                ElseIf TypeOf c Is Label Then
                    Dim lbl As Label = DirectCast(c, Label)
                    Dim text As String = lbl.Text
                    Dim box As TextBox = TryCast(c, TextBox)
                    If box IsNot Nothing AndAlso box.SummaryType = SummaryType.PageCount Then
                        text = If(box.SummaryRunning = SummaryRunning.All, number, count).ToString()
                    End If
                    ' Of the style, only font-size in points and text-align are read, falling back
                    ' to 10 pt and left. ActiveReports applies the whole style, such as font
                    ' family and weight.
                    Dim size As Match = Regex.Match(lbl.Style, "font-size:\s*([\d.]+)pt")
                    Dim align As Match = Regex.Match(lbl.Style, "text-align:\s*(\w+)")
                    page.Texts.Add(New PageText With {.Text = text, .Left = c.Left + dx, .Top = c.Top + dy, .Width = c.Width, .Height = c.Height,
                                   .FontSize = If(size.Success, CSng(Val(size.Groups(1).Value)), 10.0!), .Align = If(align.Success, align.Groups(1).Value, "left")})
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

Namespace DataDynamics.ActiveReports.Document

    Public Enum PageOrientation
        [Default]
        Portrait
        Landscape
    End Enum

    ''' <summary>The pages a report has made; it outlives the report that made it.</summary>
    Public Class Document
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public Property Name As String
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    ''' <summary>One page: its size, texts and lines, all in inches from the paper's top left.</summary>
    Public Class Page
        Public Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Public ReadOnly Property Texts As New List(Of PageText)
        Public ReadOnly Property Lines As New List(Of PageLine)
    End Class

    Public Class PageText
        Public Property Text As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property FontSize As Single
        Public Property Align As String
    End Class

    Public Class PageLine
        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        Public Property Weight As Single
    End Class

End Namespace
