Partial Public Class Wire_3_6_TALNENIX
    Inherits Base_WireTALNENIX

    ''' <summary>
    ''' WithEvents lets methods here bind this band's events via Handles.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
