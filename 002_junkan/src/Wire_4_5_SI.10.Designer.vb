Partial Public Class Wire_4_5_SI
    Inherits junkan.Base_WireSI

End Class
