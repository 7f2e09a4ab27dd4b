<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConInput
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTool = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSankouchiRendou = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAutoSave = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmConSansyo = New System.Windows.Forms.ToolStripMenuItem
        Me.grpTani = New System.Windows.Forms.GroupBox
        Me.rdoTaniTalnenix = New System.Windows.Forms.RadioButton
        Me.rdoTaniSI = New System.Windows.Forms.RadioButton
        Me.grpInput = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtKaju = New DblSakuCal.TextBox_Cust
        Me.lblTani = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblSankouchi = New System.Windows.Forms.Label
        Me.chkAnka = New System.Windows.Forms.CheckBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.picSokumen = New System.Windows.Forms.PictureBox
        Me.picSyoumen = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.grpTani.SuspendLayout()
        Me.grpInput.SuspendLayout()
        CType(Me.picSokumen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSyoumen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmTool, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(624, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmOpen, Me.tsmSave, Me.ToolStripSeparator1, Me.tsmExit})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Text = "ファイル(&F)"
        '
        'tsmOpen
        '
        Me.tsmOpen.Name = "tsmOpen"
        Me.tsmOpen.Text = "開く(&O)..."
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.Text = "保存(&S)..."
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Text = "終了(&X)"
        '
        'tsmTool
        '
        Me.tsmTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.tsmSankouchiRendou, Me.tsmAutoSave})
        Me.tsmTool.Name = "tsmTool"
        Me.tsmTool.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.CheckOnClick = True
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Text = "単位切替時に値を変換"
        '
        'tsmSankouchiRendou
        '
        Me.tsmSankouchiRendou.CheckOnClick = True
        Me.tsmSankouchiRendou.Name = "tsmSankouchiRendou"
        Me.tsmSankouchiRendou.Text = "参考値を入力値に連動"
        '
        'tsmAutoSave
        '
        Me.tsmAutoSave.CheckOnClick = True
        Me.tsmAutoSave.Name = "tsmAutoSave"
        Me.tsmAutoSave.Text = "設定の自動保存"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmConSansyo})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmConSansyo
        '
        Me.tsmConSansyo.Name = "tsmConSansyo"
        Me.tsmConSansyo.Text = "設計データの参照(&R)..."
        '
        'grpTani
        '
        Me.grpTani.Controls.Add(Me.rdoTaniTalnenix)
        Me.grpTani.Controls.Add(Me.rdoTaniSI)
        Me.grpTani.Location = New System.Drawing.Point(12, 36)
        Me.grpTani.Name = "grpTani"
        Me.grpTani.Size = New System.Drawing.Size(300, 48)
        Me.grpTani.TabIndex = 1
        Me.grpTani.TabStop = False
        Me.grpTani.Text = "単位"
        '
        'rdoTaniTalnenix
        '
        Me.rdoTaniTalnenix.AutoSize = True
        Me.rdoTaniTalnenix.Checked = True
        Me.rdoTaniTalnenix.Location = New System.Drawing.Point(12, 20)
        Me.rdoTaniTalnenix.Name = "rdoTaniTalnenix"
        Me.rdoTaniTalnenix.TabIndex = 0
        Me.rdoTaniTalnenix.TabStop = True
        Me.rdoTaniTalnenix.Text = "TALNENIX [tf]"
        '
        'rdoTaniSI
        '
        Me.rdoTaniSI.AutoSize = True
        Me.rdoTaniSI.Location = New System.Drawing.Point(150, 20)
        Me.rdoTaniSI.Name = "rdoTaniSI"
        Me.rdoTaniSI.TabIndex = 1
        Me.rdoTaniSI.Text = "SI [kN]"
        '
        'grpInput
        '
        Me.grpInput.Controls.Add(Me.Label1)
        Me.grpInput.Controls.Add(Me.txtKaju)
        Me.grpInput.Controls.Add(Me.lblTani)
        Me.grpInput.Controls.Add(Me.Label2)
        Me.grpInput.Controls.Add(Me.lblSankouchi)
        Me.grpInput.Controls.Add(Me.chkAnka)
        Me.grpInput.Controls.Add(Me.btnPrint)
        Me.grpInput.Location = New System.Drawing.Point(12, 92)
        Me.grpInput.Name = "grpInput"
        Me.grpInput.Size = New System.Drawing.Size(300, 160)
        Me.grpInput.TabIndex = 2
        Me.grpInput.TabStop = False
        Me.grpInput.Text = "入力"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "全荷重Ｔ"
        '
        'txtKaju
        '
        Me.txtKaju.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKaju.InputValueRegulation = DblSakuCal.TextBox_Cust.Inputregulation_Type.RealNumberPlus
        Me.txtKaju.Location = New System.Drawing.Point(110, 24)
        Me.txtKaju.MaxLength = 8
        Me.txtKaju.Name = "txtKaju"
        Me.txtKaju.Size = New System.Drawing.Size(90, 19)
        Me.txtKaju.TabIndex = 0
        Me.txtKaju.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTani
        '
        Me.lblTani.AutoSize = True
        Me.lblTani.Location = New System.Drawing.Point(206, 28)
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Text = "[tf]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "参考値"
        '
        'lblSankouchi
        '
        Me.lblSankouchi.AutoSize = True
        Me.lblSankouchi.Location = New System.Drawing.Point(110, 58)
        Me.lblSankouchi.Name = "lblSankouchi"
        '
        'chkAnka
        '
        Me.chkAnka.AutoSize = True
        Me.chkAnka.Location = New System.Drawing.Point(12, 88)
        Me.chkAnka.Name = "chkAnka"
        Me.chkAnka.TabIndex = 1
        Me.chkAnka.Text = "アンカーを設ける"
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(12, 124)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 21)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'picSokumen
        '
        Me.picSokumen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSokumen.Location = New System.Drawing.Point(324, 36)
        Me.picSokumen.Name = "picSokumen"
        Me.picSokumen.Size = New System.Drawing.Size(288, 180)
        Me.picSokumen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSokumen.TabStop = False
        '
        'picSyoumen
        '
        Me.picSyoumen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSyoumen.Location = New System.Drawing.Point(324, 224)
        Me.picSyoumen.Name = "picSyoumen"
        Me.picSyoumen.Size = New System.Drawing.Size(288, 180)
        Me.picSyoumen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picSyoumen.TabStop = False
        '
        'FrmConInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 416)
        Me.Controls.Add(Me.picSyoumen)
        Me.Controls.Add(Me.picSokumen)
        Me.Controls.Add(Me.grpInput)
        Me.Controls.Add(Me.grpTani)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "FrmConInput"
        Me.Text = "コンクリートブロックの検討"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.grpTani.ResumeLayout(False)
        Me.grpTani.PerformLayout()
        Me.grpInput.ResumeLayout(False)
        Me.grpInput.PerformLayout()
        CType(Me.picSokumen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSyoumen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSankouchiRendou As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAutoSave As System.Windows.Forms.ToolStripMenuItem
    Protected Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmConSansyo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpTani As System.Windows.Forms.GroupBox
    Protected Friend WithEvents rdoTaniTalnenix As System.Windows.Forms.RadioButton
    Protected Friend WithEvents rdoTaniSI As System.Windows.Forms.RadioButton
    Friend WithEvents grpInput As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtKaju As DblSakuCal.TextBox_Cust
    Friend WithEvents lblTani As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSankouchi As System.Windows.Forms.Label
    Friend WithEvents chkAnka As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents picSokumen As System.Windows.Forms.PictureBox
    Friend WithEvents picSyoumen As System.Windows.Forms.PictureBox
End Class
