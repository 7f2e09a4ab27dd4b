' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Viewer), which is not
' available here: the control that shows a report's pages, written from the project's calls.
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toolbar

Namespace DataDynamics.ActiveReports.Viewer

    ''' <summary>
    ''' Shows the pages of Document under its toolbar. The built-in tools print, find text, switch
    ''' between one page, several pages and pages one under another, zoom and page through; a tool
    ''' the program adds raises ToolClick.
    ''' </summary>
    Public Class Viewer
        Inherits UserControl

        Private Const Gap As Integer = 10
        Private Shared ReadOnly ZoomSteps As Single() = {0.25!, 0.5!, 0.75!, 1.0!, 1.25!, 1.5!, 2.0!, 3.0!, 4.0!}

        Private ReadOnly m_toolbar As New Global.DataDynamics.ActiveReports.Toolbar.Toolbar
        Private ReadOnly m_reportViewer As New ReportViewer
        Private ReadOnly m_tableOfContents As New TableOfContents
        Private m_document As Global.DataDynamics.ActiveReports.Document.Document

        Private ReadOnly m_strip As New ToolStrip
        Private ReadOnly m_view As New Panel
        Private ReadOnly m_canvas As New PageCanvas
        Private m_zoomBox As ToolStripComboBox
        Private m_pageBox As ToolStripTextBox
        Private m_zoom As Single = 1.0!
        Private m_settingZoom As Boolean

        ' Where each shown page is drawn on the canvas, and at how many pixels an inch.
        Private ReadOnly m_slots As New List(Of KeyValuePair(Of Integer, Rectangle))
        Private m_scale As Single
        Private ReadOnly m_pictures As New Dictionary(Of Integer, Bitmap)

        Private m_findText As String
        Private m_foundPage As Integer = -1
        Private m_foundText As PageText

        ''' <summary>Raised when a tool that the program added (not a built-in one) is clicked.</summary>
        Public Event ToolClick(ByVal sender As Object, ByVal e As Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs)

        Public Sub New()
            m_strip.GripStyle = ToolStripGripStyle.Hidden
            m_strip.Dock = DockStyle.Top
            m_view.Dock = DockStyle.Fill
            m_view.AutoScroll = True
            m_view.BackColor = Color.Gray
            m_view.Controls.Add(m_canvas)
            Controls.Add(m_view)
            Controls.Add(m_strip)
            AddHandler m_canvas.Paint, AddressOf PaintPages
            AddHandler m_canvas.MouseDown, Sub(s, e) m_view.Focus()
            AddHandler m_view.Resize, Sub(s, e) LayOutPages()
            AddHandler m_view.Scroll, Sub(s, e) TrackScroll()
            AddHandler m_view.MouseWheel, Sub(s, e) TrackScroll()
            AddHandler m_toolbar.Changed, Sub(s, e) BuildToolbar()
            BuildToolbar()
        End Sub

        Public Property Document() As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return m_document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                m_document = value
                m_foundPage = -1
                ClearPictures()
                GoToPage(m_reportViewer.CurrentPage)
            End Set
        End Property

        Public ReadOnly Property Toolbar() As Global.DataDynamics.ActiveReports.Toolbar.Toolbar
            Get
                Return m_toolbar
            End Get
        End Property

        Public ReadOnly Property ReportViewer() As ReportViewer
            Get
                Return m_reportViewer
            End Get
        End Property

        Public ReadOnly Property TableOfContents() As TableOfContents
            Get
                Return m_tableOfContents
            End Get
        End Property

        Public Property TabTitleLength As Integer

        Friend Sub OnToolClick(ByVal tool As Global.DataDynamics.ActiveReports.Toolbar.Tool)
            RaiseEvent ToolClick(Me, New Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs(tool))
        End Sub

        Private ReadOnly Property Pages() As List(Of Page)
            Get
                If m_document Is Nothing Then Return New List(Of Page)
                Return m_document.Pages.Items
            End Get
        End Property

