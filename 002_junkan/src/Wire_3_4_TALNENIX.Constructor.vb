Option Strict Off
Option Explicit On
Partial Public Class Wire_3_4_TALNENIX
#Region "Windows フォーム デザイナで生成されたコード "
    Inherits Base_WireTALNENIX
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label140 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before the Base_WireTALNENIX handler is
    ''' attached with AddHandler; without that call the handler never runs for this sheet.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        AddHandler Me.DataInitialize, AddressOf Me.Base_WireTALNENIX_DataInitialize
    End Sub
#End Region
End Class
