' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Document), which is not
' available here: the document of pages a report makes, written from the project's calls.
Imports System.Drawing.Text

Namespace DataDynamics.ActiveReports.Document

    ''' <summary>The pages a report made; they can be shown, exported or added to another document.</summary>
    Public Class Document

        Private ReadOnly m_pages As New PagesCollection

        Friend ReadOnly Name As String

        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub

        Public ReadOnly Property Pages() As PagesCollection
            Get
                Return m_pages
            End Get
        End Property

    End Class

    ''' <summary>The pages of a document, in order.</summary>
    Public Class PagesCollection

        Friend ReadOnly Items As New List(Of Page)

        Friend Sub New()
        End Sub

        ''' <summary>Appends the pages of another document; a page is finished and can stand in more than one.</summary>
        Public Sub AddRange(ByVal pages As PagesCollection)
            Items.AddRange(pages.Items)
        End Sub

    End Class

    ''' <summary>
    ''' A finished page: its paper size in inches and what is drawn on it, kept apart from the report
    ''' that made it so that it outlives the report.
    ''' </summary>
    Friend Class Page

        Friend ReadOnly Width As Single
        Friend ReadOnly Height As Single
        Friend ReadOnly Texts As New List(Of PageText)
        Friend ReadOnly Lines As New List(Of PageLine)

        Friend Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>
        ''' Draws the page with its top left corner at the origin, in g's page units, of which
        ''' unitsPerInch make an inch.
        ''' </summary>
        Friend Sub Draw(ByVal g As Graphics, ByVal unitsPerInch As Single)
            g.TextRenderingHint = TextRenderingHint.AntiAlias
            g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Dim fonts As New Dictionary(Of String, Font)
            Try
                For Each t As PageText In Texts
                    If String.IsNullOrEmpty(t.Text) Then Continue For
                    Dim key As String = t.Family & "|" & t.Size & "|" & CInt(t.Style)
                    Dim f As Font = Nothing
                    If Not fonts.TryGetValue(key, f) Then
                        f = New Font(PageFonts.Family(t.Family), t.Size / 72.0! * unitsPerInch, t.Style, GraphicsUnit.World)
                        fonts.Add(key, f)
                    End If
                    Using fmt As New StringFormat, br As New SolidBrush(t.Color)
                        fmt.Alignment = t.Align
                        fmt.LineAlignment = t.VAlign
                        ' A box one line tall keeps its text on that line even where the font
                        ' standing in is a little wider than the one the report was made for.
                        If t.Height * 72.0! < t.Size * 2.0! AndAlso Not t.Text.Contains(vbLf) Then
                            fmt.FormatFlags = StringFormatFlags.NoWrap Or StringFormatFlags.NoClip
                        End If
                        g.DrawString(t.Text, f, br, New RectangleF(t.X * unitsPerInch, t.Y * unitsPerInch, t.Width * unitsPerInch, t.Height * unitsPerInch), fmt)
                    End Using
                Next
            Finally
                For Each f As Font In fonts.Values
                    f.Dispose()
                Next
            End Try
            For Each l As PageLine In Lines
                Using p As New Pen(l.Color, Math.Max(l.Weight, 0.5! / 96.0!) * unitsPerInch)
                    g.DrawLine(p, l.X1 * unitsPerInch, l.Y1 * unitsPerInch, l.X2 * unitsPerInch, l.Y2 * unitsPerInch)
                End Using
            Next
        End Sub

        ''' <summary>The page drawn on a white bitmap of dpi dots per inch.</summary>
        Friend Function ToBitmap(ByVal dpi As Single) As Bitmap
            Dim bmp As New Bitmap(Math.Max(1, CInt(Width * dpi)), Math.Max(1, CInt(Height * dpi)))
            bmp.SetResolution(dpi, dpi)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.PageUnit = GraphicsUnit.Pixel
                g.Clear(Color.White)
                Draw(g, dpi)
            End Using
            Return bmp
        End Function

    End Class

    ''' <summary>What a page-count text shows once its page is known.</summary>
    Friend Enum PageNumberKind
        None
        PageNumber
        PageTotal
    End Enum

    ''' <summary>Text in a box on a page, in inches from the page's (or a block's) top left corner.</summary>
    Friend Class PageText
        Friend X, Y, Width, Height As Single
        Friend Text As String
        Friend Family As String
        ''' <summary>Font size in points.</summary>
        Friend Size As Single
        Friend Style As FontStyle
        Friend Color As Color
        Friend Align As StringAlignment
        Friend VAlign As StringAlignment
        Friend Kind As PageNumberKind

        Friend Function Moved(ByVal dx As Single, ByVal dy As Single) As PageText
            Dim t As PageText = DirectCast(MemberwiseClone(), PageText)
            t.X += dx
            t.Y += dy
            Return t
        End Function
    End Class

    ''' <summary>A straight line on a page, in inches; Weight is its width in inches.</summary>
    Friend Class PageLine
        Friend X1, Y1, X2, Y2 As Single
        Friend Weight As Single
        Friend Color As Color

        Friend Function Moved(ByVal dx As Single, ByVal dy As Single) As PageLine
            Dim l As PageLine = DirectCast(MemberwiseClone(), PageLine)
            l.X1 += dx
            l.X2 += dx
            l.Y1 += dy
            l.Y2 += dy
            Return l
        End Function
    End Class

    ''' <summary>
    ''' The fonts the reports name ("ＭＳ 明朝", "MS UI Gothic") are Windows fonts; where one is not
    ''' installed, a Japanese font that is (IPA Mincho or Gothic) takes its place.
    ''' </summary>
    Friend Module PageFonts

        Private ReadOnly m_families As New Dictionary(Of String, FontFamily)(StringComparer.OrdinalIgnoreCase)

        Friend Function Family(ByVal name As String) As FontFamily
            If String.IsNullOrEmpty(name) Then name = "ＭＳ 明朝"
            SyncLock m_families
                Dim fam As FontFamily = Nothing
                If m_families.TryGetValue(name, fam) Then Return fam
                Dim installed As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                Using fonts As New InstalledFontCollection
                    For Each f As FontFamily In fonts.Families
                        installed.Add(f.Name)
                    Next
                End Using
                If installed.Contains(name) Then
                    fam = New FontFamily(name)
                Else
                    Dim mincho As Boolean = name.Contains("明朝") OrElse name.IndexOf("Mincho", StringComparison.OrdinalIgnoreCase) >= 0
                    Dim choices As String() = If(mincho, _
                        New String() {"IPAMincho", "IPAPMincho", "IPAGothic", "IPAPGothic"}, _
                        New String() {"IPAGothic", "IPAPGothic", "IPAMincho", "IPAPMincho"})
                    For Each c As String In choices
                        If installed.Contains(c) Then
                            fam = New FontFamily(c)
                            Exit For
                        End If
                    Next
                    If fam Is Nothing Then fam = FontFamily.GenericSansSerif
                End If
                m_families.Add(name, fam)
                Return fam
            End SyncLock
        End Function

    End Module

    Public Enum PageOrientation
        Portrait
    End Enum

End Namespace
