Partial Public Class Wire_3_8_TALNENIX
    Inherits junkan.Base_WireTALNENIX
End Class
