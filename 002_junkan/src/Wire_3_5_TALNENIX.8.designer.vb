Partial Public Class Wire_3_5_TALNENIX
    Inherits junkan.Base_WireTALNENIX

End Class
