<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RikakuNotOK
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GroupBox As System.Windows.Forms.GroupBox
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RikakuNotOK))
        Me.lblKNO = New System.Windows.Forms.Label
        Me.lblC1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        GroupBox = New System.Windows.Forms.GroupBox
        GroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox
        '
        GroupBox.Controls.Add(Me.lblKNO)
        GroupBox.Controls.Add(Me.lblC1)
        GroupBox.Controls.Add(Me.Label3)
        GroupBox.Controls.Add(Me.Label2)
        GroupBox.Controls.Add(Me.Label1)
        GroupBox.Location = New System.Drawing.Point(12, 12)
        GroupBox.Name = "GroupBox"
        GroupBox.Size = New System.Drawing.Size(650, 140)
        GroupBox.TabIndex = 5
        GroupBox.TabStop = False
        '
        'lblKNO
        '
        Me.lblKNO.AutoSize = True
        Me.lblKNO.Location = New System.Drawing.Point(358, 101)
        Me.lblKNO.Name = "lblKNO"
        Me.lblKNO.Size = New System.Drawing.Size(17, 12)
        Me.lblKNO.TabIndex = 2
        Me.lblKNO.Text = "00"
        '
        'lblC1
        '
        Me.lblC1.AutoSize = True
        Me.lblC1.Location = New System.Drawing.Point(358, 64)
        Me.lblC1.Name = "lblC1"
        Me.lblC1.Size = New System.Drawing.Size(65, 12)
        Me.lblC1.TabIndex = 2
        Me.lblC1.Text = "0000000000"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(299, 101)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "径間No："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(227, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "現設計時の離隔距離："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(227, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "離隔距離が足りません。"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnMainMenu)
        Me.GroupBox1.Controls.Add(Me.btnBack)
        Me.GroupBox1.Location = New System.Drawing.Point(416, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 46)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'btnMainMenu
        '
        Me.btnMainMenu.Location = New System.Drawing.Point(125, 13)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMainMenu.TabIndex = 2
        Me.btnMainMenu.Text = "メインメニューへ"
        Me.btnMainMenu.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(6, 13)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(113, 25)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "<< 前へ"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'RikakuNotOK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 217)
        Me.Controls.Add(GroupBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RikakuNotOK"
        Me.Text = "循環式索道設計計算(障害物との離隔検討結果)"
        GroupBox.ResumeLayout(False)
        GroupBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblC1 As System.Windows.Forms.Label
    Friend WithEvents lblKNO As System.Windows.Forms.Label
End Class
