Partial Public Class Wire_3_6_SI
    Inherits junkan.Base_WireSI

End Class
