Partial Public Class Shityu_6_3_S
    Inherits Base_ShityuSI
#Region "ActiveReport デザイナーで生成されたコード "
#End Region
End Class
