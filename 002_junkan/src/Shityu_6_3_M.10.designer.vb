Partial Public Class Shityu_6_3_M
    Inherits junkan.Base_ShityuSI

#Region "Windows フォーム デザイナで生成されたコード "

#End Region

End Class
