' Shows a results form for a strength check, filling labels from the shared MyData arrays and
' marking two safety-factor comparisons as OK or Not OK. The caller must call setUnit before
' showing the form, because Load reads m_Unit to choose the data row, number formats and unit
' text. Load fills the values first, then setState adds units and the pass or fail colours. The
' back button shows the owner form again, and the window's own close command goes to AppEnd
' instead of the normal close.
Option Explicit On 

Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Public Class FukuNotOK

    ''' <summary>
    ''' Unit code set through setUnit; if setUnit is never called it stays 0.
    ''' </summary>
    Dim m_Unit As Integer

    Const WM_CLOSE As Integer = &H10   'ウィンドウを閉じる命令を表す定数
    Private Const WM_SYSCOMMAND As Integer = &H112
    Private Const SC_CLOSE As Integer = &HF060

#Region "初期処理(フォームロード)"
    ''' <summary>
    ''' Both display routines must run before setState, because setState only recolours labels that
    ''' already hold text.
    ''' </summary>
    Private Sub FukuNotOK_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles MyBase.Load
        CenterToScreen()

        '測定単位に合わせて表示
        If m_Unit = SI Then
            showSI()
        Else
            showTALNENIX()
        End If

        setState()

    End Sub

    Friend Sub setUnit(ByVal Unit As Integer)
        m_Unit = Unit
    End Sub
#End Region

#Region "初期処理(各値の表示)"
    ''' <summary>
    ''' Uses row 0 of each array, with decimal places on the first three values.
    ''' </summary>
    Private Sub showSI()
        lblTf1max.Text = Format(MyData.WireKekaFuku(0).Tmax1_f, "0.0")
        lblTfimax.Text = Format(MyData.WireKekaFuku(0).Tmaxi_f, "0.0")
        lblTf.Text = Format(MyData.WireFuku(0).Tf, "0.000")

        lblSF2f.Text = Format(MyData.WireKekaFuku(0).SF2f, "0.0")
        lblSF3f.Text = Format(MyData.WireKekaFuku(0).SF3f, "0.0")
        lblFukuSF1.Text = Format(MyData.RikakuInput(0).FukuSF, "0.0")
        lblFukuSF2.Text = Format(MyData.RikakuInput(0).FukuSF, "0.0")
    End Sub

    ''' <summary>
    ''' Uses row 1 with whole-number formats, so a value of 1234.56 shows as "1235".
    ''' </summary>
    Private Sub showTALNENIX()
        lblTf1max.Text = Format(MyData.WireKekaFuku(1).Tmax1_f, "0")
        lblTfimax.Text = Format(MyData.WireKekaFuku(1).Tmaxi_f, "0")
        lblTf.Text = Format(MyData.WireFuku(1).Tf, "0")

        lblSF2f.Text = Format(MyData.WireKekaFuku(1).SF2f, "0.0")
        lblSF3f.Text = Format(MyData.WireKekaFuku(1).SF3f, "0.0")
        lblFukuSF1.Text = Format(MyData.RikakuInput(1).FukuSF, "0.0")
        lblFukuSF2.Text = Format(MyData.RikakuInput(1).FukuSF, "0.0")
    End Sub
#End Region

#Region "各値の設定"
    ''' <summary>
    ''' Reads the arrays by m_Unit itself, not by the fixed 0 or 1 the display routines use, so
    ''' every unit code passed in must be a valid row.
    ''' </summary>
    Private Sub setState()
        Dim strTani As String

        If m_Unit = SI Then
            strTani = "[kN]"
        Else
            strTani = "[kgf]"
        End If

        '単位
        lblTani1.Text = strTani
        lblTani2.Text = strTani
        lblTani3.Text = strTani

        '強度検討結果の表示
        '単荷重運搬時(復索)
        If MyData.WireKekaFuku(m_Unit).SF2f >= MyData.RikakuInput(m_Unit).FukuSF Then
            '基準値 <= 計算値
            lblOK.Text = "～ OK"
            ' Equal values pass. For example, SF2f 5.0 against FukuSF 5.0 gives "≧" in black.
            lblOK.ForeColor = Drawing.Color.Black
            lblSiki.ForeColor = Drawing.Color.Black
            lblSymbol.Text = "≧"
            lblSymbol.ForeColor = Drawing.Color.Black
            lblSF2f.ForeColor = Drawing.Color.Black
            lblFukuSF1.ForeColor = Drawing.Color.Black
        Else
            '基準値 > 計算値
            lblOK.Text = "～ Not OK"
            lblOK.ForeColor = Drawing.Color.Red
            lblSiki.ForeColor = Drawing.Color.Red
            lblSymbol.Text = "＜"
            lblSymbol.ForeColor = Drawing.Color.Red
            lblSF2f.ForeColor = Drawing.Color.Red
            lblFukuSF1.ForeColor = Drawing.Color.Red
        End If

        '多荷重運搬時(復索)
        If MyData.WireKekaFuku(m_Unit).SF3f >= MyData.RikakuInput(m_Unit).FukuSF Then
            '基準値 <= 計算値
            lblOkM.Text = "～ OK"
            lblOkM.ForeColor = Drawing.Color.Black
            lblSikiM.ForeColor = Drawing.Color.Black
            lblSymbolM.Text = "≧"
            lblSymbolM.ForeColor = Drawing.Color.Black
            lblSF3f.ForeColor = Drawing.Color.Black
            lblFukuSF2.ForeColor = Drawing.Color.Black
        Else
            '基準値 > 計算値
            lblOkM.Text = "～ Not OK"
            lblOkM.ForeColor = Drawing.Color.Red
            lblSikiM.ForeColor = Drawing.Color.Red
            lblSymbolM.Text = "＜"
            lblSymbolM.ForeColor = Drawing.Color.Red
            lblSF3f.ForeColor = Drawing.Color.Red
            lblFukuSF2.ForeColor = Drawing.Color.Red
        End If

    End Sub

#End Region

#Region "[前へ]ボタンクリック"
    ''' <summary>
    ''' Owner must be set when the form is shown, or this line fails.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Owner.Visible = True
        Me.Close()

    End Sub
#End Region

#Region "[メインメニューへ]ボタンクリック"
    Private Sub btnMainMenu_Click(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles btnMainMenu.Click
        GotoMainMenu()
    End Sub
#End Region

#Region "閉じるボタン制御"
    ' ウィンドウメッセージを処理するメソッドをオーバーライドする
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg
            Case WM_SYSCOMMAND
                ' The low four bits of an SC_ code are used by the system, so they are masked off.
                ' For example, &HF062 becomes &HF060 and still matches.
                If (m.WParam.ToInt32 And &HFFF0) = SC_CLOSE Then
                    ' WM_SYSCOMMANDで、パタメーターが SC_CLOSEつまり「閉じる」
                    AppEnd()
                    ' Returning here skips the base handler, so the default close never runs and
                    ' AppEnd handles the shutdown.
                    Exit Sub
                End If
            ' No special handling here, so this message passes to the base handler as usual.
            Case WM_CLOSE   ' ウィンドウを閉じるメッセージが来た時
        End Select
        MyBase.WndProc(m)
    End Sub
#End Region
End Class
