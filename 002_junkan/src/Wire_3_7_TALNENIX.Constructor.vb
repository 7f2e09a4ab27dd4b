Partial Public Class Wire_3_7_TALNENIX
    Inherits Base_WireTALNENIX

#Region " ActiveReports デザイナで生成されたコード "

#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' Attached after InitializeComponent, so every control exists before DataInitialize can
        ' reach it.
        AddHandler DataInitialize, AddressOf Base_WireTALNENIX_DataInitialize
    End Sub

End Class
