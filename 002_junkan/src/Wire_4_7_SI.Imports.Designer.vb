Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class Wire_4_7_SI
    Inherits junkan.Base_WireSI
End Class
