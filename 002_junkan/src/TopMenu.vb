' Serves as the application's top menu window. The constructor ends the process unless a check
' object exists, then registers help texts for the four work buttons; the helpMsg override echoes
' any help text into rtxtMessage. Each button opens its module as a modal dialog owned by this
' form. The wire, support and anchor buttons hide the menu first, while batch print leaves it
' visible. The support button first requires a folder holding .jsk files, and both exit commands
' and the system close request go through AppEnd.
Imports gshsck
Imports Gslsn08.Win.Forms

''' <summary>
''' トップメニューフォームクラス
''' </summary>
''' <remarks></remarks>
Public Partial Class TopMenu
    Inherits BaseForm
#Region "クラス変数"
    ''' <summary>
    ''' Message
    ''' </summary>
    ''' <remarks></remarks>
    Private Const WM_CLOSE As Integer = &H10
    ''' <summary>
    ''' WndProc compares against WM_SYSCOMMAND and SC_CLOSE so that the title-bar close button and
    ''' Alt+F4 are routed to AppEnd instead of the default close.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060
#End Region
#Region "フォームOnLoad処理"
    ''' <summary>
    ''' トップメニュークラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()


        '//====ハードウェアキーチェック処理(FrmHaspCheck)====//
        If FrmHsck.IstFrmHaspCheck Is Nothing Then
            ' When IstFrmHaspCheck on FrmHsck is Nothing, Opacity is set to 0 and
            ' Environment.Exit(1) ends the process with exit code 1 before setMessage runs, so the
            ' menu is never shown.
            Me.Opacity = 0
            System.Environment.Exit(1)
        End If


        '' InitializeComponent() 呼び出しの後で初期化を追加します。

        ' メッセージの設定
        Call Me.setMessage()

    End Sub


    ''' <summary>
    ''' フォームの初期表示処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TopMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 画面の中央に表示
        Me.CenterToScreen()

    End Sub


    ''' <summary>
    ''' メニュー項目（ボタン、コントロール）へのメッセージの設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setMessage()

        ' Each text goes to SetCtrMsg with Nothing as the third argument; the vbCrLf breaks lay
        ' every summary out as a heading line, a title line, a blank line and wrapped description
        ' lines.
        Me.SetCtrMsg(Me.btnWire, "  <<各項目の概要>>" + vbCrLf + "　ワイヤ及び隔離検討" + vbCrLf + vbCrLf + "　各ワイヤの強度検討、障害物との離隔検討" + vbCrLf + "  を行います。", Nothing)
        Me.SetCtrMsg(Me.btnShityuu, "  <<各項目の概要>>" + vbCrLf + "　支柱の荷重計算" + vbCrLf + vbCrLf + "  「ワイヤ及び離隔検討」の入力・結果データを" + vbCrLf + "  もとに、支柱にかかる垂直荷重、水平縦荷重、" + vbCrLf + "  水平横荷重の計算を行います。", Nothing)
        Me.SetCtrMsg(Me.btnKisaku, "  <<各項目の概要>>" + vbCrLf + "　軌索の引留め基礎" + vbCrLf + vbCrLf + "　軌索の引留め基礎用根枷丸太の引揚げ力、丸太の" + vbCrLf + "　強度検討、又は、コンクリートブロックの引揚げ力、" + vbCrLf + "　水平力の検討を行います。", Nothing)
        Me.SetCtrMsg(Me.btnPrint, "  <<各項目の概要>>" + vbCrLf + "　一括印刷" + vbCrLf + vbCrLf + "　入力したデータ、計算結果のデータのみ" + vbCrLf + "　出力を行います。" + vbCrLf + "　(計算が終了した項目のみ)", Nothing)

    End Sub

    ''' <summary>
    ''' 親フォームのメッセージ表示処理のオーバーライド
    ''' </summary>
    ''' <param name="message"></param>
    ''' <remarks>主にコントロール上にマウスが重なった際に、メッセージの表示を行う</remarks>
    Protected Overrides Sub helpMsg(ByVal message As String)
        ' The base handler runs first, and then the same text is copied into rtxtMessage, so this
        ' form also shows it in its own box.
        Call MyBase.helpMsg(message)
        Me.rtxtMessage.Text = message

    End Sub


#End Region

