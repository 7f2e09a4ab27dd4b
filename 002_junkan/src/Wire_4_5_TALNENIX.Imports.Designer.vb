Imports System.Math
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class Wire_4_5_TALNENIX
    Inherits junkan.Base_WireTALNENIX

End Class
