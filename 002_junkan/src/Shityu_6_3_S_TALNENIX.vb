' On data initialization, marks whether the first print record's SEK0 lies within 0.39–0.63 and
' binds two labels to C- or E-suffixed fields chosen by the first input's SS flag.
Partial Public Class Shityu_6_3_S_TALNENIX
    Inherits Base_ShityuTALNENIX

    Public Sub New()
        InitializeComponent()
        AddHandler Me.DataInitialize, AddressOf Base_ShityuTALNENIX_DataInitialize
    End Sub

    Private Sub Shityu_6_3_S_TALNENIX_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        '範囲内チェック
        If 0.39 <= MyData.ShityuPrint(1).SEK0 AndAlso MyData.ShityuPrint(1).SEK0 <= 0.63 Then
            lblHani.Text = "範囲内"
            lblEpK.Text = Format(MyData.ShityuPrint(1).SEK, "0.00")
            lblEpK_2.Text = Format(MyData.ShityuPrint(1).SEK, "0.00")
        Else
            lblHani.Text = "範囲外"
            ' When out of range, both labels show a fixed 1.00 instead of SEK.
            lblEpK.Text = "1.00"
            lblEpK_2.Text = "1.00"
        End If

        '外径mm
        If MyData.ShityuInput(0).SS = 1 Then
            lblHys.DataField = "SHYSC"
            lblHyf.DataField = "SHYFC"
        Else
            lblHys.DataField = "SHYSE"
            lblHyf.DataField = "SHYFE"
        End If
    End Sub

End Class
