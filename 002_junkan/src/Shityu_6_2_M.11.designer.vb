Partial Public Class Shityu_6_2_M
    Inherits junkan.Base_ShityuSI

End Class
