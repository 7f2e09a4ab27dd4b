' Stand-in for NegaMaruta, the separate log-anchor (根枷丸太) foundation program whose main form
' FrmMain the screen FrmMaruta inherits (not available here, and not rebuilt): a plain form with
' exactly the controls and members FrmMaruta uses, built in the constructor so that FrmMaruta's
' own designer code can set them. The calculation is that program's own and is not here: calc()
' says so in the message pane.
Namespace NegaMaruta

    Public Class FrmMain
        Inherits Form

        Protected WithEvents MenuStrip1 As MenuStrip
        Protected WithEvents tsmFile As ToolStripMenuItem
        Protected WithEvents tsmExit As ToolStripMenuItem
        Protected WithEvents ヘルプHToolStripMenuItem As ToolStripMenuItem
        Protected WithEvents tsmVersion As ToolStripMenuItem
        Protected WithEvents grpTani As GroupBox
        Protected WithEvents rdoTaniTalnenix As RadioButton
        Protected WithEvents rdoTaniSI As RadioButton
        Protected WithEvents lblNegaKajyuu As Label
        Protected WithEvents txtNegaKajyuu As TextBox
        Protected WithEvents rtxtMessage As RichTextBox

        ''' <summary>FrmMaruta passes False; what the flag selects belongs to the separate program.</summary>
        Public Sub New(ByVal mode As Boolean)
            Me.MenuStrip1 = New MenuStrip
            Me.tsmFile = New ToolStripMenuItem("ファイル(&F)")
            Me.tsmExit = New ToolStripMenuItem("終了(&X)")
            Me.ヘルプHToolStripMenuItem = New ToolStripMenuItem("ヘルプ(&H)")
            Me.tsmVersion = New ToolStripMenuItem("バージョン情報(&A)...")
            Me.grpTani = New GroupBox
            Me.rdoTaniTalnenix = New RadioButton
            Me.rdoTaniSI = New RadioButton
            Me.lblNegaKajyuu = New Label
            Me.txtNegaKajyuu = New TextBox
            Me.rtxtMessage = New RichTextBox
            Me.SuspendLayout()

            Me.tsmExit.Name = "tsmExit"
            Me.tsmFile.DropDownItems.Add(Me.tsmExit)
            ' FrmMaruta inserts its reference item at 2 and its own version item at 4.
            Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() _
                {Me.tsmVersion, New ToolStripSeparator, New ToolStripSeparator})
            Me.MenuStrip1.Items.AddRange(New ToolStripItem() {Me.tsmFile, Me.ヘルプHToolStripMenuItem})

            Me.grpTani.Text = "単位"
            Me.grpTani.Location = New Point(12, 36)
            Me.grpTani.Size = New Size(260, 48)
            Me.rdoTaniTalnenix.Text = "TALNENIX [kgf]"
            Me.rdoTaniTalnenix.Location = New Point(12, 18)
            Me.rdoTaniTalnenix.AutoSize = True
            Me.rdoTaniSI.Text = "SI [kN]"
            Me.rdoTaniSI.Location = New Point(150, 18)
            Me.rdoTaniSI.AutoSize = True
            Me.grpTani.Controls.Add(Me.rdoTaniTalnenix)
            Me.grpTani.Controls.Add(Me.rdoTaniSI)

            Me.lblNegaKajyuu.Text = "根枷に加わる全荷重Ｔ"
            Me.lblNegaKajyuu.Location = New Point(12, 100)
            Me.lblNegaKajyuu.AutoSize = True
            Me.txtNegaKajyuu.Location = New Point(160, 96)
            Me.txtNegaKajyuu.Size = New Size(80, 19)

            Me.rtxtMessage.Location = New Point(300, 36)
            Me.rtxtMessage.Size = New Size(600, 396)
            Me.rtxtMessage.ReadOnly = True

            Me.Controls.Add(Me.rtxtMessage)
            Me.Controls.Add(Me.txtNegaKajyuu)
            Me.Controls.Add(Me.lblNegaKajyuu)
            Me.Controls.Add(Me.grpTani)
            Me.Controls.Add(Me.MenuStrip1)
            Me.MainMenuStrip = Me.MenuStrip1
            Me.ResumeLayout(False)
            Me.PerformLayout()
        End Sub

        ''' <summary>The separate program's own exit is not rebuilt: FrmMaruta's override ends the program through AppEnd.</summary>
        Protected Overridable Sub tsmExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmExit.Click
        End Sub

        ''' <summary>The log-anchor calculation belongs to the separate program and is not here.</summary>
        Protected Sub calc()
            Me.rtxtMessage.Text = "根枷丸太基礎の計算は別のプログラム（根枷丸太）が行うもので、このプログラムには含まれていません。"
        End Sub

    End Class

End Namespace
