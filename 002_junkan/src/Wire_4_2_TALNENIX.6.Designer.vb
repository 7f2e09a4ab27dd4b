Partial Public Class Wire_4_2_TALNENIX
    Inherits junkan.Base_WireTALNENIX

End Class
