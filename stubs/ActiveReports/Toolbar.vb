' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Toolbar), which is not
' available here: the report viewer's toolbar, written from the project's calls.
Namespace DataDynamics.ActiveReports.Toolbar

    ''' <summary>The viewer's toolbar. It starts with the viewer's own 24 tools (see ToolsCollection).</summary>
    Public Class Toolbar

        Private ReadOnly m_tools As New ToolsCollection

        Friend Sub New()
        End Sub

        Public Property Font As Font = Control.DefaultFont

        Public ReadOnly Property Tools() As ToolsCollection
            Get
                Return m_tools
            End Get
        End Property

    End Class

    ''' <summary>What a built-in tool does; None for a tool the program adds.</summary>
    Friend Enum ToolCommand
        None
        Separator
        Print
        Find
        SinglePage
        MultiplePage
        ContinuousPage
        ZoomOut
        ZoomIn
        ZoomBox
        PreviousPage
        NextPage
        PageNumber
    End Enum

    ''' <summary>
    ''' The tools in toolbar order. The built-in ones come first: 2 print, 6 find, 8/9/10 single,
    ''' multiple and continuous pages, 12/13/14 zoom out, zoom in and zoom box, 16/17/18 previous page,
    ''' next page and page number; the others are separators.
    ''' </summary>
    Public Class ToolsCollection

        Friend ReadOnly Items As New List(Of Tool)

        Friend Sub New()
            Dim layout As ToolCommand() = { _
                ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Print, ToolCommand.Separator, _
                ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Find, ToolCommand.Separator, _
                ToolCommand.SinglePage, ToolCommand.MultiplePage, ToolCommand.ContinuousPage, ToolCommand.Separator, _
                ToolCommand.ZoomOut, ToolCommand.ZoomIn, ToolCommand.ZoomBox, ToolCommand.Separator, _
                ToolCommand.PreviousPage, ToolCommand.NextPage, ToolCommand.PageNumber, ToolCommand.Separator, _
                ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Separator}
            For Each cmd As ToolCommand In layout
                Items.Add(New Tool(cmd))
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Tool
            Get
                Return Items(index)
            End Get
        End Property

        Public Sub Insert(ByVal index As Integer, ByVal tool As Tool)
            Items.Insert(index, tool)
        End Sub

        Public Sub RemoveAt(ByVal index As Integer)
            Items.RemoveAt(index)
        End Sub

    End Class

    ''' <summary>A toolbar entry. A built-in tool's Id is its command's number, well below 1000.</summary>
    Public Class Tool

        Friend ReadOnly Command As ToolCommand

        Friend Sub New(ByVal command As ToolCommand)
            Me.Command = command
            Me.Id = CInt(command)
            If command <> ToolCommand.Separator AndAlso command <> ToolCommand.None Then
                Me.Caption = command.ToString()
                Me.ToolTip = command.ToString()
            End If
        End Sub

        Public Property Caption As String
        Public Property ToolTip As String
        Public Property Id As Integer

    End Class

    ''' <summary>A button the program adds; clicking it raises the viewer's ToolClick.</summary>
    Public Class Button
        Inherits Tool

        Public Sub New()
            MyBase.New(ToolCommand.None)
        End Sub

        ''' <summary>Index of the button's picture in the toolbar's image list, -1 for none.</summary>
        Public Property ImageIndex As Integer = -1
        Public Property ButtonStyle As ButtonStyle

    End Class

    Public Enum ButtonStyle
        TextAndIcon
        DropDown
    End Enum

    Public Class ToolClickEventArgs
        Inherits EventArgs

        Private ReadOnly m_tool As Tool

        Friend Sub New(ByVal tool As Tool)
            m_tool = tool
        End Sub

        ''' <summary>The tool that was clicked.</summary>
        Public ReadOnly Property Tool() As Tool
            Get
                Return m_tool
            End Get
        End Property

    End Class

End Namespace
