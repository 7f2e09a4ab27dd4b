Partial Public Class Shityu_6_2_M
    Inherits Base_ShityuSI

End Class
