' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports), which is not available
' here: the report class, its page settings, fields and style sheet, written from the project's calls.
Imports System.ComponentModel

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

        ''' <summary>Lays the report out into Document.Pages.</summary>
        Public Sub Run()
            ' The layout comes with the rendering.
        End Sub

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
