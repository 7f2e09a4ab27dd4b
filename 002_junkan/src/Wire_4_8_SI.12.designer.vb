Partial Public Class Wire_4_8_SI
    Inherits Base_WireSI

End Class
