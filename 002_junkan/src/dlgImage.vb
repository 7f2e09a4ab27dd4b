''' <summary>
''' 参考図（各所の参考図表示）
''' </summary>
Public Class dlgImage

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' No DialogResult is set, so a modal caller sees Cancel.
        Me.Close()
    End Sub

End Class
