Partial Public Class Wire_3_8_SI
    Inherits junkan.Base_WireSI

End Class
