Partial Class Wire_3_7_SI
    Inherits Base_WireSI

    Public Sub New()
        InitializeComponent()
        ' Subscribed after InitializeComponent, once per instance, so DataInitialize reaches
        ' Base_WireSI_DataInitialize.
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub
End Class
