Partial Public Class Shityu_6_1_S_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

End Class
