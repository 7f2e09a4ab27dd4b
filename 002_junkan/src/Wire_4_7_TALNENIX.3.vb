Partial Public Class Wire_4_7_TALNENIX
    Inherits junkan.Base_WireTALNENIX

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

End Class
