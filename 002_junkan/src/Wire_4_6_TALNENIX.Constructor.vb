Partial Public Class Wire_4_6_TALNENIX
    Inherits junkan.Base_WireTALNENIX

    Public Sub New()
        InitializeComponent()
        ' Base_WireTALNENIX_DataInitialize runs whenever this report raises DataInitialize.
        AddHandler DataInitialize, AddressOf Base_WireTALNENIX_DataInitialize
    End Sub
End Class
