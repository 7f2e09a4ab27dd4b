Partial Public Class Wire_5_3_SI
    Inherits Base_WireSI

#Region " Windows フォーム デザイナで生成されたコード "


#End Region

End Class
