' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports), which is not available
' here: how the laid-out sections flow over pages, written from what the project's reports need.
Imports DataDynamics.ActiveReports.Document

Namespace DataDynamics.ActiveReports

    ''' <summary>
    ''' A strip of laid-out report, as tall as Height (inches), with its texts and lines placed from
    ''' the strip's top; or, when IsBreak, the end of a page.
    ''' </summary>
    Friend Class Block

        Private Const Eps As Single = 0.001!

        Friend Height As Single
        Friend IsBreak As Boolean
        Friend ReadOnly Texts As New List(Of PageText)
        Friend ReadOnly Lines As New List(Of PageLine)

        Friend Shared Function PageBreak() As Block
            Return New Block With {.IsBreak = True}
        End Function

        ''' <summary>Nothing is drawn in it: only space.</summary>
        Friend ReadOnly Property IsBlank() As Boolean
            Get
                Return Texts.Count = 0 AndAlso Lines.Count = 0
            End Get
        End Property

        ''' <summary>Puts b under what the block holds.</summary>
        Friend Sub Append(ByVal b As Block)
            For Each t As PageText In b.Texts
                Texts.Add(t.Moved(0!, Height))
            Next
            For Each l As PageLine In b.Lines
                Lines.Add(l.Moved(0!, Height))
            Next
            Height += b.Height
        End Sub

        ''' <summary>
        ''' Cuts the block at most room from its top, above any text or line that the cut would go
        ''' through, and returns the part below the cut; the block keeps the part above.
        ''' </summary>
        Friend Function CutBelow(ByVal room As Single) As Block
            Dim cut As Single = room
            Dim moved As Boolean = True
            While moved
                moved = False
                For Each t As PageText In Texts
                    If t.Y > Eps AndAlso t.Y < cut - Eps AndAlso t.Y + t.Height > cut + Eps Then cut = t.Y : moved = True
                Next
                For Each l As PageLine In Lines
                    Dim top As Single = Math.Min(l.Y1, l.Y2)
                    If top > Eps AndAlso top < cut - Eps AndAlso Math.Max(l.Y1, l.Y2) > cut + Eps Then cut = top : moved = True
                Next
            End While

            Dim rest As New Block With {.Height = Height - cut}
            rest.Texts.AddRange(Texts.FindAll(Function(t) t.Y >= cut).ConvertAll(Function(t) t.Moved(0!, -cut)))
            rest.Lines.AddRange(Lines.FindAll(Function(l) Math.Min(l.Y1, l.Y2) >= cut).ConvertAll(Function(l) l.Moved(0!, -cut)))
            Texts.RemoveAll(Function(t) t.Y >= cut)
            Lines.RemoveAll(Function(l) Math.Min(l.Y1, l.Y2) >= cut)
            Height = cut
            Return rest
        End Function

        ''' <summary>
        ''' Flows the blocks over pages whose body is room inches tall and returns each page's body.
        ''' A block that does not fit in what is left of a page starts the next page, and one taller
        ''' than a whole page goes on over the pages after. A break ends a page that has something on
        ''' it; space that would open a page is left out, so no page is blank.
        ''' </summary>
        Friend Shared Function Paginate(ByVal blocks As List(Of Block), ByVal room As Single) As List(Of Block)
            Dim pages As New List(Of Block)
            Dim page As Block = Nothing
            Dim work As New Stack(Of Block)
            For i As Integer = blocks.Count - 1 To 0 Step -1
                work.Push(blocks(i))
            Next
            While work.Count > 0
                Dim b As Block = work.Pop()
                If b.IsBreak Then
                    page = Nothing
                ElseIf b.IsBlank Then
                    If page IsNot Nothing Then page.Height += b.Height
                Else
                    If page IsNot Nothing AndAlso page.Height + b.Height > room + Eps Then page = Nothing
                    If page Is Nothing Then
                        page = New Block
                        pages.Add(page)
                    End If
                    If b.Height > room + Eps Then
                        work.Push(b.CutBelow(room))
                        page.Append(b)
                        page = Nothing
                    Else
                        page.Append(b)
                    End If
                End If
            End While
            Return pages
        End Function

    End Class

End Namespace
