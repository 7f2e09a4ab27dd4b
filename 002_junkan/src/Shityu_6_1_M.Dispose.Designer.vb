Partial Public Class Shityu_6_1_M
    Inherits Base_ShityuSI

    'FormOverrides は、フォームで Dispose を上書きしてコンポーネントの一覧をクリーンアップするために 
    'Windows フォーム デザイナーで必要です。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
