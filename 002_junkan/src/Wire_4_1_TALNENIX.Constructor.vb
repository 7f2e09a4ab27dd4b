' Builds the ActiveReports layout via InitializeComponent, then subscribes the inherited
' Base_WireTALNENIX_DataInitialize handler to DataInitialize.
Partial Public Class Wire_4_1_TALNENIX
    Inherits junkan.Base_WireTALNENIX

    Public Sub New()
        MyBase.New()

        'この呼び出しは、ActiveReports デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        '# ActiveReports 接続時に文字列を挿入しました。（この情報は変更しないでください）
        AddHandler Me.DataInitialize, New System.EventHandler(AddressOf Me.Base_WireTALNENIX_DataInitialize)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this label's events.
    ''' </summary>
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
End Class
