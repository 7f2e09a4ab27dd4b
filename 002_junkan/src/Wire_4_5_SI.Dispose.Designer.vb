Option Strict Off
Option Explicit On
Partial Public Class Wire_4_5_SI
    Inherits Base_WireSI
#Region "Windows フォーム デザイナで生成されたコード "
    'レポートがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
#End Region
End Class
