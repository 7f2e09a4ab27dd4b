' Menu form for the wire and clearance study: the user either starts a new study or reopens one
' from a folder of saved .jsk files. Each path hides this menu and shows the chosen form as a
' modal dialog owned by it, then disposes that form. Hovering either choice button fills the help
' text box. The back button re-shows the owner. The window's close box calls AppEnd instead of
' letting the form close.
Option Strict Off
Option Explicit On

Imports System.io
Imports Gslsn08.Win.Forms
Imports Gslsn08.com.util
Public Class RikakuMenu

    Const WM_CLOSE As Integer = &H10
    Const WM_SYSCOMMAND As Integer = &H112

    ''' <summary>
    ''' Compared against wParam after its low four bits are masked off.
    ''' </summary>
    Const SC_CLOSE As Integer = &HF060

    Private Sub RikakuMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '画面の中央に表示する
        Me.CenterToScreen()
    End Sub

    Private Sub btnShinki_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) Handles btnShinki.Click
        'データセットオブジェクトのインスタンス生成

        ComData.MyData = New DataSetJunkan
        ' The results of the study replaced here are no longer printed: 計算 sets the flag again.
        PINF_setCalcFin(calcType.WIRE, False)
        ' ComData.MyData was just replaced with an empty dataset, so the new study starts with no
        ' earlier input.
        PINF_setCalcFin(calcType.SHITU, False)

        Dim shinki As New RikakuMain

        Me.Visible = False

        ' Nothing in this handler makes the menu visible again after the dialog returns.
        shinki.ShowDialog(Me)
        shinki.Dispose()

    End Sub

    Private Sub btnTouroku_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles btnTouroku.Click
        ' データが入っているフォルダを選択させる。
        Dim strDir As String = String.Empty
        strDir = selectFolder("「ワイヤ及び離隔検討」を行った際、検討結果の画面で" + vbNewLine + _
                  "入力・結果データ（JSK）を保存したフォルダを選択してください。")

        ' An empty folder result ends the handler without opening anything.
        If strDir = String.Empty Then
            Exit Sub
        End If

        'Jディレクトリに存在するjskファイルの名前を取得し配列に格納する
        Dim files() As String = Directory.GetFiles(strDir, "*.jsk", SearchOption.TopDirectoryOnly)

        ' Only .jsk files directly in the chosen folder count; with none, an error is shown and
        ' the menu stays as it is.
        If files.Length <= 0 Then
            MessageBoxCust.Show("このフォルダには、循環式索道の参照ファイルがありません。", "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The chosen folder path is handed to the reference form.
        Dim sansyo As New RikakuSansyo(strDir)

        Me.Visible = False

        sansyo.ShowDialog(Me)
        sansyo.Dispose()

    End Sub

    Private Sub btnMsg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShinki.MouseEnter, btnTouroku.MouseEnter
        Dim mybtn As Button = CType(sender, Button)

        If mybtn Is btnShinki Then
            rtxtMsg.Text = "  <<ワイヤ及び離隔検討>>" + vbNewLine + vbNewLine + _
                "　新規データ作成" + vbNewLine + _
                "　新規計算をする場合に選択します。" + vbNewLine + _
                "　計算後計データを保存、レポートの印刷" + vbNewLine + _
                "　します。"
        ElseIf mybtn Is btnTouroku Then
            rtxtMsg.Text = "  <<ワイヤ及び離隔検討>>" + vbNewLine + vbNewLine + _
                "　登録データ使用" + vbNewLine + _
                "　以前計算して保存したデータを" + vbNewLine + _
                "  使用し計算します。" + vbNewLine + _
                "　計算後データ保存、レポートの印刷" + vbNewLine + _
                "  をします。"
        End If

    End Sub

    Private Sub btnPre_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles btnPre.Click
        ' Relies on the menu having been shown with an owner form, which is made visible before
        ' this form closes.
        Me.Owner.Visible = True
        Me.Close()
    End Sub

#Region " 閉じる（×）ボタン押下マクロの抑止"

    ''' <summary>
    ''' Keeps the debugger from stepping into this frequently called handler.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case (m.Msg)
            Case WM_SYSCOMMAND
                'コントロール ボックスの [閉じる] が選択されたか調べる
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    ' Returning without calling the base WndProc keeps the default close from
                    ' running.
                    AppEnd()
                    Exit Sub
                End If
            ' WM_CLOSE takes no action here and falls through to normal processing.
            Case WM_CLOSE
                'XPでタスクバーを右クリックして閉じるを選択したとき
        End Select

        MyBase.WndProc(m)
    End Sub

#End Region

End Class
