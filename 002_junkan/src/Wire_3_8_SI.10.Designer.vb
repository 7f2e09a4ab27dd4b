Partial Public Class Wire_3_8_SI
    Inherits Base_WireSI

End Class
