' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports), which is not available
' here: the report class, its page settings, fields and style sheet, written from the project's calls.
Imports System.ComponentModel
Imports System.Linq
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>
    ''' A report: sections of controls that Run lays out into the pages of Document. The report's own
    ''' events (DataInitialize, FetchData, PageStart, PageEnd) and the sections' Format events are raised
    ''' by Run.
    ''' </summary>
    Public Class ActiveReport3
        Inherits Component
        Implements ISupportInitialize

        ''' <summary>Arguments of FetchData. A report prints one record, so EOF stays True.</summary>
        Public Class FetchEventArgs
            Inherits EventArgs

            Public Property EOF As Boolean = True
        End Class

        ''' <summary>Raised once at the start of Run, before any record is fetched.</summary>
        Public Event DataInitialize As EventHandler
        ''' <summary>Raised once per Run, for the one record the report prints.</summary>
        Public Event FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs)
        Public Event PageStart As EventHandler
        Public Event PageEnd As EventHandler

        Private ReadOnly m_pageSettings As New PageSettings
        Private ReadOnly m_sections As New SectionCollection
        Private ReadOnly m_styleSheet As New StyleSheet
        Private ReadOnly m_fields As New FieldCollection
        ' The document outlives the report: its pages stay shown and exported after Dispose.
        Private ReadOnly m_document As New Global.DataDynamics.ActiveReports.Document.Document("ARNet Document")

        Public Sub New()
        End Sub

        Public ReadOnly Property PageSettings() As PageSettings
            Get
                Return m_pageSettings
            End Get
        End Property

        ''' <summary>Width of the printed area in inches.</summary>
        Public Property PrintWidth As Single

        Public Property MasterReport As Boolean

        ''' <summary>The sections in the order they were added, which is the order they print in.</summary>
        Public ReadOnly Property Sections() As SectionCollection
            Get
                Return m_sections
            End Get
        End Property

        Public ReadOnly Property StyleSheet() As StyleSheet
            Get
                Return m_styleSheet
            End Get
        End Property

        Public ReadOnly Property Fields() As FieldCollection
            Get
                Return m_fields
            End Get
        End Property

        ''' <summary>The pages made by Run.</summary>
        Public ReadOnly Property Document() As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return m_document
            End Get
        End Property

        ''' <summary>
        ''' Lays the report out and adds its pages to Document.Pages (pages already there stay).
        ''' DataInitialize and FetchData are raised once, then each section's Format before it is
        ''' laid out; the sections print in the order they were added, hidden ones left out, and
        ''' sub-reports run in full where their controls stand. PageStart and PageEnd are raised for
        ''' each page, the page header's and footer's Format on every page.
        ''' </summary>
        Public Sub Run()
            Dim body As List(Of Block) = LayOutBody(0!)
            Dim header As Section = m_sections.Items.Find(Function(s) TypeOf s Is PageHeader)
            Dim footer As Section = m_sections.Items.Find(Function(s) TypeOf s Is PageFooter)
            Dim headerHeight As Single = If(header Is Nothing, 0!, header.Height)
            Dim footerHeight As Single = If(footer Is Nothing, 0!, footer.Height)
            Dim m As Margins = m_pageSettings.Margins
            Dim bodies As List(Of Block) = Block.Paginate(body, _
                m_pageSettings.PaperHeight - m.Top - m.Bottom - headerHeight - footerHeight)

            For i As Integer = 0 To bodies.Count - 1
                RaiseEvent PageStart(Me, EventArgs.Empty)
                Dim page As New Page(m_pageSettings.PaperWidth, m_pageSettings.PaperHeight)
                If header IsNot Nothing Then
                    header.OnFormat()
                    If header.Visible Then PutOnPage(page, LayOutPlain(header), m.Top, i + 1, bodies.Count)
                End If
                PutOnPage(page, bodies(i), m.Top + headerHeight, i + 1, bodies.Count)
                If footer IsNot Nothing Then
                    footer.OnFormat()
                    If footer.Visible Then PutOnPage(page, LayOutPlain(footer), m_pageSettings.PaperHeight - m.Bottom - footerHeight, i + 1, bodies.Count)
                End If
                m_document.Pages.Items.Add(page)
                RaiseEvent PageEnd(Me, EventArgs.Empty)
            Next
        End Sub

        ''' <summary>Puts a block on the page at the left margin, top inches down, with its page numbers filled in.</summary>
        Private Sub PutOnPage(ByVal page As Page, ByVal b As Block, ByVal top As Single, ByVal number As Integer, ByVal total As Integer)
            For Each t As PageText In b.Texts
                t = t.Moved(m_pageSettings.Margins.Left, top)
                If t.Kind = PageNumberKind.PageNumber Then t.Text = CStr(number)
                If t.Kind = PageNumberKind.PageTotal Then t.Text = CStr(total)
                page.Texts.Add(t)
            Next
            For Each l As PageLine In b.Lines
                page.Lines.Add(l.Moved(m_pageSettings.Margins.Left, top))
            Next
        End Sub

        ''' <summary>
        ''' Runs the report's data events and lays out its sections other than the page header and
        ''' footer, x inches from the left of the body: as a whole report, or as a sub-report.
        ''' </summary>
        Friend Function LayOutBody(ByVal x As Single) As List(Of Block)
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
            RaiseEvent FetchData(Me, New FetchEventArgs)
            Dim blocks As New List(Of Block)
            For Each s As Section In m_sections.Items
                If TypeOf s Is PageHeader OrElse TypeOf s Is PageFooter Then Continue For
                s.OnFormat()
                If Not s.Visible Then Continue For
                LayOutSection(s, x, blocks)
                If s.NewPage = NewPage.After Then blocks.Add(Block.PageBreak())
            Next
            Return blocks
        End Function

        ''' <summary>
        ''' A section is cut at its sub-reports and page breaks, taken in the order of their Top: the
        ''' controls above each one make a block, then come the sub-report's own blocks (as tall as
        ''' its content) or the page break, then the controls below.
        ''' </summary>
        Private Sub LayOutSection(ByVal s As Section, ByVal x As Single, ByVal blocks As List(Of Block))
            Dim flowing As New List(Of ARControl)
            Dim fixed As New List(Of ARControl)
            For Each c As ARControl In s.Controls.Items
                If c Is Nothing Then Continue For
                Dim sr As SubReport = TryCast(c, SubReport)
                If TypeOf c Is PageBreak OrElse (sr IsNot Nothing AndAlso sr.Report IsNot Nothing) Then
                    flowing.Add(c)
                ElseIf sr Is Nothing Then
                    fixed.Add(c)
                End If
            Next
            flowing = flowing.OrderBy(Function(c) c.Top).ToList()

            Dim start As Single = 0!
            For Each c As ARControl In flowing
                Dim above As List(Of ARControl) = fixed.FindAll(Function(f) TopOf(f) < c.Top)
                fixed.RemoveAll(Function(f) TopOf(f) < c.Top)
                blocks.Add(LayOutControls(above, x, start, Math.Max(0!, c.Top - start)))
                If TypeOf c Is PageBreak Then
                    blocks.Add(Block.PageBreak())
                Else
                    blocks.AddRange(DirectCast(c, SubReport).Report.LayOutBody(x + c.Left))
                End If
                start = Math.Max(start, c.Top + c.Height)
            Next
            ' A section grows to hold its controls.
            Dim bottom As Single = s.Height
            For Each c As ARControl In fixed
                Dim l As Line = TryCast(c, Line)
                bottom = Math.Max(bottom, If(l Is Nothing, c.Top + c.Height, Math.Max(l.Y1, l.Y2)))
            Next
            blocks.Add(LayOutControls(fixed, x, start, Math.Max(0!, bottom - start)))
        End Sub

        ''' <summary>A page header or footer as one block.</summary>
        Private Function LayOutPlain(ByVal s As Section) As Block
            Dim cs As New List(Of ARControl)
            For Each c As ARControl In s.Controls.Items
                If c IsNot Nothing Then cs.Add(c)
            Next
            Return LayOutControls(cs, 0!, 0!, s.Height)
        End Function

        Private Shared Function TopOf(ByVal c As ARControl) As Single
            Dim l As Line = TryCast(c, Line)
            Return If(l Is Nothing, c.Top, Math.Min(l.Y1, l.Y2))
        End Function

        ''' <summary>
        ''' The controls drawn into a block of the given height that starts top inches down their
        ''' section. A control with a DataField shows that field's value, found now.
        ''' </summary>
        Private Function LayOutControls(ByVal controls As List(Of ARControl), ByVal x As Single, ByVal top As Single, ByVal height As Single) As Block
            Dim b As New Block With {.Height = height}
            For Each c As ARControl In controls
                Dim l As Line = TryCast(c, Line)
                If l IsNot Nothing Then
                    b.Lines.Add(New PageLine With {.X1 = x + l.X1, .Y1 = l.Y1 - top, .X2 = x + l.X2, .Y2 = l.Y2 - top, _
                                                   .Weight = l.LineWeight / 96.0!, .Color = Color.Black})
                    Continue For
                End If
                Dim lbl As Label = TryCast(c, Label)
                Dim tb As TextBox = TryCast(c, TextBox)
                If lbl IsNot Nothing OrElse tb IsNot Nothing Then
                    Dim t As PageText = NewText(If(lbl IsNot Nothing, lbl.Style, tb.Style))
                    t.X = x + c.Left
                    t.Y = c.Top - top
                    t.Width = c.Width
                    t.Height = c.Height
                    If tb IsNot Nothing AndAlso tb.SummaryType = SummaryType.PageCount Then
                        t.Kind = If(tb.SummaryRunning = SummaryRunning.All, PageNumberKind.PageNumber, PageNumberKind.PageTotal)
                    ElseIf Not String.IsNullOrEmpty(c.DataField) Then
                        Dim fld As Field = m_fields.Find(c.DataField)
                        t.Text = If(fld Is Nothing, Nothing, Convert.ToString(fld.Value))
                    Else
                        t.Text = If(lbl IsNot Nothing, lbl.Text, tb.Text)
                    End If
                    b.Texts.Add(t)
                End If
                AddBorder(b, c, x + c.Left, c.Top - top)
            Next
            Return b
        End Function

        ''' <summary>The Solid edges of a control's frame, as lines.</summary>
        Private Shared Sub AddBorder(ByVal b As Block, ByVal c As ARControl, ByVal left As Single, ByVal top As Single)
            Dim right As Single = left + c.Width
            Dim bottom As Single = top + c.Height
            Dim bd As Border = c.Border
            AddEdge(b, bd.TopStyle, bd.TopColor, left, top, right, top)
            AddEdge(b, bd.BottomStyle, bd.BottomColor, left, bottom, right, bottom)
            AddEdge(b, bd.LeftStyle, bd.LeftColor, left, top, left, bottom)
            AddEdge(b, bd.RightStyle, bd.RightColor, right, top, right, bottom)
        End Sub

        Private Shared Sub AddEdge(ByVal b As Block, ByVal style As BorderLineStyle, ByVal color As Color, _
                                   ByVal x1 As Single, ByVal y1 As Single, ByVal x2 As Single, ByVal y2 As Single)
            If style <> BorderLineStyle.Solid Then Return
            b.Lines.Add(New PageLine With {.X1 = x1, .Y1 = y1, .X2 = x2, .Y2 = y2, .Weight = 1.0! / 96.0!, .Color = color})
        End Sub

        ''' <summary>
        ''' A text in the font, colour and alignment of the style sheet's Normal rule with the
        ''' control's Style over it.
        ''' </summary>
        Private Function NewText(ByVal style As String) As PageText
            Dim css As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim normal As Global.DDCssLib.StyleSheetRule = m_styleSheet.Rules.FindLast(Function(r) r.Name = "Normal")
            If normal IsNot Nothing Then Global.DDCssLib.StyleSheetRule.Parse(normal.Style, css)
            Global.DDCssLib.StyleSheetRule.Parse(style, css)

            Dim t As New PageText With {.Size = 10.0!, .Color = Color.Black, .Align = StringAlignment.Near, .VAlign = StringAlignment.Near}
            Dim v As String = Nothing
            If css.TryGetValue("font-family", v) Then t.Family = v.Split(","c)(0).Trim(" "c, """"c, "'"c)
            If css.TryGetValue("font-size", v) Then
                v = v.ToLowerInvariant()
                Dim n As Single
                If Single.TryParse(v.Replace("pt", "").Replace("px", ""), Globalization.NumberStyles.Float, _
                                   Globalization.CultureInfo.InvariantCulture, n) Then t.Size = If(v.EndsWith("px"), n * 0.75!, n)
            End If
            If css.TryGetValue("font-weight", v) AndAlso (v.ToLowerInvariant() = "bold" OrElse Val(v) >= 600) Then t.Style = t.Style Or FontStyle.Bold
            If css.TryGetValue("font-style", v) AndAlso v.ToLowerInvariant() = "italic" Then t.Style = t.Style Or FontStyle.Italic
            If css.TryGetValue("text-decoration", v) AndAlso v.ToLowerInvariant().Contains("underline") Then t.Style = t.Style Or FontStyle.Underline
            If css.TryGetValue("color", v) AndAlso Color.FromName(v).A <> 0 Then t.Color = Color.FromName(v)
            If css.TryGetValue("text-align", v) Then
                If v.ToLowerInvariant() = "center" Then t.Align = StringAlignment.Center
                If v.ToLowerInvariant() = "right" Then t.Align = StringAlignment.Far
            End If
            If css.TryGetValue("vertical-align", v) Then
                If v.ToLowerInvariant() = "middle" Then t.VAlign = StringAlignment.Center
                If v.ToLowerInvariant() = "bottom" Then t.VAlign = StringAlignment.Far
            End If
            Return t
        End Function

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>Paper and margins, in inches.</summary>
    Public Class PageSettings

        Private ReadOnly m_margins As New Margins

        Friend Sub New()
        End Sub

        Public Property DefaultPaperSize As Boolean = True
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.A4
        Public Property PaperWidth As Single = 8.27!
        Public Property PaperHeight As Single = 11.69!
        Public Property Orientation As Global.DataDynamics.ActiveReports.Document.PageOrientation

        Public ReadOnly Property Margins() As Margins
            Get
                Return m_margins
            End Get
        End Property

    End Class

    ''' <summary>Page margins in inches.</summary>
    Public Class Margins

        Friend Sub New()
        End Sub

        Public Property Top As Single = 1.0!
        Public Property Bottom As Single = 1.0!
        Public Property Left As Single = 1.0!
        Public Property Right As Single = 1.0!

    End Class

    ''' <summary>A named value that controls with the same DataField show.</summary>
    Public Class Field

        Friend Sub New()
        End Sub

        Public Property Value As Object

    End Class

    ''' <summary>The report's fields, found by name without regard to case.</summary>
    Public Class FieldCollection

        Private ReadOnly m_fields As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New()
        End Sub

        ''' <summary>Adds a field of that name; a name already there keeps its field.</summary>
        Public Sub Add(ByVal name As String)
            If Not m_fields.ContainsKey(name) Then m_fields.Add(name, New Field)
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Field
            Get
                Return m_fields(name)
            End Get
        End Property

        ''' <summary>The field of that name, or Nothing when there is none.</summary>
        Friend Function Find(ByVal name As String) As Field
            Dim fld As Field = Nothing
            If name IsNot Nothing Then m_fields.TryGetValue(name, fld)
            Return fld
        End Function

    End Class

    ''' <summary>The report's named styles (DDCssLib rules), in the order they were added.</summary>
    Public Class StyleSheet

        Friend ReadOnly Rules As New List(Of Global.DDCssLib.StyleSheetRule)

        Friend Sub New()
        End Sub

        Public Sub Add(ByVal rule As Global.DDCssLib.StyleSheetRule)
            Rules.Add(rule)
        End Sub

    End Class

End Namespace
