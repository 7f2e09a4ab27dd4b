Partial Public Class Shityu_2_TALNENIX
    Inherits Base_ShityuTALNENIX
#Region " Windows フォーム デザイナで生成されたコード "

#End Region
End Class
