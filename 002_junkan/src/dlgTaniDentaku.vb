''' <summary>
''' 単位変換電卓
''' </summary>
''' <remarks>変換の種類は ModKansuu.TaniTrans_Type の順に並べる。</remarks>
Public Class dlgTaniDentaku

    Private Sub dlgTaniDentaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start on the first conversion so that a valid number typed later converts at once.
        cmbType.SelectedIndex = 0
    End Sub

    '入力値・変換の種類が変わったら変換する
    Private Sub calc(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged, cmbType.SelectedIndexChanged
        Dim value As Decimal

        ' Unparsable text, such as an empty box or letters, or no selected type blanks the answer
        ' instead of leaving a stale one.
        If Decimal.TryParse(txtValue.Text, value) = False OrElse cmbType.SelectedIndex < 0 Then
            lblAns.Text = String.Empty
            Exit Sub
        End If

        ' "0.######" keeps up to six decimals and drops trailing zeros; for example, 2.50 shows as
        ' "2.5".
        lblAns.Text = Format(ModKansuu.TaniTrans(value, CType(cmbType.SelectedIndex, ModKansuu.TaniTrans_Type)), "0.######")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
