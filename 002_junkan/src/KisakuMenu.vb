''' <summary>
''' Acts as a submenu that hides itself while a chosen calculation form runs modally, hands control
''' back to the form that owns it, and shows a short description when the pointer enters a menu
''' button. WndProc intercepts the window's close command and calls AppEnd instead, so the title bar
''' close button never closes just this form.
''' </summary>
Public Class KisakuMenu

#Region "Declare メッセージ定数"

    ''' <summary>
    ''' Windows message and system command values that WndProc compares against incoming messages.
    ''' </summary>
    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060


#End Region

#Region "Load時処理"

    Private Sub KisakuMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' 画面をスクリーンの中央に表示
        Me.CenterToScreen()

    End Sub

#End Region

#Region "各登録処理/メニュー画面移動処理"

    Private Sub btnMaruta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaruta.Click

        ' 根枷丸太基礎帳票メニュー画面を隠す
        Using frm As New FrmMaruta
            ' The menu is hidden before the modal dialog opens, and Using disposes the child form
            ' once ShowDialog returns.
            Me.Visible = False

            ' 根枷丸太基礎帳票メニュー画面画面を表示
            frm.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btnConc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConc.Click

        ' コンクリートブロック帳票メニュー画面を隠す
        Using frm As New FrmConc
            Me.Visible = False

            ' コンクリートブロック帳票メニュー画面画面を表示
            frm.ShowDialog(Me)
        End Using

    End Sub


    Private Sub btnPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPre.Click

        '親フォーム表示
        Me.Owner.Visible = True

        ' 自画面を閉じる
        Me.Close()

    End Sub

#End Region

#Region "ボタンマウスオーバー処理"

    Private Sub btnMsg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMaruta.MouseEnter, btnConc.MouseEnter

        ' イベント発生オブジェクト生成
        Dim btn As Button = DirectCast(sender, Button)

        ' メッセージ表示
        If btn Is btnMaruta Then
            ' 根枷丸太基礎メッセージ
            rtxtMsg.Text = "  <<各項目の概要>>" + ControlChars.NewLine + ControlChars.NewLine + _
                "　根枷丸太基礎設計計算" + ControlChars.NewLine + _
                "　及びレポートの作成を行います。" + ControlChars.NewLine

        ElseIf btn Is btnConc Then
            ' コンクリートブロックメッセージ
            rtxtMsg.Text = "  <<各項目の概要>>" + ControlChars.NewLine + ControlChars.NewLine + _
                "　コンクリートブロック設計計算" + ControlChars.NewLine + _
                "　及びレポートの作成を行います。" + ControlChars.NewLine

        End If

    End Sub

#End Region

#Region "×ボタン無効化"

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The system uses the low four bits of WParam, so they are masked off before the
                ' comparison; for example, &HF062 And &HFFF0 gives &HF060.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    Call AppEnd()
                    ' Returning here skips MyBase.WndProc, so the default close handling never
                    ' runs.
                    Return
                End If

            Case WM_CLOSE

        End Select

        MyBase.WndProc(m)

    End Sub

#End Region

End Class
