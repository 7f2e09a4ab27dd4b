' Extends the base report with an ActiveReports Detail section whose events this class can handle.
Partial Public Class Shityu_6_1_S_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    ''' <summary>
    ''' Disposal is passed straight to the base class.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
