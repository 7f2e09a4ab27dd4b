' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports), which is not available
' here: the report sections, written from the project's calls.
Namespace DataDynamics.ActiveReports

    ''' <summary>A band of the report holding controls placed in inches from its top left corner.</summary>
    Public MustInherit Class Section

        Private ReadOnly m_controls As New ControlCollection

        ''' <summary>Raised before the section is laid out, so that handlers can change its controls.</summary>
        Public Event Format As EventHandler

        Public ReadOnly Property Controls() As ControlCollection
            Get
                Return m_controls
            End Get
        End Property

        Public Property Name As String
        Public Property Height As Single
        ''' <summary>A hidden section is left out of the pages.</summary>
        Public Property Visible As Boolean = True
        ''' <summary>After: the page ends after this section.</summary>
        Public Property NewPage As NewPage

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>Printed at the top of every page.</summary>
    Public Class PageHeader
        Inherits Section
    End Class

    ''' <summary>Printed at the bottom of every page.</summary>
    Public Class PageFooter
        Inherits Section
    End Class

    ''' <summary>Printed once for the record.</summary>
    Public Class Detail
        Inherits Section

        Public Property ColumnSpacing As Single
        Public Property CanShrink As Boolean
    End Class

    Public Class GroupHeader
        Inherits Section
    End Class

    Public Class GroupFooter
        Inherits Section
    End Class

    Public Enum NewPage
        None
        After
    End Enum

    ''' <summary>The report's sections in the order they were added.</summary>
    Public Class SectionCollection

        Friend ReadOnly Items As New List(Of Section)

        Friend Sub New()
        End Sub

        Public Sub Add(ByVal section As Section)
            Items.Add(section)
        End Sub

    End Class

End Namespace
