Partial Public Class Shityu_6_1_M
#Region " Windows フォーム デザイナで必要です。 "
    Inherits Base_ShityuSI
#End Region
#Region "コントロール"


#End Region
End Class
