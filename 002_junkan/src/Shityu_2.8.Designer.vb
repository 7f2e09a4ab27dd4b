Partial Public Class Shityu_2
    Inherits junkan.Base_ShityuSI

End Class
