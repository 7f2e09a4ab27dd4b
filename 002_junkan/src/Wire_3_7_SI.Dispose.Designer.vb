Partial Public Class Wire_3_7_SI
    Inherits Base_WireSI

    'FormOverrides は、コンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
