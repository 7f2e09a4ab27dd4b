Partial Public Class Wire_4_8_SI
    Inherits junkan.Base_WireSI

End Class
