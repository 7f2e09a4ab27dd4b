Partial Public Class Wire_4_7_TALNENIX
    Inherits Global.junkan.Base_WireTALNENIX
    
    #Region " Windows フォーム デザイナで生成されたコード "
    
    Public Sub New()
        ' Base construction runs before InitializeComponent builds this report's designer layout.
        MyBase.New()
        
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        
        ' Without this line, the base class DataInitialize logic never runs for this report.
        AddHandler Me.DataInitialize, New System.EventHandler(AddressOf Me.Base_WireTALNENIX_DataInitialize)
        
    End Sub
    
#End Region
    
End Class
