Partial Public Class Wire_3_3_TALNENIX
    Inherits Base_WireTALNENIX

End Class
