Partial Public Class Shityu_6_2_S
    Inherits Base_ShityuSI

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
