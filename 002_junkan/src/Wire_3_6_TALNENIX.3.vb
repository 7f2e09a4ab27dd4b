Partial Public Class Wire_3_6_TALNENIX
    Inherits Base_WireTALNENIX
End Class
