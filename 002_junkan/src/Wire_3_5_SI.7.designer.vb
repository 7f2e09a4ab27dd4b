Partial Public Class Wire_3_5_SI
    Inherits junkan.Base_WireSI
End Class
