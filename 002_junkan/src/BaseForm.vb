' Adds numeric-entry support to a WinForms base window: a subclass registers text boxes or grid
' columns with a range, a decimal count, a key filter and help text, each kept in both a TALNENIX
' and an optional SI variant. The registration methods fill private dictionaries and attach event
' handlers. Those handlers read the UNIT property each time they run to choose a variant. They
' filter keystrokes, check and reformat values after editing, and pass help text to the
' overridable helpMsg. Derived forms override helpMsg and checkScopeEnd to display messages and
' react to each text-box check.
Option Explicit On

Imports Gslsn08.Sys
Imports Gslsn08.Win.Forms

''' <summary>
''' Base window for numeric entry screens. Each text box or grid column is registered with a range,
''' decimal places and help text for TALNENIX and, optionally, SI. The active set is picked from UNIT
''' each time an event fires, not when the field is registered.
''' </summary>
Public Class BaseForm
    ''' <summary>
    ''' Each kind names the set of characters the key filters accept; NON matches no Select Case
    ''' branch, so every key passes.
    ''' </summary>
    Enum INPUT
        PLUS = 0
        PLUS_POINT
        MINUS
        MINUS_POINT
        NON
    End Enum
    ''' <summary>
    ''' Holds one key-filter kind per unit, as chosen by setScope or setDgvScope or given directly
    ''' to SetInput or setDgvInput.
    ''' </summary>
    Structure S_LIMIT
        Dim TALNENIX As INPUT
        Dim SI As INPUT
    End Structure

    ''' <summary>
    ''' Bounds are kept as strings so the range message can show them as written and the key-filter
    ''' kind can be read from the minimum's text; CDbl converts them only at check time.
    ''' </summary>
    Structure S_SCOPE
        Dim roundTALNENIX As Integer
        Dim minTALNENIX As String
        Dim maxTALNENIX As String
        Dim roundSI As Integer
        Dim minSI As String
        Dim maxSI As String
    End Structure

    ''' <summary>
    ''' Help texts may contain $MIN$ and $MAX$, which sendMsg replaces with the active unit's
    ''' bounds.
    ''' </summary>
    Structure S_MSG
        Dim TALNENIX As String
        Dim SI As String
    End Structure

    ''' <summary>
    ''' UNIT is compared only with SI, so any value other than 0 selects the TALNENIX settings.
    ''' </summary>
    Public Const SI As Integer = 0
    Public Const TALNENIX As Integer = 1

    ''' <summary>
    ''' Keys are the controls passed to SetCtrMsg; txtBoxAllClear and txtBoxNullCheck walk this
    ''' dictionary, so they see only boxes that have help text.
    ''' </summary>
    Private m_helpMsg As Dictionary(Of Control, S_MSG) = New Dictionary(Of Control, S_MSG)
    ''' <summary>
    ''' Keyed by column name, so equally named columns in different grids share one entry.
    ''' </summary>
    Private m_helpMsgDgv As Dictionary(Of String, S_MSG) = New Dictionary(Of String, S_MSG)
    Private m_txtInput As Dictionary(Of Control, S_LIMIT) = New Dictionary(Of Control, S_LIMIT)
    ''' <summary>
    ''' Unlike the grid scope and message tables, this one is keyed by the column object.
    ''' </summary>
    Private m_dgvInput As Dictionary(Of DataGridViewColumn, S_LIMIT) = New Dictionary(Of DataGridViewColumn, S_LIMIT)


    Private m_txtScope As Dictionary(Of Control, S_SCOPE) = New Dictionary(Of Control, S_SCOPE)
    Private m_dgvScope As Dictionary(Of String, S_SCOPE) = New Dictionary(Of String, S_SCOPE)

    ''' <summary>
    ''' -1 matches neither constant. Every branch below tests only for SI, so an unset unit behaves
    ''' as TALNENIX.
    ''' </summary>
    Private m_unit As Integer = -1


    ''' <summary>
    ''' Setting the unit does not touch existing text; allTextBoxFormat redoes text-box formatting,
    ''' and grid cells pick it up on their next CellFormatting.
    ''' </summary>
    Public Property UNIT() As Integer
        Get
            Return m_unit
        End Get
        Set(ByVal value As Integer)
            m_unit = value
        End Set
    End Property

    Private Sub BaseForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A dialog closes without validating its boxes, as on .NET; Mono validates them all, and an
        ' empty bound box would keep it open.
        If Me.Modal Then e.Cancel = False
    End Sub

    Private Sub BaseForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Shift+Enter moves focus backward; Enter with any other modifier, or none, moves it
            ' forward.
            Dim forward As Boolean = Not (e.Modifiers = Keys.Shift)
            '↓DataGridView内ではエンターキー効かないようにする

            If ActiveControl.GetType IsNot GetType(DataGridView_Cust) Then
                ' Focus moves only to tab stops, enters nested containers and wraps past the last
                ' control.
                SelectNextControl(ActiveControl, forward, True, True, True)
            End If
        End If
    End Sub

    Protected Sub txtBoxAllClear()
        ' Only TextBoxes registered through SetCtrMsg are cleared.
        For Each ctrl As Control In m_helpMsg.Keys
            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).Clear()

            End If
        Next
    End Sub

    ''' <summary>画面上の全てのtextboxのnullチェックを行う</summary>
    ''' <returns>nullのtextbox (nullなしの場合Nothing)</returns>
    Protected Function txtBoxNullCheck() As TextBox

        Dim retTxtBox As TextBox = Nothing

        ' Every visible empty registered box overwrites retTxtBox, so the result is the last one
        ' the loop reaches, not the first.
        For Each ctrl As Control In m_helpMsg.Keys
            If TypeOf ctrl Is TextBox Then 'テキストボックスだったら以下処理
                Dim txtBox As TextBox = DirectCast(ctrl, TextBox)

                If txtBox.Visible Then
                    If txtBox.Text = Nothing OrElse txtBox.Text = "" Then
                        retTxtBox = txtBox
                    End If
                End If

            End If
        Next

        Return retTxtBox

    End Function

    ''' <summary>
    ''' 入力規定値のセット
    ''' </summary>
    ''' <param name="txtBox">対象となるTextBox</param>
    ''' <param name="round_TALNENIX">有効桁数</param>
    ''' <param name="min_TALNENIX">入力規定値MIN</param>
    ''' <param name="max_TALNENIX">入力規定値MAX</param>
    ''' <param name="round_SI">有効桁数(SI)</param>
    ''' <param name="min_SI">入力規定値最小</param>
    ''' <param name="max_SI">入力規定値最大</param>
    Protected Sub setScope(ByVal txtBox As TextBox, _
                            ByVal round_TALNENIX As Integer, ByVal min_TALNENIX As String, ByVal max_TALNENIX As String, _
                            Optional ByVal round_SI As Integer = 0, Optional ByVal min_SI As String = Nothing, Optional ByVal max_SI As String = Nothing)

        ' SI stays NON when no min_SI is given, and the key filter then falls back to the TALNENIX
        ' kind.
        Dim inpKind_SI As INPUT = BaseForm.INPUT.NON
        Dim inpKind_TALNENIX As INPUT = BaseForm.INPUT.NON
        Dim scope As S_SCOPE

        scope.roundTALNENIX = round_TALNENIX
        scope.minTALNENIX = min_TALNENIX
        scope.maxTALNENIX = max_TALNENIX
        scope.roundSI = round_SI
        scope.minSI = min_SI
        scope.maxSI = max_SI


        m_txtScope(txtBox) = scope

        ' The filter kind is read only from the minimum's text. Example: "-10.5" gives
        ' MINUS_POINT, "0" gives PLUS and "0.0" gives PLUS_POINT; the maximum is never inspected.
        If InStr(min_TALNENIX, "-") > 0 Then
            If InStr(min_TALNENIX, ".") > 0 Then
                inpKind_TALNENIX = INPUT.MINUS_POINT
            Else
                inpKind_TALNENIX = INPUT.MINUS
            End If
        Else
            If InStr(min_TALNENIX, ".") > 0 Then
                inpKind_TALNENIX = INPUT.PLUS_POINT
            Else
                inpKind_TALNENIX = INPUT.PLUS
            End If
        End If

        ' In VB a string compared with Nothing equals "", so an empty min_SI also leaves the SI
        ' kind at NON.
        If min_SI <> Nothing Then
            If InStr(min_SI, "-") > 0 Then
                If InStr(min_SI, ".") > 0 Then
                    inpKind_SI = INPUT.MINUS_POINT
                Else
                    inpKind_SI = INPUT.MINUS
                End If
            Else
                If InStr(min_SI, ".") > 0 Then
                    inpKind_SI = INPUT.PLUS_POINT
                Else
                    inpKind_SI = INPUT.PLUS
                End If
            End If
        End If

        SetInput(txtBox, inpKind_TALNENIX, inpKind_SI)

        ' Each call adds another handler, so registering the same box twice runs checkScope twice
        ' per validation.
        AddHandler txtBox.Validated, AddressOf checkScope

    End Sub


    Private Sub checkScope(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim OK As Boolean = True
        Dim MIN As String = ""
        Dim MAX As String = ""
        Dim chk_str As String
        Dim chk_dbl As Double
        chk_str = DirectCast(sender, TextBox).Text
        '空の場合,何もして欲しくないのでリターン
        If DirectCast(sender, TextBox).Text = "" Then Return

        ' Text that does not parse is cleared and focus is returned, and checkScopeEnd is skipped.
        If Double.TryParse(chk_str, chk_dbl) = False Then
            PLCMessage.S017EndlessT.MSG_InputErr()
            DirectCast(sender, TextBox).Clear()
            DirectCast(sender, TextBox).Focus()
            Return
        End If

        '数字だけど小数のみはNGにする
        If InStr(DirectCast(sender, TextBox).Text, ".") = 1 Then
            PLCMessage.S017EndlessT.MSG_InputErr()
            DirectCast(sender, TextBox).Clear()
            DirectCast(sender, TextBox).Focus()
            Return
        End If


        Dim scope As S_SCOPE = m_txtScope(sender)

        'UNIT=SIの時,指定された小数桁丸め
        If m_unit = SI AndAlso scope.roundSI <> 0 Then
            chk_dbl = MathSn.MyRoundDown(chk_dbl, scope.roundSI, False, "")
        Else
            chk_dbl = MathSn.MyRoundDown(chk_dbl, scope.roundTALNENIX, False, "")
        End If

        ' The text is written back before the range check, so on failure the box already holds the
        ' processed value when it is cleared.
        DirectCast(sender, TextBox).Text = CStr(chk_dbl)

        'SIの入力規定チェック
        If m_unit = SI AndAlso scope.minSI <> Nothing Then
            If chk_dbl < CDbl(scope.minSI) OrElse CDbl(scope.maxSI) < chk_dbl Then
                OK = False

                MIN = scope.minSI
                MAX = scope.maxSI
            End If
        Else
            If chk_dbl < CDbl(scope.minTALNENIX) OrElse CDbl(scope.maxTALNENIX) < chk_dbl Then
                OK = False

                MIN = scope.minTALNENIX
                MAX = scope.maxTALNENIX

            End If
        End If

        If OK Then
            ' The pattern gets one "0" per decimal place. Example: a count of 2 builds "0.00", so
            ' 7 is shown as "7.00".
            Dim str As String = "0."
            'UNIT=SIの時有効桁数をここで再確認
            If m_unit = SI AndAlso scope.roundSI <> 0 Then
                For i = 0 To scope.roundSI - 1
                    str &= "0"
                Next
            Else
                For i = 0 To scope.roundTALNENIX - 1
                    str &= "0"
                Next
            End If

            DirectCast(sender, TextBox).Text = Format(chk_dbl, str)

        Else
            MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine & _
                           "【入力可能範囲:" & MIN & "～" & MAX & "】", "入力値の規定オーバー", _
                   MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            DirectCast(sender, TextBox).Clear()
            DirectCast(sender, TextBox).Focus()
        End If


        ' Runs after both a passing and a failing range check, but not after the early returns for
        ' empty, unparsable or leading-dot text.
        checkScopeEnd(sender, OK)

    End Sub

    ''' <summary>
    ''' 登録されたすべてのテキストボックスで繰り返し
    ''' フォーマットの整形を行う
    ''' </summary>
    Protected Sub allTextBoxFormat()

        Dim chk_dbl As Double
        Dim scope As S_SCOPE
        Dim txtBox As TextBox
        Dim ctrl As Control
        Dim STR As String

        ' Re-runs only the display pattern for the current unit and does not call MyRoundDown
        ' again; non-empty text is assumed to convert with CDbl.
        For Each ctrl In m_txtScope.Keys

            txtBox = DirectCast(ctrl, TextBox)
            scope = m_txtScope(txtBox)

            If txtBox.Text = String.Empty Then
                Continue For
            End If

            chk_dbl = CDbl(txtBox.Text)

            STR = "0."
            'UNIT=SIの時有効桁数をここで再確認
            If m_unit = SI AndAlso scope.roundSI <> 0 Then
                For i = 0 To scope.roundSI - 1
                    STR &= "0"
                Next
            Else
                For i = 0 To scope.roundTALNENIX - 1
                    STR &= "0"
                Next
            End If

            txtBox.Text = Format(chk_dbl, STR)

        Next

    End Sub

    ''' <summary>
    ''' Hook for derived forms; ok is False when the value was out of range and the box has already
    ''' been cleared.
    ''' </summary>
    Protected Overridable Sub checkScopeEnd(ByVal ctrl As Control, ByVal ok As Boolean)
    End Sub


    ''' <summary>
    ''' input_SI defaults to PLUS, not NON. A direct call without it therefore limits SI mode to
    ''' digits only, with no TALNENIX fallback.
    ''' </summary>
    Protected Sub SetInput(ByVal txtBox As TextBox, ByVal input_TALNENIX As INPUT, Optional ByVal input_SI As INPUT = INPUT.PLUS)
        Dim sKind As S_LIMIT
        sKind.TALNENIX = input_TALNENIX
        sKind.SI = input_SI

        m_txtInput(txtBox) = sKind
        ' Each call adds another KeyPress handler to the box.
        AddHandler txtBox.KeyPress, AddressOf checkInput

    End Sub


    Private Sub checkInput(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim ipKind As INPUT
        ' Backspace is always let through, whatever the kind.
        If CStr(e.KeyChar) = vbBack Then
            e.Handled = False
            Return
        End If

        If m_unit = SI Then
            ' In SI mode an SI kind of NON defers to the TALNENIX kind.
            If m_txtInput(sender).SI <> INPUT.NON Then
                ipKind = m_txtInput(sender).SI
            Else
                ipKind = m_txtInput(sender).TALNENIX
            End If
        Else
            ipKind = m_txtInput(sender).TALNENIX
        End If


        ' Only single characters are checked, so the filter does not limit how many "-" or "." are
        ' typed; the Validated check catches text that will not parse.
        Select Case ipKind
            Case INPUT.MINUS
                If InStr("-0123456789", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.MINUS_POINT
                If InStr("-0123456789.", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS
                If InStr("0123456789", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS_POINT
                If InStr("0123456789.", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
        End Select
    End Sub

    Protected Sub SetCtrMsg(ByVal ctrl As Control, ByVal messageTALNENIX As String, Optional ByVal messageSI As String = Nothing)
        Dim msgData As S_MSG
        msgData.TALNENIX = messageTALNENIX
        msgData.SI = messageSI

        m_helpMsg(ctrl) = msgData

        ' Buttons and radio buttons show help on mouse hover, while every other control shows it
        ' on gaining focus, matched by exact type.
        If ctrl.GetType Is GetType(RadioButton) OrElse ctrl.GetType Is GetType(Button) Then
            AddHandler ctrl.MouseEnter, AddressOf sendMsg
        Else
            AddHandler ctrl.Enter, AddressOf sendMsg
        End If
    End Sub

    Protected Sub SetDgvMsg(ByVal dgvCol As DataGridViewColumn, ByVal messageTALNENIX As String, Optional ByVal messageSI As String = Nothing)
        Dim msgData As S_MSG

        msgData.TALNENIX = messageTALNENIX
        msgData.SI = messageSI
        m_helpMsgDgv(dgvCol.Name) = msgData


        Dim dgv As DataGridView = dgvCol.DataGridView

        ' The handler is on the whole grid, so each registered column adds one more CellEnter
        ' handler, and the message is sent once per handler.
        AddHandler dgv.CellEnter, AddressOf sendMsg

    End Sub

    Private Sub sendMsg(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        Dim clm As String = dgv.Columns(e.ColumnIndex).Name
        Dim msg As String
        Dim scope As S_SCOPE = Nothing

        ' Cells in columns without help text send nothing.
        If Not m_helpMsgDgv.ContainsKey(clm) Then Return

        If Me.UNIT = SI Then
            ' An SI message that was not given falls back to the TALNENIX one.
            If m_helpMsgDgv(clm).SI <> Nothing Then
                msg = m_helpMsgDgv(clm).SI
            Else
                msg = m_helpMsgDgv(clm).TALNENIX
            End If
        Else
            msg = m_helpMsgDgv(clm).TALNENIX
        End If


        ' $MIN$ and $MAX$ in the message are replaced with the active unit's bounds. Example:
        ' "$MIN$ to $MAX$" with TALNENIX "0"/"100" gives "0 to 100".
        If m_dgvScope.TryGetValue(clm, scope) Then
            If m_unit = SI AndAlso scope.minSI <> Nothing Then
                msg = Replace(msg, "$MAX$", scope.maxSI)
                msg = Replace(msg, "$MIN$", scope.minSI)
            Else
                msg = Replace(msg, "$MAX$", scope.maxTALNENIX)
                msg = Replace(msg, "$MIN$", scope.minTALNENIX)

            End If
        End If

        ' Because Nothing and "" compare equal here, an empty message is not passed to helpMsg.
        If msg <> Nothing Then helpMsg(msg)


    End Sub

    ''' <summary>
    ''' Overload for controls registered with SetCtrMsg; the sender must be a key of m_helpMsg.
    ''' </summary>
    Private Sub sendMsg(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim msg As String
        Dim scope As S_SCOPE = Nothing

        If Me.UNIT = SI Then
            If m_helpMsg(sender).SI <> Nothing Then
                msg = m_helpMsg(sender).SI
            Else
                msg = m_helpMsg(sender).TALNENIX
            End If
        Else
            msg = m_helpMsg(sender).TALNENIX
        End If


        ' Only text boxes with a scope get $MIN$/$MAX$ replaced; other controls show their text
        ' unchanged.
        If m_txtScope.TryGetValue(sender, scope) Then
            If m_unit = SI AndAlso scope.minSI <> Nothing Then
                msg = Replace(msg, "$MAX$", scope.maxSI)
                msg = Replace(msg, "$MIN$", scope.minSI)
            Else
                msg = Replace(msg, "$MAX$", scope.maxTALNENIX)
                msg = Replace(msg, "$MIN$", scope.minTALNENIX)

            End If
        End If

        If msg <> Nothing Then helpMsg(msg)

    End Sub

    ''' <summary>
    ''' Receives the help text chosen for the active unit; the base does nothing with it.
    ''' </summary>
    Protected Overridable Sub helpMsg(ByVal message As String)

    End Sub

    Protected Sub setDgvScope(ByVal dgvClm As DataGridViewColumn, _
                              ByVal round_TALNENIX As Integer, ByVal min_TALNENIX As String, ByVal max_TALNENIX As String, _
                              Optional ByVal round_SI As Integer = 0, Optional ByVal min_SI As String = Nothing, Optional ByVal max_SI As String = Nothing)

        Dim inpKind_SI As INPUT = INPUT.NON
        Dim inpKind_TALNENIX As INPUT = INPUT.NON

        Dim scope As S_SCOPE

        scope.roundTALNENIX = round_TALNENIX
        scope.minTALNENIX = min_TALNENIX
        scope.maxTALNENIX = max_TALNENIX
        scope.roundSI = round_SI
        scope.minSI = min_SI
        scope.maxSI = max_SI

        ' Stored under the column name, which dgvFormat and checkScopeDgv use to decide whether a
        ' cell is handled.
        m_dgvScope(dgvClm.Name) = scope


        If InStr(min_TALNENIX, "-") > 0 Then
            If InStr(min_TALNENIX, ".") > 0 Then
                inpKind_TALNENIX = INPUT.MINUS_POINT
            Else
                inpKind_TALNENIX = INPUT.MINUS
            End If
        Else
            If InStr(min_TALNENIX, ".") > 0 Then
                inpKind_TALNENIX = INPUT.PLUS_POINT
            Else
                inpKind_TALNENIX = INPUT.PLUS
            End If
        End If

        ' This reads as (min_SI = Nothing) = False, the same test as setScope's min_SI <> Nothing.
        If min_SI = Nothing = False Then
            If InStr(min_SI, "-") > 0 Then
                If InStr(min_SI, ".") > 0 Then
                    inpKind_SI = INPUT.MINUS_POINT
                Else
                    inpKind_SI = INPUT.MINUS
                End If
            Else
                If InStr(min_SI, ".") > 0 Then
                    inpKind_SI = INPUT.PLUS_POINT
                Else
                    inpKind_SI = INPUT.PLUS
                End If
            End If
        End If

        setDgvInput(dgvClm, inpKind_TALNENIX, inpKind_SI)

        Dim dgv As DataGridView = dgvClm.DataGridView

        ' Both handlers attach to the grid once per registered column; the e.Cancel test in
        ' checkScopeDgv lets a later copy skip a cell an earlier one has already rejected.
        AddHandler dgv.CellValidating, AddressOf checkScopeDgv

        AddHandler dgv.CellFormatting, AddressOf dgvFormat

    End Sub

    ''' <summary>
    ''' Changes only the displayed value; setting FormattingApplied stops the grid from applying its
    ''' own formatting on top.
    ''' </summary>
    Private Sub dgvFormat(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)


        If Not m_dgvScope.ContainsKey(dgv.Columns(e.ColumnIndex).Name) Then Return

        ' Null and empty cells are left for the grid to show as they are.
        If e.Value Is Nothing Then
            Return
        End If


        If e.Value.ToString = String.Empty Then
            Return
        End If

        Dim scope As S_SCOPE = m_dgvScope(dgv.Columns(e.ColumnIndex).Name)
        Dim str As String = "0."


        If m_unit = SI AndAlso scope.roundSI <> 0 Then
            ' The cell's value is passed through MyRoundDown with the active decimal count before
            ' the "0.00"-style pattern is applied.
            e.Value = MathSn.MyRoundDown(e.Value, scope.roundSI, False, "")
            For i = 0 To scope.roundSI - 1
                str &= "0"
            Next
        Else
            e.Value = MathSn.MyRoundDown(e.Value, scope.roundTALNENIX, False, "")
            For i = 0 To scope.roundTALNENIX - 1
                str &= "0"
            Next
        End If

        e.Value = Format(e.Value, str)
        e.FormattingApplied = True

    End Sub

    Private Sub checkScopeDgv(ByVal sender As Object, ByVal e As DataGridViewCellValidatingEventArgs)
        Dim chk_str As String = e.FormattedValue.ToString
        Dim dgv As DataGridView = DirectCast(sender, DataGridView)

        Dim MIN As String = ""
        Dim MAX As String = ""
        Dim chk_dbl As Double
        Dim OK As Boolean = True

        '設定されていない列は外す
        If Not m_dgvScope.ContainsKey(dgv.Columns(dgv.CurrentCell.ColumnIndex).Name) Then Return

        '空の場合,何もして欲しくないのでリターン
        If chk_str = "" Then Return

        ' Set when another attached copy of this handler has already refused the value.
        If e.Cancel Then Return


        If Double.TryParse(chk_str, chk_dbl) = False Then
            PLCMessage.S017EndlessT.MSG_InputErr()
            e.Cancel = True
            dgv.CancelEdit()
            Return
        End If

        '数字だけど小数のみはNGにする
        If InStr(chk_str, ".") = 1 Then
            PLCMessage.S017EndlessT.MSG_InputErr()
            e.Cancel = True
            dgv.CancelEdit()
            Return
        End If


        Dim scope As S_SCOPE = m_dgvScope(dgv.Columns(dgv.CurrentCell.ColumnIndex).Name)


        'UNIT=SIの時,指定された小数桁丸め
        If m_unit = SI AndAlso scope.roundSI <> 0 Then
            chk_dbl = MathSn.MyRoundDown(chk_dbl, scope.roundSI, False, "")
        Else
            chk_dbl = MathSn.MyRoundDown(chk_dbl, scope.roundTALNENIX, False, "")
        End If

        'SIの入力規定チェック
        If m_unit = SI AndAlso scope.minSI <> Nothing Then
            If chk_dbl < CDbl(scope.minSI) OrElse CDbl(scope.maxSI) < chk_dbl Then
                OK = False
                MIN = scope.minSI
                MAX = scope.maxSI
            End If
        Else
            If chk_dbl < CDbl(scope.minTALNENIX) OrElse CDbl(scope.maxTALNENIX) < chk_dbl Then
                OK = False
                MIN = scope.minTALNENIX
                MAX = scope.maxTALNENIX
            End If
        End If

        If OK Then
            ' The value is committed as typed; the rounded chk_dbl is used only for the range
            ' test, and display rounding is left to dgvFormat.
            dgv.EndEdit()
        Else
            MessageBoxCust.Show("入力値が範囲外です。" & Environment.NewLine & _
                           "【入力可能範囲:" & MIN & "～" & MAX & "】", "入力値の規定オーバー", _
                   MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The edit is cancelled and the cell is set to DBNull, so an out-of-range entry leaves
            ' an empty cell instead of the old value.
            e.Cancel = True
            dgv.CancelEdit()
            dgv(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
            dgv.EndEdit()

        End If

    End Sub



    Protected Sub setDgvInput(ByVal dgvClm As DataGridViewColumn, ByVal input_TALNENIX As INPUT, Optional ByVal input_SI As INPUT = INPUT.PLUS)
        Dim sKind As S_LIMIT
        sKind.TALNENIX = input_TALNENIX
        sKind.SI = input_SI
        m_dgvInput(dgvClm) = sKind

        Dim dgv As DataGridView = dgvClm.DataGridView

        ' The key filter goes on the grid's editing control while a cell is being edited, since
        ' that control, not the grid, receives the keystrokes.
        AddHandler dgv.EditingControlShowing, AddressOf dgv_EditingControlShowing
        AddHandler dgv.CellEndEdit, AddressOf dgv_CellEndEdit

    End Sub

    ''' <summary>
    ''' One field serves every grid on the form; it holds the editing control most recently shown.
    ''' </summary>
    Private TextEditCtrl As DataGridViewTextBoxEditingControl

    Private Sub dgv_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs)
        TextEditCtrl = DirectCast(e.Control, DataGridViewTextBoxEditingControl)
        ' CellEndEdit removes this handler, so the editing control the grid reuses for later edits
        ' does not collect duplicate KeyPress handlers.
        AddHandler TextEditCtrl.KeyPress, AddressOf TextEditCtrl_KeyPress

    End Sub

    Private Sub dgv_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        RemoveHandler TextEditCtrl.KeyPress, AddressOf TextEditCtrl_KeyPress
    End Sub

    Private Sub TextEditCtrl_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Dim ipKind As INPUT

        Dim dgv As DataGridView = TextEditCtrl.EditingControlDataGridView
        ' The column comes from the current cell of the grid that owns the editing control, so a
        ' keystroke is filtered by the column being edited.
        Dim clm As DataGridViewColumn = dgv.Columns(dgv.CurrentCell.ColumnIndex)

        ' Columns registered only through setDgvScope or SetDgvMsg, and never through setDgvInput,
        ' accept any key.
        If Not m_dgvInput.ContainsKey(clm) Then Return


        If CStr(e.KeyChar) = vbBack Then
            e.Handled = False
            Return
        End If


        If Me.UNIT = SI Then
            ' An SI kind of NON means no SI range, so the TALNENIX kind is used.
            If m_dgvInput(clm).SI <> INPUT.NON Then
                If Not m_dgvInput.ContainsKey(clm) Then Return
                ipKind = m_dgvInput(clm).SI
            Else
                If Not m_dgvInput.ContainsKey(clm) Then Return
                ipKind = m_dgvInput(clm).TALNENIX
            End If
        Else
            If Not m_dgvInput.ContainsKey(clm) Then Return
            ipKind = m_dgvInput(clm).TALNENIX
        End If

        ' Same filter as checkInput; NON falls through and accepts every key.
        Select Case ipKind
            Case INPUT.MINUS
                If InStr("-0123456789", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.MINUS_POINT
                If InStr("-0123456789.", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS
                If InStr("0123456789", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
            Case INPUT.PLUS_POINT
                If InStr("0123456789.", e.KeyChar) = 0 Then
                    e.Handled = True
                End If
        End Select
    End Sub


End Class
