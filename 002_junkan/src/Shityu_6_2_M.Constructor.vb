Partial Public Class Shityu_6_2_M
    Inherits junkan.Base_ShityuSI
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Subscribed after InitializeComponent, so any earlier DataInitialize never reaches this
        ' handler.
        AddHandler Me.DataInitialize, AddressOf Base_ShityuSI_DataInitialize
    End Sub
End Class
