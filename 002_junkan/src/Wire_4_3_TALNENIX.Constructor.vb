Partial Public Class Wire_4_3_TALNENIX
    Inherits Base_WireTALNENIX

    Public Sub New()
        InitializeComponent()
        ' Attaches the base class handler to DataInitialize after layout setup.
        AddHandler DataInitialize, AddressOf Base_WireTALNENIX_DataInitialize
    End Sub
End Class
