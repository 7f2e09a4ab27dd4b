Partial Public Class Wire_3_5_TALNENIX
	Inherits junkan.Base_WireTALNENIX

    Public Sub New()
        InitializeComponent()
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub
End Class
