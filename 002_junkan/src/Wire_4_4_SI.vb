' Defines a report class derived from Base_WireSI that declares line and label controls, runs
' InitializeComponent and then attaches a DataInitialize handler.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class Wire_4_4_SI
    Inherits junkan.Base_WireSI

    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The handler is attached once per instance here; adding it again elsewhere would make it
        ' run twice per DataInitialize.
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub

    ''' <summary>
    ''' Empty, so the Detail Format event does nothing in this class.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub
End Class
