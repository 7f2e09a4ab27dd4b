Partial Public Class Wire_4_2_TALNENIX
    Inherits Base_WireTALNENIX

End Class
