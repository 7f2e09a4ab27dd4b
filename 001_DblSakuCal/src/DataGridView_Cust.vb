Imports System.ComponentModel

''' <summary>
''' Grid whose Enter key can move left to right like Tab, whose Tab and Enter moves can skip
''' read-only cells, whose cell validation does not re-enter itself, and which draws its own cell
''' text under Mono.
''' </summary>
Public Class DataGridView_Cust
    'エンターキーでの移動方向
    Public Enum EnterMode_Type
        None            '標準（下へ）
        LeftRight       '左から右へ
    End Enum
    Private _EnterFocus As EnterMode_Type = EnterMode_Type.None
    <CategoryAttribute("動作2"), DescriptionAttribute("エンターキーでのセルの移動方向を指定します。" & Chr(13) & Chr(10) & _
        "None：標準（下へ）" & Chr(13) & Chr(10) & _
        "LeftRight：左から右へ")> Public Property EnterFocus() As EnterMode_Type
        Get
            Return Me._EnterFocus
        End Get
        Set(ByVal Value As EnterMode_Type)
            Me._EnterFocus = Value
        End Set
    End Property
    ''' <summary>
    ''' The Windows Forms designer finds ShouldSerialize and Reset methods by name, so it writes
    ''' EnterFocus only when it differs from None, and Reset puts it back to None.
    ''' </summary>
    Private Function ShouldSerializeEnterFocus() As Boolean
        Return EnterFocus <> EnterMode_Type.None
    End Function
    Private Sub ResetEnterFocus()
        Me._EnterFocus = EnterMode_Type.None
    End Sub

    '読み取り専用セルへの移動制限
    Private _TabStopNotReadOnly As Boolean = False
    <CategoryAttribute("動作2"), DescriptionAttribute("タブキー・エンターキーでの移動時に、読み取り専用のセルを飛ばします。")> _
    Public Property TabStopNotReadOnly() As Boolean
        Get
            Return Me._TabStopNotReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Me._TabStopNotReadOnly = Value
        End Set
    End Property
    Private Function ShouldSerializeTabStopNotReadOnly() As Boolean
        Return TabStopNotReadOnly
    End Function
    Private Sub ResetTabStopNotReadOnly()
        Me._TabStopNotReadOnly = False
    End Sub

    ' ****************************************************
    ' * 次のセルへ移動（読み取り専用セルは設定により飛ばす）
    ' ****************************************************
    Private Function MoveNextCell(ByVal keyData As Keys) As Boolean
        ' The first ProcessTabKey gives the result; each later call only skips a read-only cell.
        ' The loop allows at most ColumnCount extra moves, so a grid of only read-only cells still
        ' ends. For example, with the next two cells read-only it makes one move and then two
        ' more.
        Dim ret As Boolean = Me.ProcessTabKey(keyData)
        If Me.TabStopNotReadOnly Then
            For i As Integer = 1 To Me.ColumnCount
                If Me.CurrentCell Is Nothing OrElse Not Me.CurrentCell.ReadOnly Then Exit For
                Me.ProcessTabKey(keyData)
            Next
        End If
        Return ret
    End Function

    Private Function IsMoveKey(ByVal keyCode As Keys) As Boolean
        ' Enter counts as a move only in LeftRight mode, and Tab only when skipping is on; other
        ' keys, and Tab without skipping, go to the base grid.
        Return (keyCode = Keys.Enter AndAlso Me.EnterFocus = EnterMode_Type.LeftRight) OrElse _
               (keyCode = Keys.Tab AndAlso Me.TabStopNotReadOnly)
    End Function

    '検証中のセルの確定（検証処理からの EndEdit）では検証をくり返さない
    Private _CellValidating As Boolean = False
    Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
        ' A validating handler that calls EndEdit raises validation again for the same cell; the
        ' flag drops that nested call, and Finally clears it even if a handler throws.
        If Me._CellValidating Then Exit Sub
        Me._CellValidating = True
        Try
            MyBase.OnCellValidating(e)
        Finally
            Me._CellValidating = False
        End Try
    End Sub

    ''' <summary>
    ''' Checked once for the whole process; the Mono runtime defines the type Mono.Runtime.
    ''' </summary>
    Private Shared ReadOnly onMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    'セルと見出しの文字：行と見出しの高さはＭＳ ゴシック 9pt に合わせてあり、Mono はその高さに一行分が
    '収まらない文字をまったく描かない。Mono ではここで描く（収まらない分は切れる）
    Protected Overrides Sub OnCellPainting(ByVal e As DataGridViewCellPaintingEventArgs)
        ' The CellPainting event is raised first, so a handler that sets Handled keeps its own
        ' drawing and this code does nothing.
        MyBase.OnCellPainting(e)
        If e.Handled OrElse Not onMono Then Exit Sub
        ' Paints everything except the text, such as the background, borders and selection.
        e.Paint(e.ClipBounds, e.PaintParts And Not DataGridViewPaintParts.ContentForeground)
        ' DataGridViewContentAlignment values are bit flags: &H222 are the center column, &H444
        ' the right column, &H7 the top row and &H700 the bottom row. For example, MiddleRight
        ' (&H40) maps to Right and VerticalCenter.
        Dim a As Integer = e.CellStyle.Alignment
        Dim flags As TextFormatFlags = TextFormatFlags.NoPrefix Or TextFormatFlags.EndEllipsis Or _
            If((a And &H222) <> 0, TextFormatFlags.HorizontalCenter, If((a And &H444) <> 0, TextFormatFlags.Right, TextFormatFlags.Left)) Or _
            If((a And &H7) <> 0, TextFormatFlags.Top, If((a And &H700) <> 0, TextFormatFlags.Bottom, TextFormatFlags.VerticalCenter))
        ' Selected cells use the selection text color.
        Dim color As Color = If((e.State And DataGridViewElementStates.Selected) <> 0, e.CellStyle.SelectionForeColor, e.CellStyle.ForeColor)
        TextRenderer.DrawText(e.Graphics, Convert.ToString(e.FormattedValue), e.CellStyle.Font, e.CellBounds, color, flags)
        ' Handled stops the base grid from drawing the cell again over this text.
        e.Handled = True
    End Sub

    '編集中のキー
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Masking off the modifiers lets Shift+Tab count as Tab, while the full keyData keeps
        ' Shift so ProcessTabKey moves backward.
        If IsMoveKey(keyData And Keys.KeyCode) Then
            Return MoveNextCell(keyData)
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    '編集中以外のキー
    Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
        ' The same test for keys pressed while no cell is being edited.
        If IsMoveKey(e.KeyCode) Then
            Return MoveNextCell(e.KeyData)
        End If
        Return MyBase.ProcessDataGridViewKey(e)
    End Function

End Class
