Partial Class Shityu_6_2_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
