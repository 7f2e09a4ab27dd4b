Partial Public Class Wire_4_3_SI
    Inherits junkan.Base_WireSI

End Class
