Partial Public Class Shityu_6_1_S
    Inherits Base_ShityuSI
End Class
