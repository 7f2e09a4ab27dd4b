''' <summary>
''' コンクリートブロックの検討サブレポート（2カ所目）
''' </summary>
''' <remarks>1カ所目（ActReptCon_01）と同じ様式で、見出しだけが違う。</remarks>
Public Class ActReptCon_02
    Inherits ActReptCon_01

    Public Sub New()
        MyBase.New()
        ' Only the heading differs; layout and Detail_Format come from ActReptCon_01.
        Me.lblTitle.Text = "コンクリートブロックの検討（2カ所目）"
    End Sub
End Class
