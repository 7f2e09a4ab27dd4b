' Extends Base_WireSI with an ActiveReports Detail section, and disposal passes straight to the
' base class.
Partial Public Class Wire_3_8_SI
    Inherits junkan.Base_WireSI

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

End Class
