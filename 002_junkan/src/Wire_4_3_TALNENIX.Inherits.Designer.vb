Partial Public Class Wire_4_3_TALNENIX
    Inherits Global.junkan.Base_WireTALNENIX

End Class
