<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FukuNotOK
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
        Dim GroupBox3 As System.Windows.Forms.GroupBox
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FukuNotOK))
        Me.lblTfimax = New System.Windows.Forms.Label
        Me.lblSF3f = New System.Windows.Forms.Label
        Me.lblFukuSF2 = New System.Windows.Forms.Label
        Me.lblFukuSF1 = New System.Windows.Forms.Label
        Me.lblSF2f = New System.Windows.Forms.Label
        Me.lblTf1max = New System.Windows.Forms.Label
        Me.lblSikiM = New System.Windows.Forms.Label
        Me.lblTf = New System.Windows.Forms.Label
        Me.lblTani3 = New System.Windows.Forms.Label
        Me.lblTani2 = New System.Windows.Forms.Label
        Me.lblTani1 = New System.Windows.Forms.Label
        Me.lblOkM = New System.Windows.Forms.Label
        Me.lblOK = New System.Windows.Forms.Label
        Me.lblSymbolM = New System.Windows.Forms.Label
        Me.lblSymbol = New System.Windows.Forms.Label
        Me.lblSiki = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnMainMenu = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        GroupBox3 = New System.Windows.Forms.GroupBox
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.lblTfimax)
        GroupBox3.Controls.Add(Me.lblSF3f)
        GroupBox3.Controls.Add(Me.lblFukuSF2)
        GroupBox3.Controls.Add(Me.lblFukuSF1)
        GroupBox3.Controls.Add(Me.lblSF2f)
        GroupBox3.Controls.Add(Me.lblTf1max)
        GroupBox3.Controls.Add(Me.lblSikiM)
        GroupBox3.Controls.Add(Me.lblTf)
        GroupBox3.Controls.Add(Me.lblTani3)
        GroupBox3.Controls.Add(Me.lblTani2)
        GroupBox3.Controls.Add(Me.lblTani1)
        GroupBox3.Controls.Add(Me.lblOkM)
        GroupBox3.Controls.Add(Me.lblOK)
        GroupBox3.Controls.Add(Me.lblSymbolM)
        GroupBox3.Controls.Add(Me.lblSymbol)
        GroupBox3.Controls.Add(Me.lblSiki)
        GroupBox3.Controls.Add(Label14)
        GroupBox3.Controls.Add(Label15)
        GroupBox3.Controls.Add(Label16)
        GroupBox3.Location = New System.Drawing.Point(12, 12)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(650, 140)
        GroupBox3.TabIndex = 1
        GroupBox3.TabStop = False
        '
        'lblTfimax
        '
        Me.lblTfimax.Location = New System.Drawing.Point(242, 75)
        Me.lblTfimax.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTfimax.Name = "lblTfimax"
        Me.lblTfimax.Size = New System.Drawing.Size(53, 12)
        Me.lblTfimax.TabIndex = 2
        Me.lblTfimax.Text = "00000000"
        Me.lblTfimax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF3f
        '
        Me.lblSF3f.Location = New System.Drawing.Point(319, 97)
        Me.lblSF3f.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF3f.Name = "lblSF3f"
        Me.lblSF3f.Size = New System.Drawing.Size(35, 12)
        Me.lblSF3f.TabIndex = 2
        Me.lblSF3f.Text = "00000"
        Me.lblSF3f.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFukuSF2
        '
        Me.lblFukuSF2.Location = New System.Drawing.Point(397, 97)
        Me.lblFukuSF2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblFukuSF2.Name = "lblFukuSF2"
        Me.lblFukuSF2.Size = New System.Drawing.Size(35, 12)
        Me.lblFukuSF2.TabIndex = 2
        Me.lblFukuSF2.Text = "00000"
        Me.lblFukuSF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFukuSF1
        '
        Me.lblFukuSF1.Location = New System.Drawing.Point(397, 53)
        Me.lblFukuSF1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblFukuSF1.Name = "lblFukuSF1"
        Me.lblFukuSF1.Size = New System.Drawing.Size(35, 12)
        Me.lblFukuSF1.TabIndex = 2
        Me.lblFukuSF1.Text = "00000"
        Me.lblFukuSF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF2f
        '
        Me.lblSF2f.Location = New System.Drawing.Point(319, 53)
        Me.lblSF2f.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF2f.Name = "lblSF2f"
        Me.lblSF2f.Size = New System.Drawing.Size(35, 12)
        Me.lblSF2f.TabIndex = 2
        Me.lblSF2f.Text = "00000"
        Me.lblSF2f.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTf1max
        '
        Me.lblTf1max.Location = New System.Drawing.Point(242, 31)
        Me.lblTf1max.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTf1max.Name = "lblTf1max"
        Me.lblTf1max.Size = New System.Drawing.Size(53, 12)
        Me.lblTf1max.TabIndex = 2
        Me.lblTf1max.Text = "00000000"
        Me.lblTf1max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSikiM
        '
        Me.lblSikiM.AutoSize = True
        Me.lblSikiM.Location = New System.Drawing.Point(170, 97)
        Me.lblSikiM.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Me.lblSikiM.Name = "lblSikiM"
        Me.lblSikiM.Size = New System.Drawing.Size(143, 12)
        Me.lblSikiM.TabIndex = 0
        Me.lblSikiM.Text = "∴Tf/Tfimax ( =sf6 ) = "
        '
        'lblTf
        '
        Me.lblTf.Location = New System.Drawing.Point(520, 31)
        Me.lblTf.Name = "lblTf"
        Me.lblTf.Size = New System.Drawing.Size(53, 12)
        Me.lblTf.TabIndex = 2
        Me.lblTf.Text = "00000000"
        Me.lblTf.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblSiki.Text = "∴Tf/Tf1max ( =sf5 ) = "
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(35, 75)
        Label14.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(197, 12)
        Label14.TabIndex = 0
        Label14.Text = "多荷重運搬時最大張力 (Tfimax)  ="
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(378, 31)
        Label15.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(125, 12)
        Label15.TabIndex = 0
        Label15.Text = "復索切断荷重 (Tf)  ="
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(35, 31)
        Label16.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(197, 12)
        Label16.TabIndex = 0
        Label16.Text = "単荷重運搬時最大張力 (Tf1max)  ="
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
        'FukuNotOK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(674, 217)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(GroupBox3)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FukuNotOK"
        Me.Text = "循環式索道設計計算(復索の強度検討結果)"
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTfimax As System.Windows.Forms.Label
    Friend WithEvents lblSF3f As System.Windows.Forms.Label
    Friend WithEvents lblFukuSF2 As System.Windows.Forms.Label
    Friend WithEvents lblFukuSF1 As System.Windows.Forms.Label
    Friend WithEvents lblSF2f As System.Windows.Forms.Label
    Friend WithEvents lblTf1max As System.Windows.Forms.Label
    Friend WithEvents lblTf As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents lblSiki As System.Windows.Forms.Label
    Friend WithEvents lblSikiM As System.Windows.Forms.Label
    Friend WithEvents lblOkM As System.Windows.Forms.Label
    Friend WithEvents lblOK As System.Windows.Forms.Label
    Friend WithEvents lblSymbolM As System.Windows.Forms.Label
    Friend WithEvents lblSymbol As System.Windows.Forms.Label
End Class
