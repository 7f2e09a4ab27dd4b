' Builds the base class, creates components, then subscribes the DataInitialize handler.
Partial Public Class Wire_5_1_TALNENIX
    Inherits junkan.Base_WireTALNENIX

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Registered only after InitializeComponent has created the components.
        AddHandler Me.DataInitialize, AddressOf Me.Base_WireTALNENIX_DataInitialize
    End Sub
End Class