#Region "Toolbar"

        ''' <summary>Makes the tool strip anew from Toolbar.Tools, as they stand now.</summary>
        Private Sub BuildToolbar()
            m_strip.SuspendLayout()
            Dim old As New List(Of ToolStripItem)
            For Each item As ToolStripItem In m_strip.Items
                old.Add(item)
            Next
            m_strip.Items.Clear()
            For Each item As ToolStripItem In old
                item.Dispose()
            Next
            Dim f As Font = m_toolbar.Font
            m_strip.Font = New Font(PageFonts.Family(If(f.OriginalFontName, f.Name)), f.SizeInPoints, f.Style, GraphicsUnit.Point)

            For Each tool As Tool In m_toolbar.Tools.Items
                Select Case tool.Command
                    Case ToolCommand.Separator
                        m_strip.Items.Add(New ToolStripSeparator)
                    Case ToolCommand.ZoomBox
                        m_zoomBox = New ToolStripComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .ToolTipText = tool.ToolTip, .AutoSize = False}
                        For Each z As Single In ZoomSteps
                            m_zoomBox.Items.Add(CInt(z * 100) & "%")
                        Next
                        AddHandler m_zoomBox.SelectedIndexChanged, Sub(s, e)
                                                                       If Not m_settingZoom AndAlso m_zoomBox.SelectedIndex >= 0 Then SetZoom(ZoomSteps(m_zoomBox.SelectedIndex))
                                                                   End Sub
                        m_strip.Items.Add(m_zoomBox)
                        m_zoomBox.Width = 70
                    Case ToolCommand.PageNumber
                        m_pageBox = New ToolStripTextBox With {.ToolTipText = tool.ToolTip}
                        m_pageBox.TextBox.MinimumSize = New Size(70, 0)
                        AddHandler m_pageBox.KeyDown, AddressOf PageBoxKeyDown
                        m_strip.Items.Add(m_pageBox)
                    Case Else
                        Dim btn As New ToolStripButton(If(tool.Caption, "")) With {.ToolTipText = tool.ToolTip, .Tag = tool}
                        AddHandler btn.Click, Sub(s, e) ToolClicked(DirectCast(DirectCast(s, ToolStripItem).Tag, Tool))
                        m_strip.Items.Add(btn)
                End Select
            Next
            m_strip.ResumeLayout()
            ShowZoomAndPage()
        End Sub

        Private Sub ToolClicked(ByVal tool As Tool)
            Select Case tool.Command
                Case ToolCommand.Print : PrintPages()
                Case ToolCommand.Find : FindText()
                Case ToolCommand.SinglePage : SetViewType(ViewType.Normal)
                Case ToolCommand.MultiplePage : SetViewType(ViewType.MultiplePage)
                Case ToolCommand.ContinuousPage : SetViewType(ViewType.Continuous)
                Case ToolCommand.ZoomOut : StepZoom(-1)
                Case ToolCommand.ZoomIn : StepZoom(1)
                Case ToolCommand.PreviousPage : GoToPage(m_reportViewer.CurrentPage - 1)
                Case ToolCommand.NextPage : GoToPage(m_reportViewer.CurrentPage + 1)
                Case ToolCommand.None : OnToolClick(tool)
            End Select
        End Sub

        Private Sub PageBoxKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode <> Keys.Enter Then Return
            e.SuppressKeyPress = True
            Dim n As Integer
            If Integer.TryParse(m_pageBox.Text.Split("/"c)(0).Trim(), n) Then GoToPage(n - 1) Else ShowZoomAndPage()
        End Sub

        ''' <summary>Shows the zoom and "page / pages" in their boxes.</summary>
        Private Sub ShowZoomAndPage()
            If m_pageBox IsNot Nothing Then
                m_pageBox.Text = If(Pages.Count = 0, "", (m_reportViewer.CurrentPage + 1) & " / " & Pages.Count)
            End If
            If m_zoomBox IsNot Nothing Then
                m_settingZoom = True
                m_zoomBox.SelectedIndex = Array.IndexOf(ZoomSteps, m_zoom)
                m_settingZoom = False
            End If
        End Sub

#End Region

