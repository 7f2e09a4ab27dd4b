' Extends the wire report base with a note label: setTyusyaku stores caller text, and when the
' report's DataInitialize event fires, the handler copies it into lblTyu, so the text must be set
' before the report runs in order to appear.
Partial Public Class WireTop_SI
    Inherits junkan.Base_WireSI

    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label82 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label83 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label84 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label85 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label87 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label88 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label90 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label91 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label92 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label93 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label94 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label96 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label97 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label98 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label99 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label100 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label102 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label103 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label104 As DataDynamics.ActiveReports.Label

    ''' <summary>
    ''' Starts empty, so a report run without setTyusyaku shows an empty note label.
    ''' </summary>
    Private m_strTyu As String = String.Empty
    Friend WithEvents lblTyu As DataDynamics.ActiveReports.Label

    Public Sub New()
        InitializeComponent()
        ' Attaches the base class handler to DataInitialize alongside this class's own Handles
        ' handler, so both respond to the same event.
        AddHandler Me.DataInitialize, AddressOf Me.Base_WireSI_DataInitialize
    End Sub


    ''' <summary>
    ''' May be called repeatedly; only the value held when DataInitialize fires reaches the label.
    ''' </summary>
    Public Sub setTyusyaku(ByVal str As String)
        Me.m_strTyu = str
    End Sub

    Private Sub WireTop_SI_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        ' In Visual Basic, Nothing compares equal to String.Empty here, so passing Nothing also
        ' leaves the label empty.
        If m_strTyu = String.Empty Then
            Me.lblTyu.Text = String.Empty
        Else
            Me.lblTyu.Text = m_strTyu
        End If
    End Sub
End Class
