<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EiNotOK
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
        Dim GroupBox4 As System.Windows.Forms.GroupBox
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim Label22 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label24 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EiNotOK))
        Me.lblTeimax = New System.Windows.Forms.Label()
        Me.lblSF3e = New System.Windows.Forms.Label()
        Me.lblEiSF2 = New System.Windows.Forms.Label()
        Me.lblEiSF1 = New System.Windows.Forms.Label()
        Me.lblSF2e = New System.Windows.Forms.Label()
        Me.lblTe1max = New System.Windows.Forms.Label()
        Me.lblSikiM = New System.Windows.Forms.Label()
        Me.lblTe = New System.Windows.Forms.Label()
        Me.lblTani3 = New System.Windows.Forms.Label()
        Me.lblTani2 = New System.Windows.Forms.Label()
        Me.lblTani1 = New System.Windows.Forms.Label()
        Me.lblOkM = New System.Windows.Forms.Label()
        Me.lblOK = New System.Windows.Forms.Label()
        Me.lblSymbolM = New System.Windows.Forms.Label()
        Me.lblSymbol = New System.Windows.Forms.Label()
        Me.lblSiki = New System.Windows.Forms.Label()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        GroupBox4 = New System.Windows.Forms.GroupBox()
        Label22 = New System.Windows.Forms.Label()
        Label23 = New System.Windows.Forms.Label()
        Label24 = New System.Windows.Forms.Label()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        GroupBox4.SuspendLayout()
        GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Me.lblTeimax)
        GroupBox4.Controls.Add(Me.lblSF3e)
        GroupBox4.Controls.Add(Me.lblEiSF2)
        GroupBox4.Controls.Add(Me.lblEiSF1)
        GroupBox4.Controls.Add(Me.lblSF2e)
        GroupBox4.Controls.Add(Me.lblTe1max)
        GroupBox4.Controls.Add(Me.lblSikiM)
        GroupBox4.Controls.Add(Me.lblTe)
        GroupBox4.Controls.Add(Me.lblTani3)
        GroupBox4.Controls.Add(Me.lblTani2)
        GroupBox4.Controls.Add(Me.lblTani1)
        GroupBox4.Controls.Add(Me.lblOkM)
        GroupBox4.Controls.Add(Me.lblOK)
        GroupBox4.Controls.Add(Me.lblSymbolM)
        GroupBox4.Controls.Add(Me.lblSymbol)
        GroupBox4.Controls.Add(Me.lblSiki)
        GroupBox4.Controls.Add(Label22)
        GroupBox4.Controls.Add(Label23)
        GroupBox4.Controls.Add(Label24)
        GroupBox4.Location = New System.Drawing.Point(12, 12)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(650, 140)
        GroupBox4.TabIndex = 1
        GroupBox4.TabStop = False
        '
        'lblTeimax
        '
        Me.lblTeimax.Location = New System.Drawing.Point(242, 75)
        Me.lblTeimax.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTeimax.Name = "lblTeimax"
        Me.lblTeimax.Size = New System.Drawing.Size(53, 12)
        Me.lblTeimax.TabIndex = 2
        Me.lblTeimax.Text = "00000000"
        Me.lblTeimax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF3e
        '
        Me.lblSF3e.Location = New System.Drawing.Point(319, 97)
        Me.lblSF3e.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF3e.Name = "lblSF3e"
        Me.lblSF3e.Size = New System.Drawing.Size(35, 12)
        Me.lblSF3e.TabIndex = 2
        Me.lblSF3e.Text = "00000"
        Me.lblSF3e.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEiSF2
        '
        Me.lblEiSF2.Location = New System.Drawing.Point(397, 97)
        Me.lblEiSF2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblEiSF2.Name = "lblEiSF2"
        Me.lblEiSF2.Size = New System.Drawing.Size(35, 12)
        Me.lblEiSF2.TabIndex = 2
        Me.lblEiSF2.Text = "00000"
        Me.lblEiSF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEiSF1
        '
        Me.lblEiSF1.Location = New System.Drawing.Point(397, 53)
        Me.lblEiSF1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblEiSF1.Name = "lblEiSF1"
        Me.lblEiSF1.Size = New System.Drawing.Size(35, 12)
        Me.lblEiSF1.TabIndex = 2
        Me.lblEiSF1.Text = "00000"
        Me.lblEiSF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF2e
        '
        Me.lblSF2e.Location = New System.Drawing.Point(319, 53)
        Me.lblSF2e.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF2e.Name = "lblSF2e"
        Me.lblSF2e.Size = New System.Drawing.Size(35, 12)
        Me.lblSF2e.TabIndex = 2
        Me.lblSF2e.Text = "00000"
        Me.lblSF2e.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTe1max
        '
        Me.lblTe1max.Location = New System.Drawing.Point(242, 31)
        Me.lblTe1max.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTe1max.Name = "lblTe1max"
        Me.lblTe1max.Size = New System.Drawing.Size(53, 12)
        Me.lblTe1max.TabIndex = 2
        Me.lblTe1max.Text = "00000000"
        Me.lblTe1max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSikiM
        '
        Me.lblSikiM.AutoSize = True
        Me.lblSikiM.Location = New System.Drawing.Point(170, 97)
        Me.lblSikiM.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSikiM.Name = "lblSikiM"
        Me.lblSikiM.Size = New System.Drawing.Size(143, 12)
        Me.lblSikiM.TabIndex = 0
        Me.lblSikiM.Text = "∴Ts/Teimax ( =sf3 ) = "
        '
        'lblTe
        '
        Me.lblTe.Location = New System.Drawing.Point(520, 31)
        Me.lblTe.Name = "lblTe"
        Me.lblTe.Size = New System.Drawing.Size(53, 12)
        Me.lblTe.TabIndex = 2
        Me.lblTe.Text = "00000000"
        Me.lblTe.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(315, 31)
        Me.lblTani1.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(29, 12)
        Me.lblTani1.TabIndex = 1
        Me.lblTani1.Text = "単位"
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
        'lblSiki
        '
        Me.lblSiki.AutoSize = True
        Me.lblSiki.Location = New System.Drawing.Point(170, 53)
        Me.lblSiki.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSiki.Name = "lblSiki"
        Me.lblSiki.Size = New System.Drawing.Size(143, 12)
        Me.lblSiki.TabIndex = 0
        Me.lblSiki.Text = "∴Te/Te1max ( =sf2 ) = "
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(35, 75)
        Label22.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(197, 12)
        Label22.TabIndex = 0
        Label22.Text = "多荷重運搬時最大張力 (Teimax)  ="
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(378, 31)
        Label23.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(125, 12)
        Label23.TabIndex = 0
        Label23.Text = "曳索切断荷重 (Te)  ="
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(35, 31)
        Label24.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(197, 12)
        Label24.TabIndex = 0
        Label24.Text = "単荷重運搬時最大張力 (Te1max)  ="
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.btnMainMenu)
        GroupBox1.Controls.Add(Me.btnBack)
        GroupBox1.Location = New System.Drawing.Point(416, 159)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(246, 46)
        GroupBox1.TabIndex = 5
        GroupBox1.TabStop = False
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
        'EiNotOK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 217)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(GroupBox4)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "EiNotOK"
        Me.Text = "循環式索道設計計算(曳索の強度検討結果)"
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTeimax As System.Windows.Forms.Label
    Friend WithEvents lblSF3e As System.Windows.Forms.Label
    Friend WithEvents lblEiSF2 As System.Windows.Forms.Label
    Friend WithEvents lblEiSF1 As System.Windows.Forms.Label
    Friend WithEvents lblSF2e As System.Windows.Forms.Label
    Friend WithEvents lblTe1max As System.Windows.Forms.Label
    Friend WithEvents lblTe As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents lblSymbol As System.Windows.Forms.Label
    Friend WithEvents lblSiki As System.Windows.Forms.Label
    Friend WithEvents lblOkM As System.Windows.Forms.Label
    Friend WithEvents lblSikiM As System.Windows.Forms.Label
    Friend WithEvents lblSymbolM As System.Windows.Forms.Label
End Class
