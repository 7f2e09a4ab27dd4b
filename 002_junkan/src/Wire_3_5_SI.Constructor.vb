' Builds the designer components first, then subscribes Base_WireSI_DataInitialize to the
' DataInitialize event.
Partial Public Class Wire_3_5_SI
    Inherits Base_WireSI

    Public Sub New()
        InitializeComponent()
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub

End Class
