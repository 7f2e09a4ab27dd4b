' Screen built on FrmMain that adds two items to the Help menu, a reference to the total load T
' and its own version dialog, and sends both to one handler that dispatches by item Name. The
' reference window opens with the unit chosen by the radio buttons. Its menu item stays disabled
' until that window calls sansyoEnd back. Closing from the title bar or the Exit menu goes through
' AppEnd's confirmation.
Imports System.Windows.Forms
Imports PLCMessage: Imports NegaMaruta

Public Class FrmMaruta
    Inherits FrmMain

    ''' <summary>
    ''' Win32 message values checked in WndProc; the system uses the low four bits of a
    ''' WM_SYSCOMMAND wParam, hence the &amp;HFFF0 mask there.
    ''' </summary>
    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    Private m_unitType As Integer

    Public Sub New()
        MyBase.New(False)

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.CenterToScreen()
        Me.Icon = My.Resources.icon
        Dim toolstripsansyo As New ToolStripMenuItem
        With toolstripsansyo
            .Name = "tsmSansyo"
            .Size = New System.Drawing.Size(161, 22)
            .Text = "根枷に加わる全荷重Ｔ参照"
        End With
        'コールバック関数登録
        AddHandler toolstripsansyo.Click, AddressOf tsm_Click
        'ヘルプ参照メニュー追加
        ヘルプHToolStripMenuItem.DropDownItems.Insert(2, toolstripsansyo)

        Me.tsmVersion.Visible = False
        ' This item is inserted at 4 after the reference item went in at 2, so the reference item
        ' keeps index 2, which startKajuSan and sansyoEnd address by number.
        Dim toolsversion As New ToolStripMenuItem
        With toolsversion
            .Name = "tsmVersionMaru"
            .Size = New System.Drawing.Size(161, 22)
            .Text = "バージョン情報(&A)..."
        End With
        AddHandler toolsversion.Click, AddressOf tsm_Click
        ヘルプHToolStripMenuItem.DropDownItems.Insert(4, toolsversion)

    End Sub

    ''' <summary>アプリ終了処理</summary>
    ''' 
    ''' <remarks>
    ''' 作成 2012/05/28
    ''' </remarks>
    Protected Overrides Sub tsmExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' AppEnd asks for confirmation first, and the base handler then runs whatever the answer
        ' was.
        AppEnd()
        MyBase.tsmExit_Click(sender, e)
    End Sub

    Private Sub tsm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, ToolStripMenuItem).Name
            Case "tsmSansyo"
                startKajuSan()
            Case "tsmVersionMaru"
                Using Ver As New AboutBox1
                    Ver.ShowDialog(Me)
                End Using
        End Select
    End Sub

    ''' <summary>掲示板用メニュー</summary>
    Private Sub btnMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnMenu.Click, btnKeisan.Click, btnPre.Click

        Select Case CType(sender, Button).Name
            Case "btnMenu"
                GotoMainMenu()
            Case "btnKeisan"
                calc()
            Case "btnPre"
                ' This needs an Owner: the form must have been shown with one or this line throws,
                ' and the owner is made visible again before this form closes.
                Me.Owner.Visible = True
                Me.Close()
        End Select
    End Sub

    ''' <summary>引用計算書発行処理</summary>
    ''' 
    ''' <remarks>
    ''' 作成 2011/11/04
    ''' </remarks>
    Private Sub startKajuSan()
        Dim m_tani As Integer

        ' If neither radio button is checked, m_tani stays 0, which equals Module1.SI, so the
        ' reference opens in SI units.
        If Me.rdoTaniTalnenix.Checked = True Then
            m_tani = Module1.TALNENIX
        ElseIf Me.rdoTaniSI.Checked = True Then
            m_tani = Module1.SI
        End If

        ' The item stays disabled while a reference window is open; that window turns it back on
        ' through the sansyoEnd delegate assigned next.
        Me.ヘルプHToolStripMenuItem.DropDownItems(2).Enabled = False

        Dim fkansi As New FrmMaruSansyo
        fkansi.m_delgateNotifty = AddressOf sansyoEnd
        fkansi.show(Me, m_tani)
    End Sub

    Friend Sub sansyoEnd()
        Me.ヘルプHToolStripMenuItem.DropDownItems(2).Enabled = True
    End Sub

    Private Sub txtNegaKajyuu_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNegaKajyuu.Enter
        'TEXTボックスENTER時のメッセージ表示
        rtxtMessage.Text = rtxtMessage.Text + Environment.NewLine _
        + "  ワイヤ及び離隔検討結果の張力を【ヘルプ】→" + Environment.NewLine _
        + "  【根枷に加わる全荷重Ｔ参照】から参照できます。"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' Title-bar close, Alt+F4 and the system menu close all arrive here; for example
                ' wParam &HF063 masked gives &HF060. Returning without MyBase drops the request,
                ' and AppEnd decides whether forms close.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    AppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
        End Select
        MyBase.WndProc(m)
    End Sub

End Class
