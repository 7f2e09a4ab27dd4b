Partial Public Class Wire_3_3_SI
    Inherits junkan.Base_WireSI

End Class
