Partial Public Class Wire_3_5_TALNENIX
    Inherits Base_WireTALNENIX

End Class
