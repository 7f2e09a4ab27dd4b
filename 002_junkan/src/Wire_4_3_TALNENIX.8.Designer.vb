Partial Public Class Wire_4_3_TALNENIX
    Inherits Base_WireTALNENIX

End Class
