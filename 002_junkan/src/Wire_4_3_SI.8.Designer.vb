Partial Public Class Wire_4_3_SI
    Inherits Base_WireSI

End Class