#Region "メニューボタンのClick処理"
    ''' <summary>
    ''' メニューバー「バージョン情報」押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmVer.Click

        'ソフトウェア情報の表示
        Using box As New AboutBox1
            ' ShowDialog(Me) makes this form the owner and blocks until the box closes; Using
            ' disposes it afterwards, since a form shown modally is not disposed when it closes.
            box.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' ツールバー・メニューバー「データメンテナンス」押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>ワイヤマスタのメンテナンスフォームを表示
    '''          データを作り直す際の処理
    ''' </remarks>
    Private Sub tsmDataMent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDataMent.Click

        'ワイヤマスタのメンテナンス
        Using maente As New DMWire.FrmWireMainte
            ' Unlike the three work modules, the wire master maintenance dialog opens with the
            ' menu still visible.
            maente.ShowDialog(Me)
        End Using

    End Sub


    ''' <summary>
    ''' ツールバー・メニューバー「終了」押下処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>アプリケーションを終了する</remarks>
    Private Sub tsmExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmExit.Click

        '全てのフォームを閉じる
        Call AppEnd()

    End Sub

    ''' <summary>
    ''' メニューボタン「ワイヤ及び離隔検討」クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnWire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWire.Click

        'メニューアクティブ
        Using RikakuSelect As New RikakuMenu()

            ' 自分自身は非表示
            Me.Visible = False

            ' The menu is hidden before the modal call, so only RikakuMenu is on screen until
            ' ShowDialog returns.
            RikakuSelect.ShowDialog(Me)

        End Using

    End Sub

    ''' <summary>
    ''' メニューボタン「支柱の荷重計算」クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnShityuu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShityuu.Click

        '参照フォルダを選択するフォームの表示
        Dim strFolderPath As String = String.Empty
        ' The prompt asks for the folder where the wire study saved its JSK input/result data; an
        ' empty return means no folder was chosen, and the handler stops.
        strFolderPath = selectFolder("「ワイヤ及び離隔検討」を行った際、検討結果の画面で" & vbCrLf & "入力・結果データ（JSK）を保存したフォルダを選択してください。")
        If strFolderPath = String.Empty Then
            Return
        End If
        ''選択されたパスより、拡張子可ファイル名を取得する
        Dim strFullPath() As String = System.IO.Directory.GetFiles(strFolderPath, "*.jsk", IO.SearchOption.TopDirectoryOnly)
        '選択されたフォルダに存在するファイルがあるか
        If strFullPath.Length <= 0 Then
            ' Only the chosen folder itself is searched (TopDirectoryOnly); with zero .jsk files
            ' the error box is shown and ShityuSansyo is never created.
            MessageBoxCust.Show("このフォルダには、循環式索道の参照ファイルがありません。", "参照ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        '参照フォルダを選択し「OK」が押された場合「支柱の荷重計算」を起動
        'メニューアクティブ
        Using frmSansyou As New ShityuSansyo(strFolderPath)

            ' 自分自身は非表示
            Me.Visible = False

            ' ShityuSansyo receives the folder path that passed the .jsk check, not the file list
            ' found above.
            frmSansyou.ShowDialog(Me)

        End Using

    End Sub

    ''' <summary>
    ''' メニューボタン「軌索の引き留め基礎」クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnKisaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKisaku.Click

        'メニューアクティブ
        Using frmKisaku As New KisakuMenu()

            ' 自分自身は非表示
            Me.Visible = False

            ' This follows the same pattern as the wire button: hide the menu, then wait on the
            ' modal KisakuMenu until it closes.
            frmKisaku.ShowDialog(Me)

        End Using

    End Sub

    ''' <summary>
    ''' メニューボタン「一括印刷」クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        '一括印刷
        Using AllPrint As New FrmAllPrint

            ' Batch print does not hide the menu, which stays behind the dialog as its owner.
            AllPrint.ShowDialog(Me)

        End Using

    End Sub

    ''' <summary>
    ''' メニューボタン「終了」クリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click

        '全てのフォームを閉じる
        Call AppEnd()

    End Sub
#End Region


    ''' <summary>
    ''' WndProcのオーバーライド
    ''' </summary>
    ''' <param name="m">Window message</param>
    ''' <remarks>WindowsMessageの取得
    '''          プロシージャ上でのコントロールBox無効（終了の無効)
    ''' </remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        'メッセージの内容によって処理を変える
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Windows reserves the low four bits of wParam, so they are masked off first; for
                ' example, &HF062 And &HFFF0 gives &HF060, which still counts as a close request.
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    Call AppEnd()
                    ' Returning without calling MyBase.WndProc skips the default handling, so a
                    ' system close never closes the form directly and the exit is left to AppEnd.
                    Return
                End If

            ' WM_CLOSE gets no handling of its own and falls through to MyBase.WndProc like every
            ' other message.
            Case WM_CLOSE

        End Select

        '他のすべてのメッセージはデフォルトで処理する
        MyBase.WndProc(m)

    End Sub

End Class
