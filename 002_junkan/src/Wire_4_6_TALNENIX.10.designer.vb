Partial Public Class Wire_4_6_TALNENIX
    Inherits junkan.Base_WireTALNENIX

End Class
