Partial Public Class Wire_3_3_SI
    Inherits Base_WireSI

End Class
