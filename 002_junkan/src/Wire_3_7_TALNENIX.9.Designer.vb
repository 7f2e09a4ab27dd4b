Partial Public Class Wire_3_7_TALNENIX
    Inherits Base_WireTALNENIX

#Region " ActiveReports デザイナで生成されたコード "

#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        AddHandler DataInitialize, AddressOf Base_WireSI_DataInitialize
    End Sub

End Class
