' Report class built on Base_WireTALNENIX that holds an ActiveReports Detail section and leaves
' disposal to its base.
Option Strict Off
Option Explicit On
Partial Public Class Wire_4_7_TALNENIX : Inherits Base_WireTALNENIX
#Region "Spec"
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in this partial class bind to this section's
    ''' events.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
#End Region
End Class
