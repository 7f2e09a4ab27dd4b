Partial Public Class Shityu_3
    Inherits Base_ShityuSI

    'メモ: 以下のプロシージャは ActiveReport デザイナで必要です。'
    'これは、ActiveReports デザイナを使用して変更できます。'
    ' コード エディタを使って変更しないでください。

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
End Class
