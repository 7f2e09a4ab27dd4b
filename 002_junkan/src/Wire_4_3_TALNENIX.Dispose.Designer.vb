Partial Public Class Wire_4_3_TALNENIX
    Inherits Base_WireTALNENIX

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
