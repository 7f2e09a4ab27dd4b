Partial Public Class Shityu_6_3_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

End Class
