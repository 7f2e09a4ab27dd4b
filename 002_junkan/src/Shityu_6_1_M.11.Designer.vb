Partial Public Class Shityu_6_1_M
    Inherits Base_ShityuSI

#Region "ActiveReports Designer で生成されたコード "

#End Region

End Class
