Partial Public Class Wire_4_5_SI
    Inherits Base_WireSI

End Class
