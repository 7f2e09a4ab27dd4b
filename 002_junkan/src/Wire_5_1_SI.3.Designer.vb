Partial Public Class Wire_5_1_SI
    Inherits junkan.Base_WireSI

End Class
