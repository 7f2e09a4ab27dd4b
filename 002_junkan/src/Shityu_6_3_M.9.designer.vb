Partial Public Class Shityu_6_3_M
    Inherits junkan.Base_ShityuSI

End Class
