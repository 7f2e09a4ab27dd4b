Partial Public Class Wire_4_5_TALNENIX
    Inherits Base_WireTALNENIX
    
    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    
End Class
