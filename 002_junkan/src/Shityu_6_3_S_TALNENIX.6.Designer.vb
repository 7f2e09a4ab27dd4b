Partial Public Class Shityu_6_3_S_TALNENIX
    Inherits Base_ShityuTALNENIX

End Class
