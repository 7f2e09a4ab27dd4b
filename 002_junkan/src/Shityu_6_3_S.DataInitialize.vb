' Sets report labels from the first print and input records when DataInitialize fires: range
' verdict and factor from SEK0, and label bindings from SS.
Option Strict Off
Option Explicit On

Partial Public Class Shityu_6_3_S
    Inherits Base_ShityuSI

    Public Sub New()
        InitializeComponent()
        AddHandler DataInitialize, AddressOf Base_ShityuSI_DataInitialize
    End Sub

    ''' <summary>
    ''' データ設定
    ''' </summary>

    Private Sub Shityu_6_3_S_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

        '範囲内外のチェック
        If (0.39 <= MyData.ShityuPrint(0).SEK0) AndAlso (MyData.ShityuPrint(0).SEK0 <= 0.63) Then
            ' Both bounds are inclusive, so SEK0 of 0.63 still shows SEK to two decimals.
            lblHani.Text = "範囲内"
            lblEpK.Text = Format(MyData.ShityuPrint(0).SEK, "0.00")
            lblEpK_2.Text = Format(MyData.ShityuPrint(0).SEK, "0.00")

        Else
            lblHani.Text = "範囲外"
            ' Out of range, a fixed 1.00 replaces SEK.
            lblEpK.Text = "1.00"
            lblEpK_2.Text = "1.00"
        End If

        If (MyData.ShityuInput(0).SS = 1) Then
            ' Any SS other than 1 binds the E fields.
            lblHys.DataField = "SHYSC"
            lblHyf.DataField = "SHYFC"
        Else
            lblHys.DataField = "SHYSE"
            lblHyf.DataField = "SHYFE"
        End If
    End Sub
End Class
