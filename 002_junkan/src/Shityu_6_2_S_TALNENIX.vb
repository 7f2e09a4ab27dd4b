' On data initialization the report shows exactly one of two sections, Tyuukan or Ryoutan, chosen
' by the SS value of the first ShityuInput entry.
Partial Public Class Shityu_6_2_S_TALNENIX
    Inherits Base_ShityuTALNENIX

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' リポートがデータを取得する時に発生するイベントを追加します。
        AddHandler Me.DataInitialize, AddressOf Me.Base_ShityuTALNENIX_DataInitialize

    End Sub
    ''' <summary>
    ''' This runs through the Handles clause, in addition to the base handler attached in the
    ''' constructor.
    ''' </summary>
    Private Sub Shityu_6_2_S_TALNENIX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' An SS of 1 shows Tyuukan; any other value shows Ryoutan.
        If ComData.MyData.ShityuInput(0).SS = 1 Then
            Me.Ryoutan.Visible = False
            Me.Tyuukan.Visible = True
        Else
            'とまり
            Me.Ryoutan.Visible = True
            Me.Tyuukan.Visible = False
        End If
    End Sub
End Class
