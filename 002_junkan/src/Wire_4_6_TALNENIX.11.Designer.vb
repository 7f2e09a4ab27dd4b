Partial Public Class Wire_4_6_TALNENIX
    Inherits Base_WireTALNENIX
End Class
