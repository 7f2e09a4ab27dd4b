Partial Public Class Wire_4_4_TALNENIX
Inherits Base_WireTALNENIX
    ''' <summary>
    ''' Extra lines and label this report adds beyond Base_WireTALNENIX.
    ''' </summary>
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label56 As DataDynamics.ActiveReports.Label

    '参照Assembly DblSakuCal

    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。
        AddHandler Me.DataInitialize, AddressOf Base_WireTALNENIX_DataInitialize   '参照Baseクラス

    End Sub

    ''' <summary>
    ''' Runs for each detail record; left empty because this report's detail section needs no extra
    ''' formatting.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub

End Class
