' Shows exactly one of two controls, Ryoutan or Tyuukan, when the base DataInitialize event fires,
' chosen by the SS value of the first ShityuInput entry.
Partial Public Class Shityu_6_2_S
    Inherits Base_ShityuSI

    Public Sub New()
        InitializeComponent()
        AddHandler DataInitialize, AddressOf Base_ShityuSI_DataInitialize
    End Sub

    'SSの値により行の復活状態が変わります

    Private Sub Shityu_6_2_S_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        ' Only an SS of exactly 1.0 shows Tyuukan; any other value, such as 2.0, shows Ryoutan
        ' instead.
        If ComData.MyData.ShityuInput(0).SS = 1.0 Then
            '中間のみ
            Me.Ryoutan.Visible = False
            Me.Tyuukan.Visible = True
        Else
            '可撤義歯・欠損義歯
            Me.Ryoutan.Visible = True
            Me.Tyuukan.Visible = False
        End If
    End Sub
End Class
