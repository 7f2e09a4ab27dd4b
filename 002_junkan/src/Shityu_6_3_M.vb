' On DataInitialize, sets up the report from the first ShityuInput and ShityuPrint records: SS = 1
' shows Tyuukan and binds the C fields, other SS values show Ryoutan and the E fields.
Partial Public Class Shityu_6_3_M
    Inherits Base_ShityuSI

	Public Sub New()
		InitializeComponent()

		AddHandler DataInitialize, AddressOf Base_ShityuSI_DataInitialize
	End Sub

	Private Sub Shityu_6_3_M_DataInitialize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
		If ComData.MyData.ShityuInput(0).SS = 1 Then
			Me.Ryoutan.Visible = False
			Me.Tyuukan.Visible = True
		Else
			Me.Ryoutan.Visible = True
			Me.Tyuukan.Visible = False
		End If

		' SEK0 from 0.39 to 0.63 inclusive shows SEK to two decimals in both labels; e.g. SEK0
		' 0.70 shows 1.00.
		If 0.39 <= ComData.MyData.ShityuPrint(0).SEK0 AndAlso ComData.MyData.ShityuPrint(0).SEK0 <= 0.63 Then
			lblHani.Text = "範囲内"
			lblEpK.Text = Format(ComData.MyData.ShityuPrint(0).SEK, "0.00")
			lblEpK_2.Text = Format(ComData.MyData.ShityuPrint(0).SEK, "0.00")
		Else
			lblHani.Text = "範囲外"
			lblEpK.Text = "1.00"
			lblEpK_2.Text = "1.00"
		End If

		If ComData.MyData.ShityuInput(0).SS = 1 Then
			lblHys.DataField = "SHYSC"
			lblHyf.DataField = "SHYFC"
		Else
			lblHys.DataField = "SHYSE"
			lblHyf.DataField = "SHYFE"
		End If
	End Sub

End Class
