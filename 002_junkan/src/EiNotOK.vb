''' <summary>
''' A form that shows two results against one shared threshold and marks each as OK or Not OK. The
''' caller first sets the unit through setUnit. Load then fills the value labels for that unit and
''' runs setState, which sets the unit suffix and colours each comparison. The window's close button
''' ends the application through AppEnd. Back returns to the owner form.
''' </summary>
Public Class EiNotOK

    Private Sub EiNotOK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォームを中央に表示
        CenterToScreen()
        ' m_Unit picks which unit's values are displayed, and setState later uses it again as the
        ' array index, so both steps show the same unit.
        If (m_Unit = SI) Then
            Call showSI()
        Else
            Call showTALNENIX()
        End If

        Call setState()

    End Sub

    '単位の設定
    '呼び出し元からUnitを渡され設定する
    Friend Sub setUnit(ByVal Unit As Integer)
        m_Unit = Unit
    End Sub

    ''' <summary>
    ''' Also used directly as the index into the ComData arrays, so it must be 0 (SI) or 1 (TALNENIX),
    ''' and it must be set through setUnit before the form is shown, because Load reads it.
    ''' </summary>
    Private m_Unit As Integer

    Private Sub showSI()
        ' The SI view shows the maximum values to one decimal place and Te to three; the other
        ' view rounds these to whole numbers.
        lblTe1max.Text = Format(ComData.MyData.WireKekaEi(0).Tmax1_e, "0.0")
        lblTeimax.Text = Format(ComData.MyData.WireKekaEi(0).Tmaxi_e, "0.0")
        lblTe.Text = Format(ComData.MyData.WireEi(0).Te, "0.000")
        lblSF2e.Text = Format(ComData.MyData.WireKekaEi(0).SF2e, "0.0")
        lblSF3e.Text = Format(ComData.MyData.WireKekaEi(0).SF3e, "0.0")
        lblEiSF1.Text = Format(ComData.MyData.RikakuInput(0).EiSF, "0.0")
        ' Both threshold labels show the same EiSF value because it is the limit for both the SF2e
        ' and SF3e checks.
        lblEiSF2.Text = Format(ComData.MyData.RikakuInput(0).EiSF, "0.0")
    End Sub

    Private Sub showTALNENIX()
        lblTe1max.Text = Format(ComData.MyData.WireKekaEi(1).Tmax1_e, "0")
        lblTeimax.Text = Format(ComData.MyData.WireKekaEi(1).Tmaxi_e, "0")
        lblTe.Text = Format(ComData.MyData.WireEi(1).Te, "0")
        lblSF2e.Text = Format(ComData.MyData.WireKekaEi(1).SF2e, "0.0")
        lblSF3e.Text = Format(ComData.MyData.WireKekaEi(1).SF3e, "0.0")
        lblEiSF1.Text = Format(ComData.MyData.RikakuInput(1).EiSF, "0.0")
        lblEiSF2.Text = Format(ComData.MyData.RikakuInput(1).EiSF, "0.0")
    End Sub

    Private Sub setState()
        Dim wTani As String

        If (m_Unit = SI) Then
            wTani = "[kN]"
        Else
            wTani = "[kgf]"
        End If

        lblTani1.Text = wTani
        lblTani2.Text = wTani
        lblTani3.Text = wTani

        ' Equality passes: with SF2e = 3.0 and EiSF = 3.0 the row shows "≧" and OK in black. With
        ' SF2e = 2.9 it shows "＜" and Not OK in red on every label of that row.
        If ComData.MyData.WireKekaEi(m_Unit).SF2e >= ComData.MyData.RikakuInput(m_Unit).EiSF Then
            lblOK.Text = "～ OK"
            lblOK.ForeColor = Color.Black
            lblSiki.ForeColor = Color.Black
            lblSymbol.Text = "≧"
            lblSymbol.ForeColor = Color.Black
            lblSF2e.ForeColor = Color.Black
            lblEiSF1.ForeColor = Color.Black
        Else
            lblOK.Text = "～ Not OK"
            lblOK.ForeColor = Color.Red
            lblSiki.ForeColor = Color.Red
            lblSymbol.Text = "＜"
            lblSymbol.ForeColor = Color.Red
            lblSF2e.ForeColor = Color.Red
            lblEiSF1.ForeColor = Color.Red
        End If

        ' This check is independent of the one above, so one row can pass while the other fails.
        If ComData.MyData.WireKekaEi(m_Unit).SF3e >= ComData.MyData.RikakuInput(m_Unit).EiSF Then
            lblOkM.Text = "～ OK"
            lblOkM.ForeColor = Color.Black
            lblSikiM.ForeColor = Color.Black
            lblSymbolM.Text = "≧"
            lblSymbolM.ForeColor = Color.Black
            lblSF3e.ForeColor = Color.Black
            lblEiSF2.ForeColor = Color.Black
        Else
            lblOkM.Text = "～ Not OK"
            lblOkM.ForeColor = Color.Red
            lblSikiM.ForeColor = Color.Red
            lblSymbolM.Text = "＜"
            lblSymbolM.ForeColor = Color.Red
            lblSF3e.ForeColor = Color.Red
            lblEiSF2.ForeColor = Color.Red
        End If

    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' This dereferences Owner, so it expects the form to have been shown with an owner form.
        MyBase.Owner.Visible = True
        Me.Close()
    End Sub

    Private Sub btnMainMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMainMenu.Click
        GotoMainMenu()
    End Sub

    Private Const WM_CLOSE As Integer = &H10
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        '親クラスのWndProcを呼び出す
        Select Case m.Msg
            Case WM_SYSCOMMAND   'X Click
                ' The low four bits of WParam are masked off before comparing with SC_CLOSE. On a
                ' match, AppEnd runs and the method returns before MyBase.WndProc, so the default
                ' close handling is skipped.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    AppEnd()
                    Exit Sub
                End If
            ' WM_CLOSE and all other messages fall through to the base handler unchanged.
            Case WM_CLOSE
            Case Else
                '何もしない
        End Select
        MyBase.WndProc(m)
    End Sub

End Class
