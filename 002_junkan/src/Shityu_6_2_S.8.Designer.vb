Partial Public Class Shityu_6_2_S
    Inherits Base_ShityuSI
#Region "ActiveReport Designer generated code"
#End Region
End Class
