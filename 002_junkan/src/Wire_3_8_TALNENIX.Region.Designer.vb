Partial Public Class Wire_3_8_TALNENIX
    Inherits Base_WireTALNENIX

#Region " Windows フォームデザイナで生成されたコード "
#End Region

End Class
