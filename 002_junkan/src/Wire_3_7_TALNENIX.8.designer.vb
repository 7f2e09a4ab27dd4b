Partial Public Class Wire_3_7_TALNENIX
    Inherits junkan.Base_WireTALNENIX

End Class
