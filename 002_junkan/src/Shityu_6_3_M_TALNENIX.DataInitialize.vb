' Sets up the report's labels on data initialization: ShityuInput(0).SS chooses the visible
' section and the SHY fields bound to lblHys and lblHyf, while ShityuPrint(1).SEK0 decides whether
' SEK or a fixed 1.00 is printed.
Partial Public Class Shityu_6_3_M_TALNENIX
    Inherits Base_ShityuTALNENIX

    Public Sub New()
        InitializeComponent()
        AddHandler Me.DataInitialize, AddressOf Base_ShityuTALNENIX_DataInitialize
    End Sub

    Private Sub Shityu_6_3_M_TALNENIX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        If MyData.ShityuInput(0).SS = 1 Then
            Ryoutan.Visible = False
            Tyuukan.Visible = True
        Else
            Ryoutan.Visible = True
            Tyuukan.Visible = False
        End If

        ' Both bounds are inclusive: SEK0 of 0.39 or 0.63 prints SEK, but 0.64 prints 1.00.
        If MyData.ShityuPrint(1).SEK0 >= 0.39 AndAlso MyData.ShityuPrint(1).SEK0 <= 0.63 Then
            lblHani.Text = "範囲内"
            lblEpK.Text = Format(MyData.ShityuPrint(1).SEK, "0.00")
            lblEpK_2.Text = Format(MyData.ShityuPrint(1).SEK, "0.00")
        Else
            lblHani.Text = "範囲外"
            lblEpK.Text = "1.00"
            lblEpK_2.Text = "1.00"
        End If

        ' This uses the same SS test as above, so SS = 1 binds the C fields and any other value
        ' binds the E fields.
        If MyData.ShityuInput(0).SS = 1 Then
            lblHys.DataField = "SHYSC"
            lblHyf.DataField = "SHYFC"
        Else
            lblHys.DataField = "SHYSE"
            lblHyf.DataField = "SHYFE"
        End If
    End Sub
End Class
