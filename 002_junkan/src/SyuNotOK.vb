''' <summary>
''' Displays a wire safety-factor check for the unit chosen through setUnit, which must be called
''' before Load because both display steps read m_Unit. On load the form centres itself and fills
''' its labels from the m_Unit-indexed entries of MyData.WireKekaSyu, WireSyu and RikakuInput.
''' setState then sets the unit captions and judges two rows, SF2s and SF3s, each against SyuSF. A
''' passing row is drawn in black with "≧" and "～ OK", and a failing row in red with "＜" and "～ Not
''' OK". Back shows Owner again and closes this form, while the title-bar close command ends the
''' whole application through AppEnd.
''' </summary>
Public Class SyuNotOK

    ' メッセージ定数
    Private Const WM_CLOSE As Integer = &H10
    ''' <summary>
    ''' WM_SYSCOMMAND carries system-menu commands, including the one sent by the title-bar X
    ''' button, which WndProc recognises by comparing with SC_CLOSE.
    ''' </summary>
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

    ' 単位フラグ
    Private m_Unit As Integer

#Region "イベントプロシージャ"

    ''' <summary>
    ''' Form_Loadイベント
    ''' </summary>
    Private Sub SyuNotOK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォームの最初の表示位置を中央にする
        Me.CenterToScreen()

        '初期表示
        If m_Unit = SI Then
            showSI()
        Else
            showTALNENIX()
        End If

        '状態セット
        setState()

    End Sub

#End Region

    ''' <summary>
    ''' 単位セット
    ''' </summary>
    ''' <param name="Unit">単位フラグ</param>
    Friend Sub setUnit(ByVal Unit As Integer)
        ' Call this before the form loads, because Load reads it. 0 means SI and any other value
        ' means TALNENIX, but setState also uses it as an array index, so only 0 and 1 work.
        m_Unit = Unit
    End Sub

#Region "表示処理"

    ''' <summary>
    ''' SI表示
    ''' </summary>
    Private Sub showSI()

        ' Index 0 holds the SI values and index 1 the TALNENIX values. Tensions keep one decimal
        ' (12.345 shows as "12.3"), and Ts keeps three.
        lblTs1max.Text = Format(MyData.WireKekaSyu(0).Tmax1_s, "0.0")
        lblTsimax.Text = Format(MyData.WireKekaSyu(0).Tmaxi_s, "0.0")
        lblTs.Text = Format(MyData.WireSyu(0).Ts, "0.000")

        lblSF2s.Text = Format(MyData.WireKekaSyu(0).SF2s, "0.0")
        lblSF3s.Text = Format(MyData.WireKekaSyu(0).SF3s, "0.0")

        lblSyuSF1.Text = Format(MyData.RikakuInput(0).SyuSF, "0.0")
        ' Both rows show the same required value, SyuSF: one sits beside the single-load SF2s and
        ' one beside the multi-load SF3s.
        lblSyuSF2.Text = Format(MyData.RikakuInput(0).SyuSF, "0.0")

    End Sub

    ''' <summary>
    ''' CGS表示
    ''' </summary>
    Private Sub showTALNENIX()

        ' TALNENIX tensions are rounded to whole kgf, so 1234.56 shows as "1235".
        lblTs1max.Text = Format(MyData.WireKekaSyu(1).Tmax1_s, "0")
        lblTsimax.Text = Format(MyData.WireKekaSyu(1).Tmaxi_s, "0")
        lblTs.Text = Format(MyData.WireSyu(1).Ts, "0")

        ' Safety factors keep one decimal in both units, unlike the TALNENIX tensions.
        lblSF2s.Text = Format(MyData.WireKekaSyu(1).SF2s, "0.0")
        lblSF3s.Text = Format(MyData.WireKekaSyu(1).SF3s, "0.0")

        lblSyuSF1.Text = Format(MyData.RikakuInput(1).SyuSF, "0.0")
        lblSyuSF2.Text = Format(MyData.RikakuInput(1).SyuSF, "0.0")

    End Sub

#End Region

#Region "状態"

    ''' <summary>
    ''' 状態をセットする
    ''' </summary>
    Private Sub setState()
        'ラベル
        Dim strLabel As String

        ' This is the same test Load uses, so the unit caption always agrees with the figures
        ' shown, and any m_Unit other than SI gets "[kgf]".
        If m_Unit = SI Then
            strLabel = "[kN]"
        Else
            strLabel = "[kgf]"
        End If

        lblTani1.Text = strLabel
        lblTani2.Text = strLabel
        lblTani3.Text = strLabel


        '単荷重、多荷重それぞれの判定
        If MyData.WireKekaSyu(m_Unit).SF2s >= MyData.RikakuInput(m_Unit).SyuSF Then
            '単荷重

            lblOK.Text = "～ OK"

            ' Equality passes, so SF2s 3.0 against SyuSF 3.0 is OK in black, while 2.9 takes the
            ' red branch. Each branch sets every colour it touches, so no earlier state carries
            ' over.
            lblOK.ForeColor = Color.Black
            lblSiki.ForeColor = Color.Black

            lblSymbol.Text = "≧"
            lblSymbol.ForeColor = Color.Black

            lblSF2s.ForeColor = Color.Black
            lblSyuSF1.ForeColor = Color.Black

        Else

            lblOK.Text = "～ Not OK"

            lblOK.ForeColor = Color.Red
            lblSiki.ForeColor = Color.Red

            lblSymbol.Text = "＜"
            lblSymbol.ForeColor = Color.Red

            lblSF2s.ForeColor = Color.Red
            lblSyuSF1.ForeColor = Color.Red


        End If

        ' The multi-load row is judged on its own with SF3s, so one row can pass while the other
        ' fails.
        If MyData.WireKekaSyu(m_Unit).SF3s >= MyData.RikakuInput(m_Unit).SyuSF Then
            '多荷重

            lblOkM.Text = "～ OK"

            lblOkM.ForeColor = Color.Black
            lblSikiM.ForeColor = Color.Black

            lblSymbolM.Text = "≧"
            lblSymbolM.ForeColor = Color.Black

            lblSF3s.ForeColor = Color.Black
            lblSyuSF2.ForeColor = Color.Black

        Else

            lblOkM.Text = "～ Not OK"

            lblOkM.ForeColor = Color.Red
            lblSikiM.ForeColor = Color.Red

            lblSymbolM.Text = "＜"
            lblSymbolM.ForeColor = Color.Red

            lblSF3s.ForeColor = Color.Red
            lblSyuSF2.ForeColor = Color.Red


        End If


    End Sub

#End Region


#Region "ボタン操作"

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        'マルチフォームを表示にする
        Owner.Visible = True
        ' Owner is made visible before this form closes, so the previous form takes this form's
        ' place.
        Me.Close()

    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        GotoMainMenu()
    End Sub

#End Region

#Region "Xボタン"

    ''' <summary>
    ''' Stops the debugger from stepping into this method, which runs for every window message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of WParam are used by the system, so they are masked off
                ' before comparing. A match calls AppEnd and returns without base processing, so
                ' the default close never runs.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    AppEnd()
                    Exit Sub
                End If
            ' WM_CLOSE falls through to MyBase.WndProc, so closing by code, as btnBack does with
            ' Me.Close, still works.
            Case WM_CLOSE
                '処理しない
        End Select
        MyBase.WndProc(m)
    End Sub

#End Region


End Class
