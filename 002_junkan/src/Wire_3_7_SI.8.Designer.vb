Partial Public Class Wire_3_7_SI
    Inherits junkan.Base_WireSI

End Class
