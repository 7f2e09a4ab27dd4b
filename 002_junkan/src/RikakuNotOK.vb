''' <summary>
''' Shows the clearance-shortfall result: on load it walks the clearance results and writes a
''' negative C1 value and its row number into two labels. The window's system close is routed to
''' AppEnd rather than closing only this form.
''' </summary>
Public Class RikakuNotOK
    '
    '[RikakuNotOK] 
    '機能　:障害物との離隔不足結果表示
    '
    '引数　:なし
    '
    Const WM_CLOSE As Integer = &H10

    Const WM_SYSCOMMAND As Integer = &H112
    Const SC_CLOSE As Integer = &HF060

    Private Sub RikakuNotOK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CenterToScreen()
        Dim I As Integer

        ' Rows of MyData.Rikaku and MyData.RikakuKeka are read by the same index. The loop stops
        ' at the first result whose C1 is null.
        For I = 0 To MyData.Rikaku.Rows.Count - 1
            If MyData.RikakuKeka(I).IsC1Null Then
                '空情報が見つかったら抜ける
                Exit For
            End If

            ' Each negative C1 overwrites the labels, so the last one before the stop is shown.
            ' For C1 values 2.0, -0.5, -1.2, the labels show "-1.2" and the third row's No.
            If MyData.RikakuKeka(I).C1 < 0 Then
                lblC1.Text = Format(MyData.RikakuKeka(I).C1, "0.0")
                lblKNO.Text = Format(MyData.Rikaku(I).No, "0")
            End If
        Next

    End Sub


    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'このフォームを閉じる
        Me.Owner.Visible = True
        Me.Close()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        Call GotoMainMenu()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'ウィンドウプロシージャのオーバーライド
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are masked off before comparing with SC_CLOSE.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    Call AppEnd()
                    ' Returning here skips MyBase.WndProc, so the default close never runs.
                    Exit Sub
                End If
            Case WM_CLOSE
        End Select

        MyBase.WndProc(m)
    End Sub

End Class
