Partial Public Class Shityu_6_1_S
    Inherits junkan.Base_ShityuSI

    Public Sub New()
        InitializeComponent()
        ' Subscribed once per instance, after InitializeComponent, so each DataInitialize raise
        ' runs Base_ShityuSI_DataInitialize once.
        AddHandler DataInitialize, AddressOf Base_ShityuSI_DataInitialize
    End Sub
End Class
