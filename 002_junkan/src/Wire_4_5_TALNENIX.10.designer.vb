Partial Public Class Wire_4_5_TALNENIX
    Inherits Base_WireTALNENIX

End Class
