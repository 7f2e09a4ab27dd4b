Option Strict Off
Option Explicit On
Partial Public Class Shityu_6_2_S_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
End Class
