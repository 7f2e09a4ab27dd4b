Partial Public Class Wire_4_6_SI
    Inherits Base_WireSI

End Class
