' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Document), which is not
' available here: the document of pages a report makes, written from the project's calls.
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

    ''' <summary>A finished page: its paper size in inches and what is drawn on it.</summary>
    Friend Class Page

        Friend ReadOnly Width As Single
        Friend ReadOnly Height As Single

        Friend Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

    End Class

    Public Enum PageOrientation
        Portrait
    End Enum

End Namespace
