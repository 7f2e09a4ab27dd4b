Partial Public Class Wire_3_5_TALNENIX
    Inherits Base_WireTALNENIX

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

End Class
