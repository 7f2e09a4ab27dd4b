' Declares the designer-held parts of a form derived from BaseForm: one custom combo box, five
' custom grids with their text columns, four buttons, two group boxes, a label and a context menu.
' Dispose releases the designer's component container only on an explicit dispose, then passes
' control to the base form. The class also holds a DataTable field and three Win32 window-message
' constants.
Imports DblSakuCal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RikakuMain
    Inherits BaseForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so a form built without any container skips the call instead of
        ' failing on Nothing; when disposing is False, managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so BaseForm always gets to release its own resources after the
        ' container is gone.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナに必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses; reassigning
    ''' a field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents cmbJyudan As junkan.cmb_Cust
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dgvJyudan As junkan.DataGridView_Cust
    Friend WithEvents dgvRikaku As junkan.DataGridView_Cust
    Friend WithEvents dgvSyu As junkan.DataGridView_Cust
    Friend WithEvents dgvFuku As junkan.DataGridView_Cust
    Friend WithEvents dgvEi As junkan.DataGridView_Cust
    Friend WithEvents clmDe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmWe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmAe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmTe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDan_e As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmWf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmAf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmTf As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDan_f As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmWs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmAs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmTs As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmDan_s As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnMeinMenu As System.Windows.Forms.Button
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnRet As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSanko As System.Windows.Forms.Button
    Friend WithEvents clmNo_R As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clml1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmh1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmh2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents grpUnit As System.Windows.Forms.GroupBox
    Friend WithEvents clmNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmKoutei As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Stays Nothing until some code assigns a table.
    ''' </summary>
    Private m_wireDT As DataTable
    ''' <summary>
    ''' These match the Win32 values, WM_CLOSE 0x10, WM_SYSCOMMAND 0x112 and SC_CLOSE 0xF060; a
    ''' close from the window menu arrives as WM_SYSCOMMAND with SC_CLOSE in wParam.
    ''' </summary>
    Const WM_CLOSE As Integer = 16
    Const WM_SYSCOMMAND As Integer = 274
    Const SC_CLOSE As Integer = 61536

End Class
