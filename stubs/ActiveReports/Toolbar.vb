' Stand-in for the ActiveReports report engine (DataDynamics.ActiveReports.Toolbar), which is not
' available here: the report viewer's toolbar, written from the project's calls.
Namespace DataDynamics.ActiveReports.Toolbar

    ''' <summary>The viewer's toolbar. It starts with the viewer's own 24 tools (see ToolsCollection).</summary>
    Public Class Toolbar

        Private ReadOnly m_tools As New ToolsCollection
        Private m_font As Font = Control.DefaultFont

        ''' <summary>Raised when a tool is added, removed or relabelled, or the font changes.</summary>
        Friend Event Changed As EventHandler

        Friend Sub New()
            AddHandler m_tools.Changed, AddressOf OnChanged
        End Sub

        Public Property Font() As Font
            Get
                Return m_font
            End Get
            Set(ByVal value As Font)
                m_font = value
                OnChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property Tools() As ToolsCollection
            Get
                Return m_tools
            End Get
        End Property

        Private Sub OnChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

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

        ''' <summary>Raised when a tool is added, removed or relabelled.</summary>
        Friend Event Changed As EventHandler

        Friend Sub New()
            Dim layout As ToolCommand() = { _
                ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Print, ToolCommand.Separator, _
                ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Find, ToolCommand.Separator, _
                ToolCommand.SinglePage, ToolCommand.MultiplePage, ToolCommand.ContinuousPage, ToolCommand.Separator, _
                ToolCommand.ZoomOut, ToolCommand.ZoomIn, ToolCommand.ZoomBox, ToolCommand.Separator, _
                ToolCommand.PreviousPage, ToolCommand.NextPage, ToolCommand.PageNumber, ToolCommand.Separator, _
                ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Separator, ToolCommand.Separator}
            For Each cmd As ToolCommand In layout
                Insert(Items.Count, New Tool(cmd))
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Tool
            Get
                Return Items(index)
            End Get
        End Property

        Public Sub Insert(ByVal index As Integer, ByVal tool As Tool)
            Items.Insert(index, tool)
            AddHandler tool.Changed, AddressOf OnChanged
            OnChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub RemoveAt(ByVal index As Integer)
            RemoveHandler Items(index).Changed, AddressOf OnChanged
            Items.RemoveAt(index)
            OnChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub OnChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>A toolbar entry. A built-in tool's Id is its command's number, well below 1000.</summary>
    Public Class Tool

        Friend ReadOnly Command As ToolCommand
        Private m_caption As String
        Private m_toolTip As String

        ''' <summary>Raised when the caption or tool tip changes.</summary>
        Friend Event Changed As EventHandler

        Friend Sub New(ByVal command As ToolCommand)
            Me.Command = command
            Me.Id = CInt(command)
            Select Case command
                Case ToolCommand.Print : SetText("印刷", "印刷")
                Case ToolCommand.Find : SetText("検索", "検索")
                Case ToolCommand.SinglePage : SetText("単一", "単一ページ")
                Case ToolCommand.MultiplePage : SetText("複数", "複数ページ")
                Case ToolCommand.ContinuousPage : SetText("連続", "連続ページ")
                Case ToolCommand.ZoomOut : SetText("縮小", "縮小")
                Case ToolCommand.ZoomIn : SetText("拡大", "拡大")
                Case ToolCommand.ZoomBox : SetText(Nothing, "ズーム")
                Case ToolCommand.PreviousPage : SetText("前", "前ページ")
                Case ToolCommand.NextPage : SetText("次", "次ページ")
                Case ToolCommand.PageNumber : SetText(Nothing, "現在のページ番号")
            End Select
        End Sub

        Private Sub SetText(ByVal caption As String, ByVal toolTip As String)
            m_caption = caption
            m_toolTip = toolTip
        End Sub

        Public Property Caption() As String
            Get
                Return m_caption
            End Get
            Set(ByVal value As String)
                m_caption = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ToolTip() As String
            Get
                Return m_toolTip
            End Get
            Set(ByVal value As String)
                m_toolTip = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property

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
