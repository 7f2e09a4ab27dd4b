' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Viewer), which is not
' available here: the control that shows a report's pages, written from the project's calls.
Namespace DataDynamics.ActiveReports.Viewer

    ''' <summary>Shows the pages of Document under its toolbar.</summary>
    Public Class Viewer
        Inherits UserControl

        Private ReadOnly m_toolbar As New Global.DataDynamics.ActiveReports.Toolbar.Toolbar
        Private ReadOnly m_reportViewer As New ReportViewer
        Private ReadOnly m_tableOfContents As New TableOfContents
        Private m_document As Global.DataDynamics.ActiveReports.Document.Document

        ''' <summary>Raised when a tool that the program added (not a built-in one) is clicked.</summary>
        Public Event ToolClick(ByVal sender As Object, ByVal e As Global.DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs)

        Public Property Document() As Global.DataDynamics.ActiveReports.Document.Document
            Get
                Return m_document
            End Get
            Set(ByVal value As Global.DataDynamics.ActiveReports.Document.Document)
                m_document = value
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

    End Class

    ''' <summary>How the viewer lays out pages: which page, and how many side by side.</summary>
    Public Class ReportViewer

        Friend Sub New()
        End Sub

        ''' <summary>Index of the page shown first, from 0.</summary>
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

        Public Property Text As String
        Public Property Width As Integer

    End Class

End Namespace
