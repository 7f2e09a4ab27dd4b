Partial Public Class Wire_5_3_TALNENIX
    Inherits junkan.Base_WireTALNENIX

End Class
