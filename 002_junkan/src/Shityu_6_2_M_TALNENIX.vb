' Report class derived from junkan.Base_ShityuTALNENIX; its constructor runs the designer setup,
' then attaches Base_ShityuTALNENIX_DataInitialize to the DataInitialize event.
Partial Public Class Shityu_6_2_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

#Region "ActiveReport Designer generated code"

#End Region

    ''' <summary>
    ''' Each instance subscribes the handler once, so it runs each time this report raises
    ''' DataInitialize.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        AddHandler Me.DataInitialize, AddressOf Me.Base_ShityuTALNENIX_DataInitialize

    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

    End Sub

End Class
