Partial Public Class Wire_5_1_SI
    Inherits Base_WireSI

    Public Sub New()
        InitializeComponent()
        ' Runs Base_WireSI_DataInitialize whenever this instance raises DataInitialize, after
        ' components are initialized.
        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub
End Class
