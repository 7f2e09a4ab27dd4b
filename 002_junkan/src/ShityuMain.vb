' Runs the support calculation screen. The constructor sets input ranges, help texts and input
' mode, and Load binds the input controls to the current ShityuInput row of ComData.MyData.
' StartCalc checks for blanks, runs both the SI and the TALNENIX calculations, locks the inputs
' and shows one result set in the result labels. setMode switches between input mode and result
' mode. The radio handlers treat a disabled btnNext as the sign that results exist, and only then
' redisplay them in the other unit system. WndProc sends the window's own close command to AppEnd.
Imports junkan.UserClass
Imports junkan.modControl
Imports junkan.modPrint
Imports junkan.modPrint.clsPrtShityu
Imports System.Drawing.Printing
Imports junkan.clsObj
Imports junkan.Shityu.clsPrtShityu_SI
Imports PLCMessage.S017EndlessT

Public Class ShityuMain

    ''' <summary>
    ''' Window message IDs that WndProc compares against m.Msg. SC_CLOSE is compared only after
    ''' masking wParam with &amp;HFFF0.
    ''' </summary>
    Const WM_CLOSE = &H10
    Const WM_SYSCOMMAND As Integer = &H112
    Const SC_CLOSE As Integer = &HF060
    ''' <summary>
    ''' Shared by setBinding, which fills it, and ShityuMain_Load, which changes its bindings
    ''' afterwards. Its Bindings collection is empty until Load runs.
    ''' </summary>
    Dim bs_ShityuInput As New BindingSource

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '// この位置に初期化を追加します。
        Me.CenterToScreen()

        ' Setting Checked does not raise Click, so the unit labels are set by hand to match TALNENIX.
        Me.rdoTALNENIX.Checked = True
        '▼▼▼▼2009.7.9
        Me.lblTani1.Text = "[kgf]"
        Me.lblTani2.Text = "[kgf]"
        '▲▲▲▲2009.7.9

        ' 入力範囲設定
        Call iniScope()

        '// ヘルプメッセージ設定
        Call setHelpMsg()

        ' Starts in input mode: the inputs and the calculate commands are enabled, and reset and
        ' print are disabled until StartCalc succeeds.
        Call setMode(0)
        '// 索道名
        Me.lblSakuName.Text = ComData.MyData.RikakuInput(0).Name

        '計算結果エリアの枠線用ハンドラ
        AddHandler Me.btnNext.Click, AddressOf Me.StartCalc
        AddHandler Me.msStartCalc.Click, AddressOf Me.StartCalc
        ' Only Label17 gets the diagonal frame line. The button and the menu item above both run
        ' the same StartCalc.
        AddHandler Me.Label17.Paint, AddressOf PaintLine

    End Sub
    ''' <summary>
    ''' Bindings are created here rather than in the constructor, after the designer controls exist.
    ''' The loop then stops the data source from writing back into the controls. Typed text still
    ''' flows into the row, because Never affects only the control-update direction.
    ''' </summary>
    Private Sub ShityuMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call setBinding()
        Dim bind As Binding
        For Each bind In bs_ShityuInput.CurrencyManager.Bindings
            bind.ControlUpdateMode = ControlUpdateMode.Never
        Next

    End Sub
#Region "定型処理"
    ''' <summary>
    ''' 入力範囲の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub iniScope()
        Dim ctl As Control
        ' 支柱番号
        ctl = Me.txtNo
        ' The second argument matches the decimal places written in the bound strings: 0 for "1"
        ' to "17", and 1 for "1.0" to "999.0". cmbType gets no range because its choices are
        ' fixed.
        setScope(ctl, 0, "1", "17", 0, Nothing, Nothing)

        ' 支柱種別

        ' 水平角度
        ctl = Me.txtAngle
        setScope(ctl, 0, "0", "90", 0, Nothing, Nothing)

        ' 短径間側径間長
        ctl = Me.txtS1
        setScope(ctl, 1, "1.0", "999.0", 0, Nothing, Nothing)
        ' 長径間側径間長
        ctl = Me.txtS2
        setScope(ctl, 1, "1.0", "999.0", 0, Nothing, Nothing)
        ' 短径間側支持点高低差
        ctl = Me.txth1
        ' Both height differences accept negatives down to -200.0, which agrees with the help
        ' text's rule that a higher neighbouring support is entered as a minus value.
        setScope(ctl, 1, "-200.0", "200.0", 0, Nothing, Nothing)
        ' 長径間側支持点高低差
        ctl = Me.txth2
        setScope(ctl, 1, "-200.0", "200.0", 0, Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' The $MIN$/$MAX$ placeholders appear only on the text boxes that iniScope gave a range. The
    ''' radio buttons and cmbType have fixed texts.
    ''' </summary>
    Private Sub setHelpMsg()
        SetCtrMsg(Me.rdoTALNENIX, _
            "  <<単位系>>" & vbNewLine & vbNewLine & _
            "  印刷の単位系を【CGS単位系】に" & vbNewLine & _
            "  切り替えます。", Nothing)
        SetCtrMsg(Me.rdoSI, _
            "  <<単位系>>" & vbNewLine & vbNewLine & _
            "  印刷の単位系を【SI単位系】に " & vbNewLine & _
            "  切り替えます。", Nothing)
        '+++++++++++++++++++++支柱計算用+++++++++++++++++++++++++++++++++++++++++++++
        SetCtrMsg(Me.txtNo, _
                  "  <<支柱番号>>" & vbNewLine & vbNewLine & _
                  "  支柱番号を入力" & vbNewLine & _
                  " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        ' The listed order matters: item 1 is index 0, and the result display uses index 0 to pick
        ' the E-suffixed result columns.
        SetCtrMsg(Me.cmbType, _
                  "  <<支柱種別>>" & vbNewLine & vbNewLine & _
                  "　支柱種別を選択" & vbNewLine & _
                  " 【選択項目】" & vbNewLine & _
                  "     1: 両端柱" & vbNewLine & _
                  "     2: 中間柱", Nothing)
        SetCtrMsg(Me.txtAngle, _
                  "  <<水平角度>>" & vbNewLine & vbNewLine & _
                  "　水平角度を入力" & vbNewLine & _
                  " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(Me.txtS1, _
                  "  <<短径間側径間長>>" & vbNewLine & _
                  "　短径間側径間長を入力" & vbNewLine & vbNewLine & _
                  "  両端柱の場合は、アンカーまでの水平距離" & vbNewLine & _
                  " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(Me.txtS2, _
                  "  <<長径間側径間長>>" & vbNewLine & vbNewLine & _
                  "　長径間側径間長を入力" & vbNewLine & _
                  " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(Me.txth1, _
                  "  <<短径間側支持点高低差>>" & vbNewLine & vbNewLine & _
                  "　短径間側支持点高低差を入力" & vbNewLine & _
                  "  検討する支柱より高い場合はマイナス" & vbNewLine & _
                  "  両端柱の場合は、索取り付けまでの垂直距離" & vbNewLine & _
                  " 【入力可能範囲：$MIN$～$MAX$】", Nothing)
        SetCtrMsg(Me.txth2, _
                  "  <<長径間側支持点高低差>>" & vbNewLine & vbNewLine & _
                  "　長径間側支持点高低差を入力" & vbNewLine & _
                  "  検討する支柱より高い場合はマイナス" & vbNewLine & _
                  " 【入力可能範囲：$MIN$～$MAX$】", Nothing)

    End Sub

    ''' <summary>
    ''' 項目名を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setItemName()
        ' 支柱番号
        Me.txtNo.Tag = "支柱番号"
        ' 支柱種別
        Me.cmbType.Tag = "支柱種別"
        ' 水平角度
        Me.txtAngle.Tag = "水平角度"
        ' 短径間側径間長
        Me.txtS1.Tag = "短径間側径間長"
        ' 長径間側径間長
        Me.txtS2.Tag = "長径間側径間長"
        ' 短径間側支持点高低差
        Me.txth1.Tag = "短径間側支持点高低差"
        ' 長径間側支持点高低差
        Me.txth2.Tag = "長径間側支持点高低差"
    End Sub

    Private Sub setBinding()
        ' The source points at MyData, with ShityuInput's name as the member, so every control
        ' below edits the current row of that table.
        bs_ShityuInput.DataSource = ComData.MyData
        bs_ShityuInput.DataMember = ComData.MyData.ShityuInput.ToString

        Me.txtNo.DataBindings.Add("Text", bs_ShityuInput, "SNO")
        ' Bound on SelectedIndex rather than Text, so SS holds the zero-based index. The first
        ' item stores 0, and -1 means nothing is selected.
        Me.cmbType.DataBindings.Add("SelectedIndex", bs_ShityuInput, "SS")
        Me.txtAngle.DataBindings.Add("Text", bs_ShityuInput, "SSITA")
        Me.txtS1.DataBindings.Add("Text", bs_ShityuInput, "SSW")
        Me.txtS2.DataBindings.Add("Text", bs_ShityuInput, "SSO")
        Me.txth1.DataBindings.Add("Text", bs_ShityuInput, "SHW")
        Me.txth2.DataBindings.Add("Text", bs_ShityuInput, "SHO")
    End Sub

#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' メッセージボックスに表示するヘルプメッセージをセット
    ''' </summary>
    ''' <param name="message"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub helpMsg(ByVal message As String)
        ' The base class gets the message first, and then it is also shown in the form's own
        ' message box.
        MyBase.helpMsg(message)
        Me.rtxtMessage.Text = message
    End Sub


    ''' <summary>
    ''' 設計条件再設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnReSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReSetting.Click
        '// 条件設定ボタン
        Call setMode(0)
        ' Going back to input mode blanks only the result labels. The entered values stay because
        ' the bindings are untouched, and ShityuPrint keeps the old results until the next
        ' calculation.
        Call clearKeka()
    End Sub

    ''' <summary>
    ''' Both unit systems are computed on every run, whichever radio button is checked, so switching
    ''' units later only redisplays rows and never recalculates.
    ''' </summary>
    Private Sub StartCalc(ByVal sender As Object, ByVal e As EventArgs)
        ' 空欄
        Dim errCtrl As Control = Nothing
        ' On a blank field, focus is already on it and the message is shown, so the mode and the
        ' results stay as they were.
        If Not CheckTextNULL_TAB(errCtrl) Then Return '空欄の時終了

        'SI単位計算
        ShityuCalcSI.StartShityuCalcSI()

        'CGS単位計算
        ShityuCalcTALNENIX.StartShityuCalcTALNENIX()

        ' Locks the inputs. The now-disabled btnNext is what the unit radio handlers test to know
        ' that results are available.
        Call setMode(1)
        ' Records that the SHITU calculation has finished, in the print module's state.
        Call modPrint.PINF_setCalcFin(modPrint.calcType.SHITU, True)

        '結果表示
        If Me.rdoTALNENIX.Checked Then

            Call showKekaTALNENIX()
        Else

            Call showKekaSI()
        End If
    End Sub

    Private Sub btnAllPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllPrint.Click
        ' Modal, and disposed by Using when the dialog closes.
        Using f As New FrmAllPrint
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' 前へボタンｲﾍﾞﾝﾄ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPre_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) Handles btnPre.Click
        ' Owner must have been set by the form that opened this one. That form was hidden and is
        ' shown again after this one closes.
        Me.Close()
        Me.Owner.Visible = True
    End Sub
    ''' <summary>
    ''' 終了ボタンｲﾍﾞﾝﾄ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMenu_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles btnMenu.Click
        GotoMainMenu()

    End Sub
    ''' <summary>
    ''' 印刷ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The report type follows the radio buttons: rdoSI gives the SI report, and anything else
        ' gives the TALNENIX report.
        Using Choice As New Viewer
            '印刷方式指定
            If Me.rdoSI.Checked = True Then
                Choice.setRptType(Viewer.RPT_TYPE.SHITYU_SI)
            Else
                Choice.setRptType(Viewer.RPT_TYPE.SHITYU_TALNENIX)
            End If
            ' Shown without an owner window. Using disposes the viewer after it closes.
            Choice.showDialog(Nothing)
        End Using
    End Sub
    ''' <summary>
    ''' 全ての入力をクリア
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub msAllClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msAllClear.Click

        ' Answering No leaves every input untouched.
        If MSG_AllClear() = Windows.Forms.DialogResult.No Then Exit Sub
        Call txtBoxAllClear()
        ' The combo box is cleared separately. Index -1 leaves its Text empty, so the blank check
        ' will demand a new choice.
        Me.cmbType.SelectedIndex = -1
    End Sub
    ''' <summary>
    ''' バージョン情報
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub msVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msVersion.Click
        Using frm1 As New AboutBox1
            frm1.ShowDialog(Me)
        End Using
    End Sub
    ''' <summary>
    ''' 切り取り
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub msCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msCut.Click
        ' Cut, copy and paste act only when a TextBox has focus; otherwise the menu item does
        ' nothing.
        If TypeOf (Me.ActiveControl) Is TextBox Then
            CType(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub
    ''' <summary>
    ''' コピー
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub msCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msCopy.Click
        If TypeOf (Me.ActiveControl) Is TextBox Then
            CType(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub
    ''' <summary>
    ''' 貼り付け
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub msPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msPaste.Click
        If TypeOf (Me.ActiveControl) Is TextBox Then
            CType(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub
    ''' <summary>
    ''' 終了
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub msEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles msEnd.Click
        ' Ends the application through the shared routine, the same path WndProc takes for the
        ' window's close command.
        AppEnd()
    End Sub

    ''' <summary>
    ''' "入力ダイアログにNULLがあるどうか"
    ''' </summary>
    ''' <param name="errCtrl"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckTextNULL_TAB(ByRef errCtrl As Control) As Boolean

        ' Checks controls in tab order and stops at the first blank one. If txtS1 and txth2 are
        ' both empty, only txtS1 is reported. Each checked control's Tag supplies the item name
        ' for the message. rtxtMessage is a RichTextBox, which derives from TextBoxBase and not
        ' TextBox, so it is never checked.
        Dim allCtrls As List(Of Control) = GetAllControls()

        For Each ctrl As Control In allCtrls
            If TypeOf (ctrl) Is TextBox OrElse _
            TypeOf (ctrl) Is TextBox Then
                If CType(ctrl, TextBox).Text <> "" Then Continue For
                errCtrl = ctrl
                errCtrl.Focus()

                Call MSG_InputNull(ctrl.Tag.ToString)
                Return False
            End If
            If TypeOf (ctrl) Is ComboBox Then
                If CType(ctrl, ComboBox).Text = "" Then
                    errCtrl = ctrl
                    errCtrl.Focus()

                    Call MSG_InputNull(ctrl.Tag.ToString)
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' GetNextControl with forward=True walks the whole tab order, including controls inside
    ''' containers and the containers themselves. The walk ends when it returns Nothing after the
    ''' last control.
    ''' </summary>
    Public Function GetAllControls() As List(Of Control)
        Dim ctrls As New List(Of Control)
        Dim ctrl As Control = Me.GetNextControl(Me, True)

        While True
            ctrls.Add(ctrl)

            ctrl = Me.GetNextControl(ctrl, True)
            If ctrl Is Nothing Then
                Exit While
            End If
        End While

        Return ctrls
    End Function

    ''' <summary>
    ''' SI単位計算結果表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub showKekaSI()
        Dim rowPrint As DataSetJunkan.ShityuPrintRow
        ' Row 0 of ShityuPrint holds the SI results and row 1 the TALNENIX results, so StartCalc must
        ' have filled both rows before this runs.
        rowPrint = ComData.MyData.ShityuPrint(0)

        '計算結果表示

        '▼▼▼▼2009.6.11
        Me.lblVs.Text = Format(rowPrint.SVS, "0.00")
        ' Every result is formatted to two decimals, so 3.14159 shows as "3.14" and 5 as "5.00".
        Me.lblVf.Text = Format(rowPrint.SVF, "0.00")
        Me.lblVsb.Text = Format(rowPrint.SVSB, "0.00")
        Me.lblVfb.Text = Format(rowPrint.SVFB, "0.00")
        ' SelectedIndex 0 (the first type) shows the E-suffixed Hy results. Any other index shows
        ' the C-suffixed ones.
        If Me.cmbType.SelectedIndex = 0 Then
            Me.lblHys.Text = Format(rowPrint.SHYSE, "0.00")
            Me.lblHyf.Text = Format(rowPrint.SHYFE, "0.00")
        Else
            Me.lblHys.Text = Format(rowPrint.SHYSC, "0.00")
            Me.lblHyf.Text = Format(rowPrint.SHYFC, "0.00")
        End If
        Me.lblHx.Text = Format(rowPrint.SHX, "0.00")
        Me.lblHxb.Text = Format(rowPrint.SHXB, "0.00")
        '▲▲▲▲2009.6.11

        rowPrint = Nothing

    End Sub
    ''' <summary>
    ''' CGS単位計算結果表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub showKekaTALNENIX()

        Dim rowPrint As DataSetJunkan.ShityuPrintRow
        ' Row 1 is the TALNENIX row, which mirrors showKekaSI's use of row 0.
        rowPrint = ComData.MyData.ShityuPrint(1)

        '計算結果表示

        '▼▼▼▼2009.6.11
        Me.lblVs.Text = Format(rowPrint.SVS, "0.00")
        ' Same labels and formats as showKekaSI, so switching units replaces every value in place.
        Me.lblVf.Text = Format(rowPrint.SVF, "0.00")
        Me.lblVsb.Text = Format(rowPrint.SVSB, "0.00")
        Me.lblVfb.Text = Format(rowPrint.SVFB, "0.00")
        ' Same type-dependent choice between the E and C columns as in the SI display.
        If Me.cmbType.SelectedIndex = 0 Then
            Me.lblHys.Text = Format(rowPrint.SHYSE, "0.00")
            Me.lblHyf.Text = Format(rowPrint.SHYFE, "0.00")
        Else
            Me.lblHys.Text = Format(rowPrint.SHYSC, "0.00")
            Me.lblHyf.Text = Format(rowPrint.SHYFC, "0.00")
        End If
        Me.lblHx.Text = Format(rowPrint.SHX, "0.00")
        Me.lblHxb.Text = Format(rowPrint.SHXB, "0.00")
        '▲▲▲▲2009.6.11

        rowPrint = Nothing
    End Sub
    ''' <summary>
    ''' 結果テキストのクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub clearKeka()
        ' Only the displayed text is blanked, and the ShityuPrint rows are left as they are.
        Me.lblVs.Text = String.Empty
        Me.lblVf.Text = String.Empty
        Me.lblVsb.Text = String.Empty
        Me.lblVfb.Text = String.Empty
        Me.lblHys.Text = String.Empty
        Me.lblHyf.Text = String.Empty
        Me.lblHx.Text = String.Empty
        Me.lblHxb.Text = String.Empty
    End Sub
    ''' <summary>
    ''' モードによるコントロールのEnable設定
    ''' </summary>
    ''' <param name="mode"></param>
    ''' <remarks></remarks>
    Private Sub setMode(ByVal mode As Integer)
        ' Mode 0 means input mode, and any other value means result mode. Each control below
        ' follows Flag, and the post-calculation buttons follow its opposite.
        Dim Flag As Boolean
        If mode = 0 Then
            Flag = True
        Else
            Flag = False
        End If

        '入力グループ
        Me.txtNo.Enabled = Flag
        Me.cmbType.Enabled = Flag
        Me.txtAngle.Enabled = Flag
        Me.txtS1.Enabled = Flag
        Me.txtS2.Enabled = Flag
        Me.txth1.Enabled = Flag
        Me.txth2.Enabled = Flag
        Me.btnNext.Enabled = Flag
        Me.msStartCalc.Enabled = Flag
        ' All-clear is allowed only while inputs are editable.
        Me.msAllClear.Enabled = Flag

        '計算後
        ' 設計条件再設定'
        Me.btnReSetting.Enabled = Not Flag
        ' Printing is possible only after a calculation has filled ShityuPrint.
        Me.btnAllPrint.Enabled = Not Flag
        Me.btnPrint.Enabled = Not Flag
    End Sub
#End Region

#Region "ﾌｫｰﾑの閉じるボタン無効"
    ''' <summary>
    ''' フォームのウインドウプロシージャ
    ''' </summary>
    ''' <param name="m"></param>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)

        ' The title-bar close button, Alt+F4 and the system menu's Close all arrive as SC_CLOSE.
        ' They go to AppEnd and are not passed to the base, so the form does not close on its own.
        Select Case m.Msg
            Case WM_SYSCOMMAND
                If (m.WParam.ToInt32() And &HFFF0) = SC_CLOSE Then
                    ' 閉じるボタンをクリックした
                    AppEnd()
                    Exit Sub
                End If
            Case WM_CLOSE
                ' 強制的に閉じられようとしている
                ' 何もしない
        End Select

        ' Every other message, including WM_CLOSE, gets the default handling.
        MyBase.WndProc(m)
    End Sub
#End Region

#Region "単位ラジオボタンクリック"
    ''' <summary>
    ''' ｼｰｼﾞｰｴｽ単位ラジオボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoTALNENIX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoTALNENIX.Click
        '▼▼▼▼2009.7.9
        Me.lblTani1.Text = "[kgf]"
        ' In input mode only the unit labels change, because there are no results to redisplay
        ' yet.
        Me.lblTani2.Text = "[kgf]"
        '▲▲▲▲2009.7.9
        If Me.btnNext.Enabled = False Then
            ' A disabled btnNext means StartCalc has run, so row 1 already holds the TALNENIX
            ' results.
            showKekaTALNENIX()
        End If
    End Sub
    ''' <summary>
    ''' SI単位ラジオボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoSI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSI.Click
        '▼▼▼▼2009.7.9
        '▼▼▼▼2009.6.23
        Me.lblTani1.Text = "[kN]"
        ' The unit labels switch to kN to match the SI row.
        Me.lblTani2.Text = "[kN]"
        '▲▲▲▲2009.6.23
        '▲▲▲▲2009.7.9
        If Me.btnNext.Enabled = False Then
            ' Row 0 was filled by the same StartCalc run, so no recalculation is needed.
            showKekaSI()
        End If
    End Sub
#End Region

#Region "結果出力枠線"

    ''' <summary>
    ''' Draws one gray diagonal across Label17 from its top-left to its bottom-right corner. On a
    ''' 100 by 20 label the line runs from (0,0) to (100,20).
    ''' </summary>
    Private Sub PaintLine(ByVal sender As Object, ByVal e As PaintEventArgs)
        Dim frameColor As Color
        Dim g As Graphics = e.Graphics
        ' Opaque gray: alpha 255 with RGB 172, 168, 153.
        frameColor = Color.FromArgb(255, 172, 168, 153)
        Dim myPen As New Pen(frameColor, 1)
        g.DrawLine(myPen, 0, 0, Me.Label17.Width, Me.Label17.Height)

        ' GDI+のリソースを解放する
        myPen.Dispose()
        ' The pen is disposed on every paint, since this handler runs each time Label17 repaints.
        myPen = Nothing
    End Sub

#End Region

End Class
