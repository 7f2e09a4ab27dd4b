Partial Public Class Wire_4_3_SI
    Inherits junkan.Base_WireSI

    Public Sub New()
        InitializeComponent()
        ' Attached after InitializeComponent, so any DataInitialize raised during that call skips
        ' this handler.
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub
End Class
