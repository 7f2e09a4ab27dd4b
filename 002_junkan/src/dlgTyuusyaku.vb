''' <summary>
''' 注釈入力ダイアログ（帳票の表紙に印字する注釈）
''' </summary>
Public Class dlgTyuusyaku

    ''' <summary>
    ''' 注釈を入力させる
    ''' </summary>
    ''' <param name="owner">オーナー</param>
    ''' <param name="text">注釈（OK のとき入力された注釈を返す）</param>
    ''' <returns>OK：印刷を続ける　Cancel：印刷を中止する</returns>
    Public Overloads Function showDialog(ByVal owner As IWin32Window, ByRef text As String) As DialogResult
        Dim result As DialogResult

        ' Fill the box with the caller's current note so it can be edited rather than retyped.
        txtTyu.Text = text
        result = MyBase.ShowDialog(owner)
        ' Only OK writes back through ByRef. Cancel or closing the window leaves the caller's
        ' string unchanged.
        If result = DialogResult.OK Then
            text = txtTyu.Text
        End If

        Return result
    End Function

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' showDialog checks this result before copying txtTyu.Text out to the caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' With Cancel, showDialog skips the copy, so any edits in the box are discarded.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
