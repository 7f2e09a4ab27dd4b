Partial Public Class Wire_4_6_SI
    Inherits Base_WireSI

    Public Sub New()
        InitializeComponent()
        ' Subscribes to DataInitialize only after InitializeComponent has built the designer
        ' components.
        AddHandler Me.DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub
End Class
