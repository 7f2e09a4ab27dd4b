<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SyuNotOK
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SyuNotOK))
        Me.lblTsimax = New System.Windows.Forms.Label
        Me.lblSF3s = New System.Windows.Forms.Label
        Me.lblSyuSF2 = New System.Windows.Forms.Label
        Me.lblSyuSF1 = New System.Windows.Forms.Label
        Me.lblSF2s = New System.Windows.Forms.Label
        Me.lblTs1max = New System.Windows.Forms.Label
        Me.lblTs = New System.Windows.Forms.Label
        Me.lblTani2 = New System.Windows.Forms.Label
        Me.lblTani3 = New System.Windows.Forms.Label
        Me.lblTani1 = New System.Windows.Forms.Label
        Me.lblSikiM = New System.Windows.Forms.Label
        Me.lblOkM = New System.Windows.Forms.Label
        Me.lblSymbolM = New System.Windows.Forms.Label
        Me.lblSymbol = New System.Windows.Forms.Label
        Me.lblOK = New System.Windows.Forms.Label
        Me.lblSiki = New System.Windows.Forms.Label
        Me.btnBack = New System.Windows.Forms.Button
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        GroupBox = New System.Windows.Forms.GroupBox
        Label1 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        GroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox
        '
        GroupBox.Controls.Add(Me.lblTsimax)
        GroupBox.Controls.Add(Me.lblSF3s)
        GroupBox.Controls.Add(Me.lblSyuSF2)
        GroupBox.Controls.Add(Me.lblSyuSF1)
        GroupBox.Controls.Add(Me.lblSF2s)
        GroupBox.Controls.Add(Me.lblTs1max)
        GroupBox.Controls.Add(Me.lblTs)
        GroupBox.Controls.Add(Me.lblTani2)
        GroupBox.Controls.Add(Me.lblTani3)
        GroupBox.Controls.Add(Me.lblTani1)
        GroupBox.Controls.Add(Me.lblSikiM)
        GroupBox.Controls.Add(Me.lblOkM)
        GroupBox.Controls.Add(Label1)
        GroupBox.Controls.Add(Me.lblSymbolM)
        GroupBox.Controls.Add(Me.lblSymbol)
        GroupBox.Controls.Add(Me.lblOK)
        GroupBox.Controls.Add(Me.lblSiki)
        GroupBox.Controls.Add(Label3)
        GroupBox.Controls.Add(Label2)
        GroupBox.Location = New System.Drawing.Point(12, 12)
        GroupBox.Name = "GroupBox"
        GroupBox.Size = New System.Drawing.Size(650, 140)
        GroupBox.TabIndex = 1
        GroupBox.TabStop = False
        '
        'lblTsimax
        '
        Me.lblTsimax.Location = New System.Drawing.Point(242, 75)
        Me.lblTsimax.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTsimax.Name = "lblTsimax"
        Me.lblTsimax.Size = New System.Drawing.Size(53, 12)
        Me.lblTsimax.TabIndex = 2
        Me.lblTsimax.Text = "00000000"
        Me.lblTsimax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF3s
        '
        Me.lblSF3s.Location = New System.Drawing.Point(319, 97)
        Me.lblSF3s.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF3s.Name = "lblSF3s"
        Me.lblSF3s.Size = New System.Drawing.Size(35, 12)
        Me.lblSF3s.TabIndex = 2
        Me.lblSF3s.Text = "00000"
        Me.lblSF3s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyuSF2
        '
        Me.lblSyuSF2.Location = New System.Drawing.Point(397, 97)
        Me.lblSyuSF2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblSyuSF2.Name = "lblSyuSF2"
        Me.lblSyuSF2.Size = New System.Drawing.Size(35, 12)
        Me.lblSyuSF2.TabIndex = 2
        Me.lblSyuSF2.Text = "00000"
        Me.lblSyuSF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyuSF1
        '
        Me.lblSyuSF1.Location = New System.Drawing.Point(397, 53)
        Me.lblSyuSF1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblSyuSF1.Name = "lblSyuSF1"
        Me.lblSyuSF1.Size = New System.Drawing.Size(35, 12)
        Me.lblSyuSF1.TabIndex = 2
        Me.lblSyuSF1.Text = "00000"
        Me.lblSyuSF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF2s
        '
        Me.lblSF2s.Location = New System.Drawing.Point(319, 53)
        Me.lblSF2s.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF2s.Name = "lblSF2s"
        Me.lblSF2s.Size = New System.Drawing.Size(35, 12)
        Me.lblSF2s.TabIndex = 2
        Me.lblSF2s.Text = "00000"
        Me.lblSF2s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTs1max
        '
        Me.lblTs1max.Location = New System.Drawing.Point(242, 31)
        Me.lblTs1max.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTs1max.Name = "lblTs1max"
        Me.lblTs1max.Size = New System.Drawing.Size(53, 12)
        Me.lblTs1max.TabIndex = 2
        Me.lblTs1max.Text = "00000000"
        Me.lblTs1max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTs
        '
        Me.lblTs.Location = New System.Drawing.Point(520, 31)
        Me.lblTs.Name = "lblTs"
        Me.lblTs.Size = New System.Drawing.Size(53, 12)
        Me.lblTs.TabIndex = 2
        Me.lblTs.Text = "00000000"
        Me.lblTs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Location = New System.Drawing.Point(586, 31)
        Me.lblTani2.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(29, 12)
        Me.lblTani2.TabIndex = 1
        Me.lblTani2.Text = "単位"
        '
        'lblTani3
        '
        Me.lblTani3.AutoSize = True
        Me.lblTani3.Location = New System.Drawing.Point(315, 75)
        Me.lblTani3.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(29, 12)
        Me.lblTani3.TabIndex = 1
        Me.lblTani3.Text = "単位"
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(315, 31)
        Me.lblTani1.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(29, 12)
        Me.lblTani1.TabIndex = 1
        Me.lblTani1.Text = "単位"
        '
        'lblSikiM
        '
        Me.lblSikiM.AutoSize = True
        Me.lblSikiM.Location = New System.Drawing.Point(170, 97)
        Me.lblSikiM.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSikiM.Name = "lblSikiM"
        Me.lblSikiM.Size = New System.Drawing.Size(143, 12)
        Me.lblSikiM.TabIndex = 0
        Me.lblSikiM.Text = "∴Ts/Tsimax ( =sf3 ) = "
        '
        'lblOkM
        '
        Me.lblOkM.AutoSize = True
        Me.lblOkM.Location = New System.Drawing.Point(445, 97)
        Me.lblOkM.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblOkM.Name = "lblOkM"
        Me.lblOkM.Size = New System.Drawing.Size(35, 12)
        Me.lblOkM.TabIndex = 0
        Me.lblOkM.Text = "～ OK"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(35, 31)
        Label1.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(197, 12)
        Label1.TabIndex = 0
        Label1.Text = "単荷重運搬時最大張力 (Ts1max)  ="
        '
        'lblSymbolM
        '
        Me.lblSymbolM.AutoSize = True
        Me.lblSymbolM.Location = New System.Drawing.Point(367, 97)
        Me.lblSymbolM.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSymbolM.Name = "lblSymbolM"
        Me.lblSymbolM.Size = New System.Drawing.Size(17, 12)
        Me.lblSymbolM.TabIndex = 0
        Me.lblSymbolM.Text = "≧"
        '
        'lblSymbol
        '
        Me.lblSymbol.AutoSize = True
        Me.lblSymbol.Location = New System.Drawing.Point(367, 53)
        Me.lblSymbol.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSymbol.Name = "lblSymbol"
        Me.lblSymbol.Size = New System.Drawing.Size(17, 12)
        Me.lblSymbol.TabIndex = 0
        Me.lblSymbol.Text = "≧"
        '
        'lblOK
        '
        Me.lblOK.AutoSize = True
        Me.lblOK.Location = New System.Drawing.Point(445, 53)
        Me.lblOK.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblOK.Name = "lblOK"
        Me.lblOK.Size = New System.Drawing.Size(35, 12)
        Me.lblOK.TabIndex = 0
        Me.lblOK.Text = "～ OK"
        '
        'lblSiki
        '
        Me.lblSiki.AutoSize = True
        Me.lblSiki.Location = New System.Drawing.Point(170, 53)
        Me.lblSiki.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSiki.Name = "lblSiki"
        Me.lblSiki.Size = New System.Drawing.Size(143, 12)
        Me.lblSiki.TabIndex = 0
        Me.lblSiki.Text = "∴Ts/Ts1max ( =sf2 ) = "
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(35, 75)
        Label3.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(197, 12)
        Label3.TabIndex = 0
        Label3.Text = "多荷重運搬時最大張力 (Tsimax)  ="
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(378, 31)
        Label2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(125, 12)
        Label2.TabIndex = 0
        Label2.Text = "主索切断荷重 (Ts)  ="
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
        'btnMainMenu
        '
        Me.btnMainMenu.Location = New System.Drawing.Point(125, 13)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMainMenu.TabIndex = 2
        Me.btnMainMenu.Text = "メインメニューへ"
        Me.btnMainMenu.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnMainMenu)
        Me.GroupBox1.Controls.Add(Me.btnBack)
        Me.GroupBox1.Location = New System.Drawing.Point(416, 159)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 46)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'SyuNotOK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 217)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(GroupBox)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SyuNotOK"
        Me.Text = "循環式索道設計計算(主索の強度検討結果)"
        GroupBox.ResumeLayout(False)
        GroupBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTsimax As System.Windows.Forms.Label
    Friend WithEvents lblSF3s As System.Windows.Forms.Label
    Friend WithEvents lblSyuSF2 As System.Windows.Forms.Label
    Friend WithEvents lblSyuSF1 As System.Windows.Forms.Label
    Friend WithEvents lblSF2s As System.Windows.Forms.Label
    Friend WithEvents lblTs1max As System.Windows.Forms.Label
    Friend WithEvents lblTs As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblOkM As System.Windows.Forms.Label
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents lblSikiM As System.Windows.Forms.Label
    Friend WithEvents lblSymbolM As System.Windows.Forms.Label
    Friend WithEvents lblSymbol As System.Windows.Forms.Label
    Friend WithEvents lblSiki As System.Windows.Forms.Label
End Class
