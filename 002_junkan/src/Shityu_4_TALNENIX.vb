' Defines a report layout built on Base_ShityuTALNENIX, adding its own ActiveReports line and
' label controls and, on construction, attaching the handler Base_ShityuTALNENIX_DataInitialize to
' the report's DataInitialize event.
Partial Public Class Shityu_4_TALNENIX
    Inherits Base_ShityuTALNENIX

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' The fields are declared WithEvents so that any of these line and label controls can take
    ''' event handlers through Handles clauses, the way Detail_Format below handles Detail.Format.
    ''' </summary>
    Friend WithEvents Line31 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line22 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line24 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line28 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line29 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line25 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line26 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line30 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line43 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label49 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label67 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label73 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label74 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label84 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label93 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
#End Region

    Public Sub New()
        InitializeComponent()
        ' The handler is attached after InitializeComponent, so the report's controls already
        ' exist when ActiveReports raises DataInitialize before fetching data; each new instance
        ' attaches it exactly once.
        AddHandler DataInitialize, AddressOf Base_ShityuTALNENIX_DataInitialize
    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub

End Class