#Region "Views"

        Private Sub SetViewType(ByVal type As ViewType)
            m_reportViewer.ViewType = type
            GoToPage(m_reportViewer.CurrentPage)
        End Sub

        Private Sub StepZoom(ByVal direction As Integer)
            Dim i As Integer = Array.IndexOf(ZoomSteps, m_zoom)
            SetZoom(ZoomSteps(Math.Max(0, Math.Min(ZoomSteps.Length - 1, i + direction))))
        End Sub

        ''' <summary>Zoom applies to single and continuous pages; in the several-pages view it goes to one page.</summary>
        Private Sub SetZoom(ByVal zoom As Single)
            m_zoom = zoom
            If m_reportViewer.ViewType = ViewType.MultiplePage Then m_reportViewer.ViewType = ViewType.Normal
            GoToPage(m_reportViewer.CurrentPage)
        End Sub

        ''' <summary>Makes page index (from 0) the current page and shows it.</summary>
        Private Sub GoToPage(ByVal index As Integer)
            m_reportViewer.CurrentPage = Math.Max(0, Math.Min(Pages.Count - 1, index))
            LayOutPages()
            Dim slot As Integer = m_slots.FindIndex(Function(s) s.Key = m_reportViewer.CurrentPage)
            If slot >= 0 AndAlso m_reportViewer.ViewType <> ViewType.MultiplePage Then
                m_view.AutoScrollPosition = New Point(-m_view.AutoScrollPosition.X, m_slots(slot).Value.Top - Gap)
            End If
            ShowZoomAndPage()
        End Sub

        ''' <summary>In the continuous view the current page follows the scrolling.</summary>
        Private Sub TrackScroll()
            If m_reportViewer.ViewType <> ViewType.Continuous Then Return
            Dim y As Integer = -m_view.AutoScrollPosition.Y + m_view.ClientSize.Height \ 3
            For Each s As KeyValuePair(Of Integer, Rectangle) In m_slots
                If s.Value.Top - Gap <= y AndAlso y <= s.Value.Bottom Then m_reportViewer.CurrentPage = s.Key
            Next
            ShowZoomAndPage()
        End Sub

        ''' <summary>Works out where the pages of the current view go on the canvas.</summary>
        Private Sub LayOutPages()
            m_slots.Clear()
            Dim pg As List(Of Page) = Pages
            Dim client As Size = m_view.ClientSize
            Dim size As Size = client
            If pg.Count > 0 Then
                Dim first As Integer = m_reportViewer.CurrentPage
                Dim last As Integer = first
                Dim scale As Single = 96.0! * m_zoom
                Select Case m_reportViewer.ViewType
                    Case ViewType.MultiplePage
                        Dim cols As Integer = Math.Max(1, m_reportViewer.MultiplePageCols)
                        Dim rows As Integer = Math.Max(1, m_reportViewer.MultiplePageRows)
                        first = (first \ (cols * rows)) * cols * rows
                        last = Math.Min(pg.Count - 1, first + cols * rows - 1)
                        Dim cellW As Single = Math.Max(10, (client.Width - Gap * (cols + 1)) / cols)
                        Dim cellH As Single = Math.Max(10, (client.Height - Gap * (rows + 1)) / rows)
                        scale = Math.Min(cellW / pg(first).Width, cellH / pg(first).Height)
                        For i As Integer = first To last
                            Dim c As Integer = (i - first) Mod cols
                            Dim r As Integer = (i - first) \ cols
                            Dim w As Integer = CInt(pg(i).Width * scale)
                            Dim h As Integer = CInt(pg(i).Height * scale)
                            Dim x As Integer = Gap + CInt(c * (cellW + Gap) + (cellW - w) / 2)
                            Dim y As Integer = Gap + CInt(r * (cellH + Gap) + (cellH - h) / 2)
                            m_slots.Add(New KeyValuePair(Of Integer, Rectangle)(i, New Rectangle(x, y, w, h)))
                        Next
                    Case Else
                        If m_reportViewer.ViewType = ViewType.Continuous Then
                            first = 0
                            last = pg.Count - 1
                        End If
                        Dim width As Integer = 0
                        For i As Integer = first To last
                            width = Math.Max(width, CInt(pg(i).Width * scale))
                        Next
                        Dim height As Integer = Gap
                        For i As Integer = first To last
                            height += CInt(pg(i).Height * scale) + Gap
                        Next
                        ' Room for the vertical scroll bar when the pages are taller than the view.
                        Dim room As Integer = client.Width - If(height > client.Height, SystemInformation.VerticalScrollBarWidth, 0)
                        Dim y As Integer = Gap
                        For i As Integer = first To last
                            Dim w As Integer = CInt(pg(i).Width * scale)
                            Dim h As Integer = CInt(pg(i).Height * scale)
                            Dim x As Integer = Math.Max(Gap, (room - w) \ 2)
                            m_slots.Add(New KeyValuePair(Of Integer, Rectangle)(i, New Rectangle(x, y, w, h)))
                            y += h + Gap
                        Next
                        size = New Size(Math.Max(room, width + 2 * Gap), Math.Max(client.Height, y))
                End Select
                If scale <> m_scale Then ClearPictures()
                m_scale = scale
            End If
            If m_reportViewer.ViewType = ViewType.MultiplePage Then m_view.AutoScrollPosition = Point.Empty
            m_canvas.Size = size
            m_canvas.Invalidate()
        End Sub

        Private Sub PaintPages(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim pg As List(Of Page) = Pages
            For Each s As KeyValuePair(Of Integer, Rectangle) In m_slots
                If Not s.Value.IntersectsWith(e.ClipRectangle) Then Continue For
                Dim pic As Bitmap = Nothing
                If Not m_pictures.TryGetValue(s.Key, pic) Then
                    If m_pictures.Count >= 12 Then ClearPictures()
                    pic = pg(s.Key).ToBitmap(m_scale)
                    m_pictures.Add(s.Key, pic)
                End If
                e.Graphics.DrawImage(pic, s.Value)
                Dim current As Boolean = s.Key = m_reportViewer.CurrentPage AndAlso m_reportViewer.ViewType = ViewType.MultiplePage
                Using p As New Pen(If(current, Color.RoyalBlue, Color.Black), If(current, 3, 1))
                    e.Graphics.DrawRectangle(p, s.Value)
                End Using
                If s.Key = m_foundPage AndAlso m_foundText IsNot Nothing Then
                    Dim t As PageText = m_foundText
                    Using p As New Pen(Color.Red, 2)
                        e.Graphics.DrawRectangle(p, s.Value.Left + t.X * m_scale, s.Value.Top + t.Y * m_scale, t.Width * m_scale, t.Height * m_scale)
                    End Using
                End If
            Next
        End Sub

        Private Sub ClearPictures()
            For Each pic As Bitmap In m_pictures.Values
                pic.Dispose()
            Next
            m_pictures.Clear()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then ClearPictures()
            MyBase.Dispose(disposing)
        End Sub

#End Region

#Region "Print and find"

        ''' <summary>Prints the pages, or those chosen, on the printer chosen in the print dialog.</summary>
        Private Sub PrintPages()
            Dim pg As List(Of Page) = Pages
            If pg.Count = 0 Then Return
            Try
                Using pd As New PrintDocument, dlg As New PrintDialog
                    pd.DocumentName = m_document.Name
                    pd.PrinterSettings.MinimumPage = 1
                    pd.PrinterSettings.MaximumPage = pg.Count
                    pd.PrinterSettings.FromPage = 1
                    pd.PrinterSettings.ToPage = pg.Count
                    dlg.Document = pd
                    dlg.AllowSomePages = True
                    dlg.UseEXDialog = True
                    If dlg.ShowDialog(Me) <> DialogResult.OK Then Return
                    Dim index As Integer = 0
                    Dim last As Integer = pg.Count - 1
                    If pd.PrinterSettings.PrintRange = PrintRange.SomePages Then
                        index = Math.Max(0, pd.PrinterSettings.FromPage - 1)
                        last = Math.Min(last, pd.PrinterSettings.ToPage - 1)
                    End If
                    AddHandler pd.QueryPageSettings, _
                        Sub(s, e)
                            e.PageSettings.Landscape = False
                            e.PageSettings.PaperSize = New PaperSize("Report", CInt(pg(index).Width * 100), CInt(pg(index).Height * 100))
                        End Sub
                    AddHandler pd.PrintPage, _
                        Sub(s, e)
                            ' Drawn in points (Mono's printing keeps to them); the hard margins are in hundredths of an inch.
                            e.Graphics.PageUnit = GraphicsUnit.Point
                            e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX * 0.72!, -e.PageSettings.HardMarginY * 0.72!)
                            pg(index).Draw(e.Graphics, 72.0!)
                            index += 1
                            e.HasMorePages = index <= last
                        End Sub
                    If index <= last Then pd.Print()
                End Using
            Catch ex As Exception
                Global.Stubs.MessagePoint.Show(ex.Message, "印刷", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End Sub

        ''' <summary>Asks for a text and shows where it next stands, from the current page on.</summary>
        Private Sub FindText()
            Dim pg As List(Of Page) = Pages
            If pg.Count = 0 Then Return
            Using dlg As New FindDialog
                dlg.SearchText = m_findText
                If dlg.ShowDialog(Me) <> DialogResult.OK OrElse dlg.SearchText = "" Then Return
                m_findText = dlg.SearchText
            End Using
            Dim start As Integer = m_reportViewer.CurrentPage
            For n As Integer = 0 To pg.Count
                Dim i As Integer = (start + n) Mod pg.Count
                Dim texts As List(Of PageText) = pg(i).Texts
                Dim from As Integer = 0
                If n = 0 AndAlso i = m_foundPage Then from = texts.IndexOf(m_foundText) + 1
                If n = pg.Count AndAlso i <> m_foundPage Then Exit For
                For k As Integer = from To texts.Count - 1
                    If texts(k).Text IsNot Nothing AndAlso texts(k).Text.Contains(m_findText) Then
                        m_foundPage = i
                        m_foundText = texts(k)
                        GoToPage(i)
                        Return
                    End If
                Next
            Next
            m_foundPage = -1
            m_canvas.Invalidate()
            Global.Stubs.MessagePoint.Show("「" & m_findText & "」は見つかりませんでした。", "検索", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

#End Region

        ''' <summary>The surface the pages are drawn on, inside the scrolling panel.</summary>
        Private Class PageCanvas
            Inherits Control

            Public Sub New()
                SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
            End Sub
        End Class

        ''' <summary>Asks for the text to find.</summary>
        Private Class FindDialog
            Inherits Form

            Private ReadOnly m_text As New System.Windows.Forms.TextBox With {.Left = 10, .Top = 12, .Width = 220}

            Public Sub New()
                Text = "検索"
                FormBorderStyle = FormBorderStyle.FixedDialog
                MinimizeBox = False
                MaximizeBox = False
                ShowInTaskbar = False
                StartPosition = FormStartPosition.CenterParent
                ClientSize = New Size(330, 72)
                Dim ok As New System.Windows.Forms.Button With {.Text = "次を検索", .Left = 240, .Top = 10, .Width = 80, .DialogResult = DialogResult.OK}
                Dim cancel As New System.Windows.Forms.Button With {.Text = "キャンセル", .Left = 240, .Top = 40, .Width = 80, .DialogResult = DialogResult.Cancel}
                Controls.AddRange(New Control() {m_text, ok, cancel})
                AcceptButton = ok
                CancelButton = cancel
            End Sub

            Public Property SearchText() As String
                Get
                    Return m_text.Text
                End Get
                Set(ByVal value As String)
                    m_text.Text = value
                End Set
            End Property
        End Class

    End Class

    ''' <summary>How the viewer lays out pages: which page, and how many side by side.</summary>
    Public Class ReportViewer

        Friend Sub New()
        End Sub

        ''' <summary>Index of the current page, from 0.</summary>
        Public Property CurrentPage As Integer
        Public Property ViewType As ViewType
        Public Property MultiplePageCols As Integer = 3
        Public Property MultiplePageRows As Integer = 2

    End Class

    ''' <summary>Normal: one page; MultiplePage: MultiplePageCols x MultiplePageRows pages; Continuous: pages one under another.</summary>
    Public Enum ViewType
        Normal
        MultiplePage
        Continuous
    End Enum

    ''' <summary>The viewer's table of contents pane.</summary>
    Public Class TableOfContents

        Friend Sub New()
        End Sub

        ''' <summary>
        ''' Text and Width are only stored here, and this stub's viewer draws no table of contents
        ''' pane, unlike the ActiveReports viewer, which shows one beside the pages.
        ''' </summary>
        Public Property Text As String
        Public Property Width As Integer

    End Class

End Namespace
