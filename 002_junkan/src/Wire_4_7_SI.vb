' Builds its components when constructed, then handles DataInitialize with
' Base_WireSI_DataInitialize.
Partial Public Class Wire_4_7_SI
    Inherits junkan.Base_WireSI

    Public Sub New()
        Me.InitializeComponent()
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub

End Class
