Partial Public Class Shityu_6_2_M_TALNENIX
    Inherits Base_ShityuTALNENIX

End Class
