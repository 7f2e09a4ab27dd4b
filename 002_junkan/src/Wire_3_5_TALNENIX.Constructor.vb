Partial Public Class Wire_3_5_TALNENIX
	Inherits junkan.Base_WireTALNENIX

    Public Sub New()
        InitializeComponent()
        ' Without this AddHandler, the base class handler never runs on DataInitialize.
        AddHandler DataInitialize, AddressOf Base_WireTALNENIX_DataInitialize
    End Sub
End Class
