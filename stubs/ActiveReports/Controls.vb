' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports), which is not available
' here: the report controls, written from the project's calls. Places and sizes are in inches.
Imports System.ComponentModel

Namespace DataDynamics.ActiveReports

    ''' <summary>A control placed in a section.</summary>
    Public MustInherit Class ARControl

        Private ReadOnly m_border As New Border

        Public Property Name As String
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        ''' <summary>Name of the report field whose value the control shows in place of its own text.</summary>
        Public Property DataField As String

        Public ReadOnly Property Border() As Border
            Get
                Return m_border
            End Get
        End Property

    End Class

    ''' <summary>Fixed text, or a field's value when DataField is set.</summary>
    Public Class Label
        Inherits ARControl
        Implements ISupportInitialize

        Public Property Text As String
        ''' <summary>CSS text (font, alignment) laid over the style sheet's Normal rule.</summary>
        Public Property Style As String
        Public Property HyperLink As String
        Public Property Tag As Object

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>Text, a field's value, or a page count when SummaryType is PageCount.</summary>
    Public Class TextBox
        Inherits ARControl
        Implements ISupportInitialize

        Public Property Text As String
        Public Property Style As String
        Public Property CanGrow As Boolean = True
        ''' <summary>PageCount: the number of pages; with SummaryRunning All, the number of the page so far.</summary>
        Public Property SummaryType As SummaryType
        Public Property SummaryRunning As SummaryRunning

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    ''' <summary>A line from (X1, Y1) to (X2, Y2) in the section.</summary>
    Public Class Line
        Inherits ARControl

        Public Property X1 As Single
        Public Property Y1 As Single
        Public Property X2 As Single
        Public Property Y2 As Single
        ''' <summary>Width of the line in pixels of a 96 dpi screen.</summary>
        Public Property LineWeight As Single = 1.0!

    End Class

    ''' <summary>A place where another report prints in full; nothing prints while Report is Nothing.</summary>
    Public Class SubReport
        Inherits ARControl

        Public Property Report As ActiveReport3
        Public Property ReportName As String
        Public Property CloseBorder As Boolean

    End Class

    ''' <summary>Ends the page at its place in the section.</summary>
    Public Class PageBreak
        Inherits ARControl

        Public Property Size() As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(ByVal value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

    End Class

    ''' <summary>The four edges of a control's frame.</summary>
    Public Class Border

        Friend Sub New()
        End Sub

        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
        Public Property TopColor As Color = Color.Black
        Public Property BottomColor As Color = Color.Black
        Public Property LeftColor As Color = Color.Black
        Public Property RightColor As Color = Color.Black

    End Class

    ''' <summary>Edge of a frame: only Solid draws a line.</summary>
    Public Enum BorderLineStyle
        [None]
        Solid
        ddLSNone
    End Enum

    Public Enum SummaryType
        [None]
        PageCount
    End Enum

    Public Enum SummaryRunning
        [None]
        All
    End Enum

    ''' <summary>The controls of a section.</summary>
    Public Class ControlCollection

        Friend ReadOnly Items As New List(Of ARControl)

        Friend Sub New()
        End Sub

        Public Sub AddRange(ByVal controls As ARControl())
            Items.AddRange(controls)
        End Sub

    End Class

End Namespace
