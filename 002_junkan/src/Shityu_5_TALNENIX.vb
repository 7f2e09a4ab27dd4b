' ActiveReports report derived from Base_ShityuTALNENIX; its constructor builds designer
' components, then subscribes Base_ShityuTALNENIX_DataInitialize to the DataInitialize event.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class Shityu_5_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Active Reports デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期設定のコードを追加してください。
        AddHandler Me.DataInitialize, AddressOf Base_ShityuTALNENIX_DataInitialize
    End Sub

End Class
