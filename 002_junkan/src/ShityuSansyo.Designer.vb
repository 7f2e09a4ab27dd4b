<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShityuSansyo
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShityuSansyo))
    Me.dgvFiles = New System.Windows.Forms.DataGridView
    Me.btnSelect = New System.Windows.Forms.Button
    Me.btnBack = New System.Windows.Forms.Button
    Me.btnMainMenu = New System.Windows.Forms.Button
    Me.GroupBox2 = New System.Windows.Forms.GroupBox
    Me.GroupBox3 = New System.Windows.Forms.GroupBox
    Me.rtxtMsg = New System.Windows.Forms.RichTextBox
    Me.GroupBox4 = New System.Windows.Forms.GroupBox
    Me.lblDate = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.lblFileName = New System.Windows.Forms.Label
    Me.lblSakName = New System.Windows.Forms.Label
    Me.clmFileName = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.clmSakuName = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.clmFullPath = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.clmFileData = New System.Windows.Forms.DataGridViewTextBoxColumn
    CType(Me.dgvFiles, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.GroupBox2.SuspendLayout()
    Me.GroupBox3.SuspendLayout()
    Me.GroupBox4.SuspendLayout()
    Me.SuspendLayout()
    '
    'dgvFiles
    '
    Me.dgvFiles.AllowUserToAddRows = False
    Me.dgvFiles.AllowUserToDeleteRows = False
    Me.dgvFiles.AllowUserToResizeColumns = False
    Me.dgvFiles.AllowUserToResizeRows = False
    Me.dgvFiles.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.dgvFiles.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
    DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.dgvFiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
    Me.dgvFiles.ColumnHeadersHeight = 25
    Me.dgvFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
    Me.dgvFiles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmFileName, Me.clmSakuName, Me.clmFullPath, Me.clmFileData})
    Me.dgvFiles.EnableHeadersVisualStyles = False
    Me.dgvFiles.Location = New System.Drawing.Point(12, 12)
    Me.dgvFiles.MultiSelect = False
    Me.dgvFiles.Name = "dgvFiles"
    Me.dgvFiles.RowHeadersVisible = False
    Me.dgvFiles.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
    Me.dgvFiles.RowTemplate.Height = 21
    Me.dgvFiles.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.dgvFiles.Size = New System.Drawing.Size(320, 399)
    Me.dgvFiles.TabIndex = 44
    '
    'btnSelect
    '
    Me.btnSelect.Location = New System.Drawing.Point(125, 15)
    Me.btnSelect.Name = "btnSelect"
    Me.btnSelect.Size = New System.Drawing.Size(113, 25)
    Me.btnSelect.TabIndex = 45
    Me.btnSelect.Text = "選択"
    Me.btnSelect.UseVisualStyleBackColor = True
    '
    'btnBack
    '
    Me.btnBack.Location = New System.Drawing.Point(6, 15)
    Me.btnBack.Name = "btnBack"
    Me.btnBack.Size = New System.Drawing.Size(113, 25)
    Me.btnBack.TabIndex = 45
    Me.btnBack.Text = "<< 前へ"
    Me.btnBack.UseVisualStyleBackColor = True
    '
    'btnMainMenu
    '
    Me.btnMainMenu.Location = New System.Drawing.Point(244, 15)
    Me.btnMainMenu.Name = "btnMainMenu"
    Me.btnMainMenu.Size = New System.Drawing.Size(113, 25)
    Me.btnMainMenu.TabIndex = 45
    Me.btnMainMenu.Text = "メインメニューへ"
    Me.btnMainMenu.UseVisualStyleBackColor = True
    '
    'GroupBox2
    '
    Me.GroupBox2.Controls.Add(Me.btnBack)
    Me.GroupBox2.Controls.Add(Me.btnMainMenu)
    Me.GroupBox2.Controls.Add(Me.btnSelect)
    Me.GroupBox2.Location = New System.Drawing.Point(338, 365)
    Me.GroupBox2.Name = "GroupBox2"
    Me.GroupBox2.Size = New System.Drawing.Size(369, 46)
    Me.GroupBox2.TabIndex = 46
    Me.GroupBox2.TabStop = False
    '
    'GroupBox3
    '
    Me.GroupBox3.Controls.Add(Me.rtxtMsg)
    Me.GroupBox3.Location = New System.Drawing.Point(338, 12)
    Me.GroupBox3.Name = "GroupBox3"
    Me.GroupBox3.Size = New System.Drawing.Size(363, 171)
    Me.GroupBox3.TabIndex = 47
    Me.GroupBox3.TabStop = False
    Me.GroupBox3.Text = "メッセージ"
    '
    'rtxtMsg
    '
    Me.rtxtMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
    Me.rtxtMsg.Location = New System.Drawing.Point(6, 15)
    Me.rtxtMsg.Name = "rtxtMsg"
    Me.rtxtMsg.ReadOnly = True
    Me.rtxtMsg.Size = New System.Drawing.Size(351, 150)
    Me.rtxtMsg.TabIndex = 0
    Me.rtxtMsg.Text = ""
    '
    'GroupBox4
    '
    Me.GroupBox4.Controls.Add(Me.lblDate)
    Me.GroupBox4.Controls.Add(Me.Label3)
    Me.GroupBox4.Controls.Add(Me.Label2)
    Me.GroupBox4.Controls.Add(Me.Label1)
    Me.GroupBox4.Controls.Add(Me.lblFileName)
    Me.GroupBox4.Controls.Add(Me.lblSakName)
    Me.GroupBox4.Location = New System.Drawing.Point(338, 189)
    Me.GroupBox4.Name = "GroupBox4"
    Me.GroupBox4.Size = New System.Drawing.Size(363, 170)
    Me.GroupBox4.TabIndex = 47
    Me.GroupBox4.TabStop = False
    Me.GroupBox4.Text = "登録ファイルの内容"
    '
    'lblDate
    '
    Me.lblDate.AutoSize = True
    Me.lblDate.Location = New System.Drawing.Point(34, 128)
    Me.lblDate.Name = "lblDate"
    Me.lblDate.Size = New System.Drawing.Size(41, 12)
    Me.lblDate.TabIndex = 2
    Me.lblDate.Text = "Label3"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Location = New System.Drawing.Point(21, 113)
    Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(41, 12)
    Me.Label3.TabIndex = 1
    Me.Label3.Text = "更新日"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(21, 68)
    Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(41, 12)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "索道名"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(21, 23)
    Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(65, 12)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "ファイル名"
    '
    'lblFileName
    '
    Me.lblFileName.AutoSize = True
    Me.lblFileName.Location = New System.Drawing.Point(34, 38)
    Me.lblFileName.Name = "lblFileName"
    Me.lblFileName.Size = New System.Drawing.Size(41, 12)
    Me.lblFileName.TabIndex = 1
    Me.lblFileName.Text = "Label2"
    '
    'lblSakName
    '
    Me.lblSakName.AutoSize = True
    Me.lblSakName.Location = New System.Drawing.Point(34, 83)
    Me.lblSakName.Name = "lblSakName"
    Me.lblSakName.Size = New System.Drawing.Size(41, 12)
    Me.lblSakName.TabIndex = 0
    Me.lblSakName.Text = "Label1"
    '
    'clmFileName
    '
    Me.clmFileName.HeaderText = "ファイル名"
    Me.clmFileName.Name = "clmFileName"
    Me.clmFileName.ReadOnly = True
    Me.clmFileName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    Me.clmFileName.Width = 120
    '
    'clmSakuName
    '
    Me.clmSakuName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.clmSakuName.HeaderText = "索道名"
    Me.clmSakuName.Name = "clmSakuName"
    Me.clmSakuName.ReadOnly = True
    Me.clmSakuName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    '
    'clmFullPath
    '
    Me.clmFullPath.HeaderText = "フルパス"
    Me.clmFullPath.Name = "clmFullPath"
    Me.clmFullPath.ReadOnly = True
    Me.clmFullPath.Visible = False
    '
    'clmFileData
    '
    Me.clmFileData.HeaderText = "ファイルの更新日"
    Me.clmFileData.Name = "clmFileData"
    Me.clmFileData.ReadOnly = True
    Me.clmFileData.Visible = False
    '
    'ShityuSansyo
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(712, 424)
    Me.Controls.Add(Me.GroupBox4)
    Me.Controls.Add(Me.GroupBox3)
    Me.Controls.Add(Me.GroupBox2)
    Me.Controls.Add(Me.dgvFiles)
    Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "ShityuSansyo"
    Me.Text = "循環式索道設計計算(支柱の荷重計算)"
    CType(Me.dgvFiles, System.ComponentModel.ISupportInitialize).EndInit()
    Me.GroupBox2.ResumeLayout(False)
    Me.GroupBox3.ResumeLayout(False)
    Me.GroupBox4.ResumeLayout(False)
    Me.GroupBox4.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents dgvFiles As System.Windows.Forms.DataGridView
  Friend WithEvents btnSelect As System.Windows.Forms.Button
  Friend WithEvents btnBack As System.Windows.Forms.Button
  Friend WithEvents btnMainMenu As System.Windows.Forms.Button
  Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
  Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
  Friend WithEvents rtxtMsg As System.Windows.Forms.RichTextBox
  Friend WithEvents lblDate As System.Windows.Forms.Label
  Friend WithEvents lblFileName As System.Windows.Forms.Label
  Friend WithEvents lblSakName As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents clmFileName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents clmSakuName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents clmFullPath As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents clmFileData As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
