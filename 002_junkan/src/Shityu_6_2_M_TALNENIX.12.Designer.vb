Partial Public Class Shityu_6_2_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

End Class
