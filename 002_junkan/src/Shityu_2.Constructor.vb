Partial Public Class Shityu_2
    Inherits Base_ShityuSI

#Region " Windows フォーム デザイナーで生成されたコード "

    Public Sub New()
        InitializeComponent()
        AddHandler DataInitialize, AddressOf Base_ShityuSI_DataInitialize
    End Sub

    '注釈: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。

#End Region

End Class
