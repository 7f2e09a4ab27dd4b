Partial Public Class Wire_3_5_SI
    Inherits Base_WireSI

End Class
