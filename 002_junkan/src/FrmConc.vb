''' <summary>
''' Screen for the concrete block (コンクリートブロック) foundation: the input form of DblSakuCal with
''' the total load reference of this program's saved studies added to its Help menu, and every close
''' request sent through the exit confirmation.
''' </summary>
Public Class FrmConc
    Inherits FrmConInput

    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    Public Sub New()
        MyBase.New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.CenterToScreen()
        ' The reference item goes in at index 1, after the library's own reference (.ent);
        ' startKajuSan and sansyoEnd address it as DropDownItems(1).
        Dim toolstripsansyo As New ToolStripMenuItem
        With toolstripsansyo
            .Name = "tsmSansyo"
            .Text = "全荷重Ｔ参照（ワイヤ及び離隔検討）"
        End With
        AddHandler toolstripsansyo.Click, AddressOf tsm_Click
        ヘルプHToolStripMenuItem.DropDownItems.Insert(1, toolstripsansyo)

    End Sub

    ''' <summary>アプリ終了処理</summary>
    Protected Overrides Sub tsmExit_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AppEnd()
    End Sub

    Private Sub tsm_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, ToolStripMenuItem).Name
            Case "tsmSansyo"
                startKajuSan()
        End Select
    End Sub

    Private Sub btnMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnMenu.Click, btnPre.Click

        Select Case CType(sender, Button).Name
            Case "btnMenu"
                GotoMainMenu()
            Case "btnPre"
                Me.Owner.Visible = True
                Me.Close()
        End Select
    End Sub

    ''' <summary>全荷重Ｔの参照（.jsk）</summary>
    Private Sub startKajuSan()
        Dim m_tani As Integer

        If Me.rdoTaniTalnenix.Checked = True Then
            m_tani = Module1.TALNENIX
        ElseIf Me.rdoTaniSI.Checked = True Then
            m_tani = Module1.SI
        End If

        Me.ヘルプHToolStripMenuItem.DropDownItems(1).Enabled = False

        Dim fkansi As New FrmMaruSansyo
        fkansi.m_delgateNotifty = AddressOf sansyoEnd
        fkansi.show(Me, m_tani)
    End Sub

    Friend Sub sansyoEnd()
        Me.ヘルプHToolStripMenuItem.DropDownItems(1).Enabled = True
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    AppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
        End Select
        MyBase.WndProc(m)
    End Sub

End Class
