Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Partial Public Class Shityu_6_1_M_TALNENIX
	Inherits Base_ShityuTALNENIX

End Class
