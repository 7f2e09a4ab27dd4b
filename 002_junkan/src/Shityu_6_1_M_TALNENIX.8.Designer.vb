Partial Public Class Shityu_6_1_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

End Class
