Partial Public Class Shityu_6_2_S_TALNENIX
    Inherits Base_ShityuTALNENIX
#Region "デザイナで設定されたコード "
#End Region
End Class
