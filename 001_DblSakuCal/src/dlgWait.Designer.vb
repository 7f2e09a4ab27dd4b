<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgWait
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
        Me.lblFreeText = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.pbPage = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lblFreeText
        '
        Me.lblFreeText.Location = New System.Drawing.Point(12, 9)
        Me.lblFreeText.Name = "lblFreeText"
        Me.lblFreeText.Size = New System.Drawing.Size(300, 20)
        Me.lblFreeText.TabIndex = 0
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(12, 32)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(300, 20)
        Me.lblCount.TabIndex = 1
        '
        'pbPage
        '
        Me.pbPage.Location = New System.Drawing.Point(12, 58)
        Me.pbPage.Name = "pbPage"
        Me.pbPage.Size = New System.Drawing.Size(300, 20)
        Me.pbPage.TabIndex = 2
        '
        'dlgWait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 90)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbPage)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lblFreeText)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "dlgWait"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "帳票作成中"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFreeText As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents pbPage As System.Windows.Forms.ProgressBar
End Class
