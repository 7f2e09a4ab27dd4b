Partial Public Class Shityu_2_TALNENIX
    Inherits Base_ShityuTALNENIX
    Public Sub New()
        InitializeComponent()
        ' Attached after InitializeComponent, so DataInitialize raised during that setup goes
        ' unhandled here.
        AddHandler DataInitialize, AddressOf Base_ShityuTALNENIX_DataInitialize
    End Sub
End Class
