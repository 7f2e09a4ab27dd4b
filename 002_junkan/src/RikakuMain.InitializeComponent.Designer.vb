Partial Public Class RikakuMain
    Inherits BaseForm

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ : 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim GroupBox2 As System.Windows.Forms.GroupBox
        Dim GroupBox3 As System.Windows.Forms.GroupBox
        Dim GroupBox4 As System.Windows.Forms.GroupBox
        Dim GroupBox6 As System.Windows.Forms.GroupBox
        Dim GroupBox7 As System.Windows.Forms.GroupBox
        Dim GroupBox8 As System.Windows.Forms.GroupBox
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label17 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RikakuMain))
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSanko = New System.Windows.Forms.Button()
        Me.dgvJyudan = New junkan.DataGridView_Cust()
        Me.clmNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmKoutei = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbJyudan = New junkan.cmb_Cust()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dgvRikaku = New junkan.DataGridView_Cust()
        Me.clmNo_R = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clml1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmh1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmh2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbRikaku = New junkan.cmb_Cust()
        Me.dgvEi = New junkan.DataGridView_Cust()
        Me.clmDe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmWe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmAe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmTe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmDan_e = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvFuku = New junkan.DataGridView_Cust()
        Me.clmDf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmWf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmAf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmTf = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmDan_f = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSyu = New junkan.DataGridView_Cust()
        Me.clmDs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmWs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmAs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmTs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmDan_s = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmbHiki = New junkan.cmb_Cust()
        Me.cmbFuku = New junkan.cmb_Cust()
        Me.cmbSyu = New junkan.cmb_Cust()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtEta = New System.Windows.Forms.TextBox()
        Me.txtv = New System.Windows.Forms.TextBox()
        Me.txtt = New System.Windows.Forms.TextBox()
        Me.txtAh = New System.Windows.Forms.TextBox()
        Me.txtL0 = New System.Windows.Forms.TextBox()
        Me.txtht = New System.Windows.Forms.TextBox()
        Me.txtP2 = New System.Windows.Forms.TextBox()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.txtLd = New System.Windows.Forms.TextBox()
        Me.txtPh2 = New System.Windows.Forms.TextBox()
        Me.txtPh1 = New System.Windows.Forms.TextBox()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.txtEiSF = New System.Windows.Forms.TextBox()
        Me.txtFukuSF = New System.Windows.Forms.TextBox()
        Me.txtSyuSF = New System.Windows.Forms.TextBox()
        Me.rtxtMsg = New System.Windows.Forms.RichTextBox()
        Me.grpUnit = New System.Windows.Forms.GroupBox()
        Me.rdoSI = New System.Windows.Forms.RadioButton()
        Me.rdoTALNENIX = New System.Windows.Forms.RadioButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msStartCalc = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.msEnd = New System.Windows.Forms.ToolStripMenuItem()
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msAllClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mmsCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.msCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.msPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msUnitChange = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.msCaluclator = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.msWireMente = New System.Windows.Forms.ToolStripMenuItem()
        Me.msSaveAppSetting = New System.Windows.Forms.ToolStripMenuItem()
        Me.msAutoSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.msVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.btnMeinMenu = New System.Windows.Forms.Button()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.btnRet = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        GroupBox2 = New System.Windows.Forms.GroupBox()
        Label2 = New System.Windows.Forms.Label()
        GroupBox3 = New System.Windows.Forms.GroupBox()
        Label3 = New System.Windows.Forms.Label()
        GroupBox4 = New System.Windows.Forms.GroupBox()
        Label7 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        Label17 = New System.Windows.Forms.Label()
        Label20 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        GroupBox6 = New System.Windows.Forms.GroupBox()
        GroupBox7 = New System.Windows.Forms.GroupBox()
        Label21 = New System.Windows.Forms.Label()
        Label19 = New System.Windows.Forms.Label()
        Label18 = New System.Windows.Forms.Label()
        GroupBox8 = New System.Windows.Forms.GroupBox()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        CType(Me.dgvJyudan, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        CType(Me.dgvRikaku, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox4.SuspendLayout()
        CType(Me.dgvEi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFuku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSyu, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox6.SuspendLayout()
        GroupBox7.SuspendLayout()
        GroupBox8.SuspendLayout()
        Me.grpUnit.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.txtName)
        GroupBox1.Controls.Add(Me.Label1)
        GroupBox1.Location = New System.Drawing.Point(12, 27)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(276, 44)
        GroupBox1.TabIndex = 1
        GroupBox1.TabStop = False
        GroupBox1.Text = "索道名"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(53, 17)
        Me.txtName.MaxLength = 20
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(211, 19)
        Me.txtName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "索道名"
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.btnSanko)
        GroupBox2.Controls.Add(Me.dgvJyudan)
        GroupBox2.Controls.Add(Label2)
        GroupBox2.Controls.Add(Me.cmbJyudan)
        GroupBox2.Location = New System.Drawing.Point(12, 77)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New System.Drawing.Size(276, 311)
        GroupBox2.TabIndex = 2
        GroupBox2.TabStop = False
        GroupBox2.Text = "索道縦断条件"
        '
        'btnSanko
        '
        Me.btnSanko.Location = New System.Drawing.Point(183, 15)
        Me.btnSanko.Name = "btnSanko"
        Me.btnSanko.Size = New System.Drawing.Size(80, 25)
        Me.btnSanko.TabIndex = 3
        Me.btnSanko.TabStop = False
        Me.btnSanko.Text = "参考図"
        Me.btnSanko.UseVisualStyleBackColor = True
        '
        'dgvJyudan
        '
        Me.dgvJyudan.AllowUserToAddRows = False
        Me.dgvJyudan.AllowUserToDeleteRows = False
        Me.dgvJyudan.AllowUserToResizeColumns = False
        Me.dgvJyudan.AllowUserToResizeRows = False
        Me.dgvJyudan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvJyudan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvJyudan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvJyudan.ColumnHeadersHeight = 25
        Me.dgvJyudan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvJyudan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmNo, Me.clmL, Me.clmKoutei})
        Me.dgvJyudan.EnableHeadersVisualStyles = False
        Me.dgvJyudan.EnterFocus = junkan.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvJyudan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvJyudan.Location = New System.Drawing.Point(9, 44)
        Me.dgvJyudan.MultiSelect = False
        Me.dgvJyudan.Name = "dgvJyudan"
        Me.dgvJyudan.RowHeadersVisible = False
        Me.dgvJyudan.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvJyudan.RowTemplate.Height = 21
        Me.dgvJyudan.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvJyudan.Size = New System.Drawing.Size(255, 256)
        Me.dgvJyudan.TabIndex = 1
        Me.dgvJyudan.TabStopNotReadOnly = True
        '
        'clmNo
        '
        Me.clmNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.clmNo.DefaultCellStyle = DataGridViewCellStyle14
        Me.clmNo.HeaderText = "No"
        Me.clmNo.Name = "clmNo"
        Me.clmNo.ReadOnly = True
        Me.clmNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmNo.Width = 35
        '
        'clmL
        '
        Me.clmL.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmL.DefaultCellStyle = DataGridViewCellStyle15
        Me.clmL.HeaderText = "径間長(m)"
        Me.clmL.Name = "clmL"
        Me.clmL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmKoutei
        '
        Me.clmKoutei.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmKoutei.DefaultCellStyle = DataGridViewCellStyle6
        Me.clmKoutei.HeaderText = "支持点高低差(m)"
        Me.clmKoutei.Name = "clmKoutei"
        Me.clmKoutei.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(6, 21)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(95, 12)
        Label2.TabIndex = 2
        Label2.Text = "索道の径間数 ："
        '
        'cmbJyudan
        '
        Me.cmbJyudan.BackColor = System.Drawing.SystemColors.Window
        Me.cmbJyudan.ContextMenuStrip = Me.ContextMenuStrip1
        Me.cmbJyudan.FormattingEnabled = True
        Me.cmbJyudan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbJyudan.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17"})
        Me.cmbJyudan.Location = New System.Drawing.Point(107, 18)
        Me.cmbJyudan.Name = "cmbJyudan"
        Me.cmbJyudan.Size = New System.Drawing.Size(45, 20)
        Me.cmbJyudan.TabIndex = 0
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.dgvRikaku)
        GroupBox3.Controls.Add(Me.cmbRikaku)
        GroupBox3.Controls.Add(Label3)
        GroupBox3.Location = New System.Drawing.Point(12, 394)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(276, 204)
        GroupBox3.TabIndex = 3
        GroupBox3.TabStop = False
        GroupBox3.Text = "障害物との離隔条件"
        '
        'dgvRikaku
        '
        Me.dgvRikaku.AllowUserToAddRows = False
        Me.dgvRikaku.AllowUserToDeleteRows = False
        Me.dgvRikaku.AllowUserToResizeColumns = False
        Me.dgvRikaku.AllowUserToResizeRows = False
        Me.dgvRikaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvRikaku.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRikaku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvRikaku.ColumnHeadersHeight = 25
        Me.dgvRikaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRikaku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmNo_R, Me.clml1, Me.clmh1, Me.clmh2})
        Me.dgvRikaku.EnableHeadersVisualStyles = False
        Me.dgvRikaku.EnterFocus = junkan.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvRikaku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvRikaku.Location = New System.Drawing.Point(6, 42)
        Me.dgvRikaku.MultiSelect = False
        Me.dgvRikaku.Name = "dgvRikaku"
        Me.dgvRikaku.RowHeadersVisible = False
        Me.dgvRikaku.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvRikaku.RowTemplate.Height = 21
        Me.dgvRikaku.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvRikaku.Size = New System.Drawing.Size(255, 151)
        Me.dgvRikaku.TabIndex = 2
        Me.dgvRikaku.TabStopNotReadOnly = True
        '
        'clmNo_R
        '
        Me.clmNo_R.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.clmNo_R.DefaultCellStyle = DataGridViewCellStyle8
        Me.clmNo_R.HeaderText = "検討径間No"
        Me.clmNo_R.Name = "clmNo_R"
        Me.clmNo_R.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmNo_R.Width = 70
        '
        'clml1
        '
        Me.clml1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clml1.DefaultCellStyle = DataGridViewCellStyle9
        Me.clml1.HeaderText = "ℓ1(m)"
        Me.clml1.Name = "clml1"
        Me.clml1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmh1
        '
        Me.clmh1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmh1.DefaultCellStyle = DataGridViewCellStyle10
        Me.clmh1.HeaderText = "h1(m)"
        Me.clmh1.Name = "clmh1"
        Me.clmh1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmh2
        '
        Me.clmh2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.clmh2.DefaultCellStyle = DataGridViewCellStyle11
        Me.clmh2.HeaderText = "h2(m)"
        Me.clmh2.Name = "clmh2"
        Me.clmh2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmbRikaku
        '
        Me.cmbRikaku.ContextMenuStrip = Me.ContextMenuStrip1
        Me.cmbRikaku.FormattingEnabled = True
        Me.cmbRikaku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbRikaku.Location = New System.Drawing.Point(222, 16)
        Me.cmbRikaku.Name = "cmbRikaku"
        Me.cmbRikaku.Size = New System.Drawing.Size(42, 20)
        Me.cmbRikaku.TabIndex = 1
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(6, 19)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(203, 12)
        Label3.TabIndex = 0
        Label3.Text = "障害物との離隔検討をする径間数 ："
        '
        'GroupBox4
        '
        GroupBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        GroupBox4.Controls.Add(Me.dgvEi)
        GroupBox4.Controls.Add(Me.dgvFuku)
        GroupBox4.Controls.Add(Me.dgvSyu)
        GroupBox4.Controls.Add(Me.cmbHiki)
        GroupBox4.Controls.Add(Me.cmbFuku)
        GroupBox4.Controls.Add(Me.cmbSyu)
        GroupBox4.Controls.Add(Me.Label6)
        GroupBox4.Controls.Add(Me.Label5)
        GroupBox4.Controls.Add(Me.Label4)
        GroupBox4.Location = New System.Drawing.Point(294, 77)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(320, 231)
        GroupBox4.TabIndex = 4
        GroupBox4.TabStop = False
        GroupBox4.Text = "ワイヤロープ条件"
        '
        'dgvEi
        '
        Me.dgvEi.AllowUserToAddRows = False
        Me.dgvEi.AllowUserToDeleteRows = False
        Me.dgvEi.AllowUserToResizeColumns = False
        Me.dgvEi.AllowUserToResizeRows = False
        Me.dgvEi.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvEi.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEi.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvEi.ColumnHeadersHeight = 15
        Me.dgvEi.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvEi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmDe, Me.clmWe, Me.clmAe, Me.clmTe, Me.clmDan_e})
        Me.dgvEi.EnableHeadersVisualStyles = False
        Me.dgvEi.EnterFocus = junkan.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvEi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvEi.Location = New System.Drawing.Point(12, 187)
        Me.dgvEi.MultiSelect = False
        Me.dgvEi.Name = "dgvEi"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEi.RowHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgvEi.RowHeadersVisible = False
        Me.dgvEi.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvEi.RowTemplate.DividerHeight = 1
        Me.dgvEi.RowTemplate.Height = 17
        Me.dgvEi.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvEi.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvEi.Size = New System.Drawing.Size(297, 31)
        Me.dgvEi.TabIndex = 5
        '
        'clmDe
        '
        Me.clmDe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        Me.clmDe.DefaultCellStyle = DataGridViewCellStyle24
        Me.clmDe.HeaderText = "De"
        Me.clmDe.Name = "clmDe"
        Me.clmDe.ReadOnly = True
        Me.clmDe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmWe
        '
        Me.clmWe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        Me.clmWe.DefaultCellStyle = DataGridViewCellStyle25
        Me.clmWe.HeaderText = "We"
        Me.clmWe.Name = "clmWe"
        Me.clmWe.ReadOnly = True
        Me.clmWe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmAe
        '
        Me.clmAe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Control
        Me.clmAe.DefaultCellStyle = DataGridViewCellStyle26
        Me.clmAe.HeaderText = "Ae"
        Me.clmAe.Name = "clmAe"
        Me.clmAe.ReadOnly = True
        Me.clmAe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmTe
        '
        Me.clmTe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.Control
        Me.clmTe.DefaultCellStyle = DataGridViewCellStyle27
        Me.clmTe.HeaderText = "Te"
        Me.clmTe.Name = "clmTe"
        Me.clmTe.ReadOnly = True
        Me.clmTe.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmDan_e
        '
        Me.clmDan_e.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Black
        Me.clmDan_e.DefaultCellStyle = DataGridViewCellStyle16
        Me.clmDan_e.HeaderText = "弾性係数"
        Me.clmDan_e.Name = "clmDan_e"
        Me.clmDan_e.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvFuku
        '
        Me.dgvFuku.AllowUserToAddRows = False
        Me.dgvFuku.AllowUserToDeleteRows = False
        Me.dgvFuku.AllowUserToResizeColumns = False
        Me.dgvFuku.AllowUserToResizeRows = False
        Me.dgvFuku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvFuku.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvFuku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.dgvFuku.ColumnHeadersHeight = 15
        Me.dgvFuku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvFuku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmDf, Me.clmWf, Me.clmAf, Me.clmTf, Me.clmDan_f})
        Me.dgvFuku.EnableHeadersVisualStyles = False
        Me.dgvFuku.EnterFocus = junkan.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvFuku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvFuku.Location = New System.Drawing.Point(12, 116)
        Me.dgvFuku.MultiSelect = False
        Me.dgvFuku.Name = "dgvFuku"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvFuku.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.dgvFuku.RowHeadersVisible = False
        Me.dgvFuku.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvFuku.RowTemplate.DividerHeight = 1
        Me.dgvFuku.RowTemplate.Height = 17
        Me.dgvFuku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvFuku.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvFuku.Size = New System.Drawing.Size(297, 31)
        Me.dgvFuku.TabIndex = 3
        '
        'clmDf
        '
        Me.clmDf.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        Me.clmDf.DefaultCellStyle = DataGridViewCellStyle18
        Me.clmDf.HeaderText = "Df"
        Me.clmDf.Name = "clmDf"
        Me.clmDf.ReadOnly = True
        Me.clmDf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmWf
        '
        Me.clmWf.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        Me.clmWf.DefaultCellStyle = DataGridViewCellStyle19
        Me.clmWf.HeaderText = "Wf"
        Me.clmWf.Name = "clmWf"
        Me.clmWf.ReadOnly = True
        Me.clmWf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmAf
        '
        Me.clmAf.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.Control
        Me.clmAf.DefaultCellStyle = DataGridViewCellStyle20
        Me.clmAf.HeaderText = "Af"
        Me.clmAf.Name = "clmAf"
        Me.clmAf.ReadOnly = True
        Me.clmAf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmTf
        '
        Me.clmTf.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        Me.clmTf.DefaultCellStyle = DataGridViewCellStyle21
        Me.clmTf.HeaderText = "Tf"
        Me.clmTf.Name = "clmTf"
        Me.clmTf.ReadOnly = True
        Me.clmTf.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmDan_f
        '
        Me.clmDan_f.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.Black
        Me.clmDan_f.DefaultCellStyle = DataGridViewCellStyle22
        Me.clmDan_f.HeaderText = "弾性係数"
        Me.clmDan_f.Name = "clmDan_f"
        Me.clmDan_f.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dgvSyu
        '
        Me.dgvSyu.AllowUserToAddRows = False
        Me.dgvSyu.AllowUserToDeleteRows = False
        Me.dgvSyu.AllowUserToResizeColumns = False
        Me.dgvSyu.AllowUserToResizeRows = False
        Me.dgvSyu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSyu.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSyu.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvSyu.ColumnHeadersHeight = 15
        Me.dgvSyu.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvSyu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmDs, Me.clmWs, Me.clmAs, Me.clmTs, Me.clmDan_s})
        Me.dgvSyu.EnableHeadersVisualStyles = False
        Me.dgvSyu.EnterFocus = junkan.DataGridView_Cust.EnterMode_Type.LeftRight
        Me.dgvSyu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dgvSyu.Location = New System.Drawing.Point(12, 48)
        Me.dgvSyu.MultiSelect = False
        Me.dgvSyu.Name = "dgvSyu"
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvSyu.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dgvSyu.RowHeadersVisible = False
        Me.dgvSyu.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvSyu.RowTemplate.DividerHeight = 1
        Me.dgvSyu.RowTemplate.Height = 17
        Me.dgvSyu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgvSyu.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvSyu.Size = New System.Drawing.Size(297, 31)
        Me.dgvSyu.TabIndex = 1
        '
        'clmDs
        '
        Me.clmDs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        Me.clmDs.DefaultCellStyle = DataGridViewCellStyle3
        Me.clmDs.HeaderText = "Ds"
        Me.clmDs.Name = "clmDs"
        Me.clmDs.ReadOnly = True
        Me.clmDs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmWs
        '
        Me.clmWs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        Me.clmWs.DefaultCellStyle = DataGridViewCellStyle4
        Me.clmWs.HeaderText = "Ws"
        Me.clmWs.Name = "clmWs"
        Me.clmWs.ReadOnly = True
        Me.clmWs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmAs
        '
        Me.clmAs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        Me.clmAs.DefaultCellStyle = DataGridViewCellStyle5
        Me.clmAs.HeaderText = "As"
        Me.clmAs.Name = "clmAs"
        Me.clmAs.ReadOnly = True
        Me.clmAs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmTs
        '
        Me.clmTs.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.Control
        Me.clmTs.DefaultCellStyle = DataGridViewCellStyle29
        Me.clmTs.HeaderText = "Ts"
        Me.clmTs.Name = "clmTs"
        Me.clmTs.ReadOnly = True
        Me.clmTs.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmDan_s
        '
        Me.clmDan_s.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.Color.Black
        Me.clmDan_s.DefaultCellStyle = DataGridViewCellStyle30
        Me.clmDan_s.HeaderText = "弾性係数"
        Me.clmDan_s.Name = "clmDan_s"
        Me.clmDan_s.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'cmbHiki
        '
        Me.cmbHiki.ContextMenuStrip = Me.ContextMenuStrip1
        Me.cmbHiki.FormattingEnabled = True
        Me.cmbHiki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHiki.Location = New System.Drawing.Point(97, 159)
        Me.cmbHiki.Name = "cmbHiki"
        Me.cmbHiki.Size = New System.Drawing.Size(212, 20)
        Me.cmbHiki.TabIndex = 4
        '
        'cmbFuku
        '
        Me.cmbFuku.ContextMenuStrip = Me.ContextMenuStrip1
        Me.cmbFuku.FormattingEnabled = True
        Me.cmbFuku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbFuku.Location = New System.Drawing.Point(97, 85)
        Me.cmbFuku.Name = "cmbFuku"
        Me.cmbFuku.Size = New System.Drawing.Size(212, 20)
        Me.cmbFuku.TabIndex = 2
        '
        'cmbSyu
        '
        Me.cmbSyu.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSyu.ContextMenuStrip = Me.ContextMenuStrip1
        Me.cmbSyu.FormattingEnabled = True
        Me.cmbSyu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbSyu.Location = New System.Drawing.Point(97, 18)
        Me.cmbSyu.Name = "cmbSyu"
        Me.cmbSyu.Size = New System.Drawing.Size(215, 20)
        Me.cmbSyu.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "曳　索・・・・"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "復　索・・・・"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 12)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "主　索・・・・"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(10, 19)
        Label7.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(167, 24)
        Label7.TabIndex = 31
        Label7.Text = "中央垂下比  S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(弛度/径間　通常0.03～0.05)"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(10, 167)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(155, 24)
        Label11.TabIndex = 31
        Label11.Text = "補正温度差  t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(作業時温度 - 架設時温度)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(10, 204)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(107, 24)
        Label13.TabIndex = 31
        Label13.Text = "索道の運転速度  v" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(60～200m/min)"
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(318, 93)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(233, 24)
        Label16.TabIndex = 32
        Label16.Text = "張力補正高低差  ht" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(最大径間低支持点から終点までの高低差)"
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(318, 130)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(167, 24)
        Label17.TabIndex = 32
        Label17.Text = "積荷による支持点変位量  ⊿ℓ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(径間減少量)"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(318, 204)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(185, 24)
        Label20.TabIndex = 32
        Label20.Text = "駆動装置の効率  η" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(機械式80～85%・油圧式65～75%)"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(318, 19)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(125, 24)
        Label8.TabIndex = 31
        Label8.Text = "運搬物重量  P1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(単荷重運搬時主索側)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(9, 56)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(125, 24)
        Label9.TabIndex = 31
        Label9.Text = "空搬器重量  Ph1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(単荷重運搬時復索側)"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(318, 56)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(125, 24)
        Label10.TabIndex = 31
        Label10.Text = "運搬物重量  P2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(多荷重運搬時主索側)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(10, 93)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(125, 24)
        Label12.TabIndex = 31
        Label12.Text = "空搬器重量  Ph2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(多荷重運搬時復索側)"
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(10, 133)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(89, 12)
        Label14.TabIndex = 31
        Label14.Text = "搬器の間隔  ℓ'"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(318, 173)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(101, 12)
        Label15.TabIndex = 32
        Label15.Text = "搬器受風面積  Ah"
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Me.Label35)
        GroupBox6.Controls.Add(Me.Label33)
        GroupBox6.Controls.Add(Me.Label34)
        GroupBox6.Controls.Add(Me.Label31)
        GroupBox6.Controls.Add(Me.Label28)
        GroupBox6.Controls.Add(Me.Label26)
        GroupBox6.Controls.Add(Me.Label29)
        GroupBox6.Controls.Add(Me.Label27)
        GroupBox6.Controls.Add(Me.Label32)
        GroupBox6.Controls.Add(Me.Label30)
        GroupBox6.Controls.Add(Me.Label25)
        GroupBox6.Controls.Add(Me.Label24)
        GroupBox6.Controls.Add(Me.Label23)
        GroupBox6.Controls.Add(Me.txtEta)
        GroupBox6.Controls.Add(Me.txtv)
        GroupBox6.Controls.Add(Me.txtt)
        GroupBox6.Controls.Add(Me.txtAh)
        GroupBox6.Controls.Add(Me.txtL0)
        GroupBox6.Controls.Add(Me.txtht)
        GroupBox6.Controls.Add(Me.txtP2)
        GroupBox6.Controls.Add(Me.txtP1)
        GroupBox6.Controls.Add(Me.txtLd)
        GroupBox6.Controls.Add(Me.txtPh2)
        GroupBox6.Controls.Add(Me.txtPh1)
        GroupBox6.Controls.Add(Me.txtS)
        GroupBox6.Controls.Add(Label20)
        GroupBox6.Controls.Add(Label15)
        GroupBox6.Controls.Add(Label17)
        GroupBox6.Controls.Add(Label16)
        GroupBox6.Controls.Add(Label13)
        GroupBox6.Controls.Add(Label11)
        GroupBox6.Controls.Add(Label14)
        GroupBox6.Controls.Add(Label12)
        GroupBox6.Controls.Add(Label9)
        GroupBox6.Controls.Add(Label10)
        GroupBox6.Controls.Add(Label8)
        GroupBox6.Controls.Add(Label7)
        GroupBox6.Location = New System.Drawing.Point(295, 314)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New System.Drawing.Size(650, 240)
        GroupBox6.TabIndex = 6
        GroupBox6.TabStop = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(482, 133)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(9, 8)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(616, 173)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(29, 12)
        Me.Label33.TabIndex = 33
        Me.Label33.Text = "[㎡]"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(616, 210)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 12)
        Me.Label34.TabIndex = 33
        Me.Label34.Text = "[%]"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(616, 136)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(23, 12)
        Me.Label31.TabIndex = 33
        Me.Label31.Text = "[m]"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(616, 99)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(23, 12)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "[m]"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(616, 67)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(0, 12)
        Me.Label26.TabIndex = 33
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(616, 62)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 12)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = "[kg]"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(616, 25)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(29, 12)
        Me.Label27.TabIndex = 33
        Me.Label27.Text = "[kg]"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(256, 173)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(29, 12)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "[℃]"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(256, 136)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(23, 12)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "[m]"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(256, 99)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(29, 12)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "[kg]"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(256, 62)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "[kg]"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(256, 210)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 12)
        Me.Label23.TabIndex = 33
        Me.Label23.Text = "[m/min]"
        '
        'txtEta
        '
        Me.txtEta.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEta.Location = New System.Drawing.Point(560, 207)
        Me.txtEta.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtEta.Name = "txtEta"
        Me.txtEta.Size = New System.Drawing.Size(50, 19)
        Me.txtEta.TabIndex = 11
        Me.txtEta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtv
        '
        Me.txtv.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtv.Location = New System.Drawing.Point(200, 207)
        Me.txtv.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtv.Name = "txtv"
        Me.txtv.Size = New System.Drawing.Size(50, 19)
        Me.txtv.TabIndex = 10
        Me.txtv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtt
        '
        Me.txtt.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtt.Location = New System.Drawing.Point(200, 170)
        Me.txtt.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtt.Name = "txtt"
        Me.txtt.Size = New System.Drawing.Size(50, 19)
        Me.txtt.TabIndex = 8
        Me.txtt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAh
        '
        Me.txtAh.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAh.Location = New System.Drawing.Point(560, 170)
        Me.txtAh.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtAh.Name = "txtAh"
        Me.txtAh.Size = New System.Drawing.Size(50, 19)
        Me.txtAh.TabIndex = 9
        Me.txtAh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtL0
        '
        Me.txtL0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtL0.Location = New System.Drawing.Point(560, 133)
        Me.txtL0.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtL0.Name = "txtL0"
        Me.txtL0.Size = New System.Drawing.Size(50, 19)
        Me.txtL0.TabIndex = 7
        Me.txtL0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtht
        '
        Me.txtht.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtht.Location = New System.Drawing.Point(560, 96)
        Me.txtht.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtht.Name = "txtht"
        Me.txtht.Size = New System.Drawing.Size(50, 19)
        Me.txtht.TabIndex = 5
        Me.txtht.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP2
        '
        Me.txtP2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP2.Location = New System.Drawing.Point(560, 59)
        Me.txtP2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(50, 19)
        Me.txtP2.TabIndex = 3
        Me.txtP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtP1
        '
        Me.txtP1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtP1.Location = New System.Drawing.Point(560, 22)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(50, 19)
        Me.txtP1.TabIndex = 1
        Me.txtP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLd
        '
        Me.txtLd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtLd.Location = New System.Drawing.Point(200, 133)
        Me.txtLd.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtLd.Name = "txtLd"
        Me.txtLd.Size = New System.Drawing.Size(50, 19)
        Me.txtLd.TabIndex = 6
        Me.txtLd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPh2
        '
        Me.txtPh2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPh2.Location = New System.Drawing.Point(200, 96)
        Me.txtPh2.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtPh2.Name = "txtPh2"
        Me.txtPh2.Size = New System.Drawing.Size(50, 19)
        Me.txtPh2.TabIndex = 4
        Me.txtPh2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPh1
        '
        Me.txtPh1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPh1.Location = New System.Drawing.Point(200, 59)
        Me.txtPh1.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.txtPh1.Name = "txtPh1"
        Me.txtPh1.Size = New System.Drawing.Size(50, 19)
        Me.txtPh1.TabIndex = 2
        Me.txtPh1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS
        '
        Me.txtS.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS.Location = New System.Drawing.Point(200, 22)
        Me.txtS.Name = "txtS"
        Me.txtS.Size = New System.Drawing.Size(50, 19)
        Me.txtS.TabIndex = 0
        Me.txtS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox7
        '
        GroupBox7.Controls.Add(Label21)
        GroupBox7.Controls.Add(Label19)
        GroupBox7.Controls.Add(Label18)
        GroupBox7.Controls.Add(Me.txtEiSF)
        GroupBox7.Controls.Add(Me.txtFukuSF)
        GroupBox7.Controls.Add(Me.txtSyuSF)
        GroupBox7.Location = New System.Drawing.Point(621, 184)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New System.Drawing.Size(324, 124)
        GroupBox7.TabIndex = 5
        GroupBox7.TabStop = False
        GroupBox7.Text = "安全率"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(11, 95)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(77, 12)
        Label21.TabIndex = 5
        Label21.Text = "曳索の安全率"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Location = New System.Drawing.Point(11, 60)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(77, 12)
        Label19.TabIndex = 4
        Label19.Text = "復索の安全率"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Location = New System.Drawing.Point(11, 28)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(77, 12)
        Label18.TabIndex = 3
        Label18.Text = "主索の安全率"
        '
        'txtEiSF
        '
        Me.txtEiSF.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEiSF.Location = New System.Drawing.Point(234, 92)
        Me.txtEiSF.Name = "txtEiSF"
        Me.txtEiSF.Size = New System.Drawing.Size(50, 19)
        Me.txtEiSF.TabIndex = 2
        Me.txtEiSF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFukuSF
        '
        Me.txtFukuSF.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFukuSF.Location = New System.Drawing.Point(234, 57)
        Me.txtFukuSF.Name = "txtFukuSF"
        Me.txtFukuSF.Size = New System.Drawing.Size(50, 19)
        Me.txtFukuSF.TabIndex = 1
        Me.txtFukuSF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSyuSF
        '
        Me.txtSyuSF.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSyuSF.Location = New System.Drawing.Point(234, 21)
        Me.txtSyuSF.Name = "txtSyuSF"
        Me.txtSyuSF.Size = New System.Drawing.Size(50, 19)
        Me.txtSyuSF.TabIndex = 0
        Me.txtSyuSF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox8
        '
        GroupBox8.Controls.Add(Me.rtxtMsg)
        GroupBox8.Location = New System.Drawing.Point(620, 27)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New System.Drawing.Size(324, 151)
        GroupBox8.TabIndex = 9
        GroupBox8.TabStop = False
        GroupBox8.Text = "メッセージ"
        '
        'rtxtMsg
        '
        Me.rtxtMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMsg.Location = New System.Drawing.Point(6, 17)
        Me.rtxtMsg.Name = "rtxtMsg"
        Me.rtxtMsg.ReadOnly = True
        Me.rtxtMsg.Size = New System.Drawing.Size(308, 128)
        Me.rtxtMsg.TabIndex = 34
        Me.rtxtMsg.Text = ""
        '
        'grpUnit
        '
        Me.grpUnit.Controls.Add(Me.rdoSI)
        Me.grpUnit.Controls.Add(Me.rdoTALNENIX)
        Me.grpUnit.Location = New System.Drawing.Point(294, 27)
        Me.grpUnit.Name = "grpUnit"
        Me.grpUnit.Size = New System.Drawing.Size(320, 44)
        Me.grpUnit.TabIndex = 8
        Me.grpUnit.TabStop = False
        Me.grpUnit.Text = "入力単位の切替"
        '
        'rdoSI
        '
        Me.rdoSI.AutoSize = True
        Me.rdoSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoSI.Location = New System.Drawing.Point(35, 16)
        Me.rdoSI.Name = "rdoSI"
        Me.rdoSI.Size = New System.Drawing.Size(113, 16)
        Me.rdoSI.TabIndex = 1
        Me.rdoSI.Text = "SI単位系 [ kN ]"
        Me.rdoSI.UseVisualStyleBackColor = True
        '
        'rdoTALNENIX
        '
        Me.rdoTALNENIX.AutoSize = True
        Me.rdoTALNENIX.ForeColor = System.Drawing.Color.Blue
        Me.rdoTALNENIX.Location = New System.Drawing.Point(170, 16)
        Me.rdoTALNENIX.Name = "rdoTALNENIX"
        Me.rdoTALNENIX.Size = New System.Drawing.Size(125, 16)
        Me.rdoTALNENIX.TabIndex = 0
        Me.rdoTALNENIX.Text = "CGS単位系 [ kgf ]"
        Me.rdoTALNENIX.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(957, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msStartCalc, Me.toolStripSeparator2, Me.msEnd})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'msStartCalc
        '
        Me.msStartCalc.Name = "msStartCalc"
        Me.msStartCalc.Size = New System.Drawing.Size(118, 22)
        Me.msStartCalc.Text = "計算開始"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(115, 6)
        '
        'msEnd
        '
        Me.msEnd.Name = "msEnd"
        Me.msEnd.Size = New System.Drawing.Size(118, 22)
        Me.msEnd.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msAllClear, Me.toolStripSeparator3, Me.mmsCut, Me.msCopy, Me.msPaste})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'msAllClear
        '
        Me.msAllClear.Name = "msAllClear"
        Me.msAllClear.Size = New System.Drawing.Size(170, 22)
        Me.msAllClear.Text = "全ての入力値をクリア"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'mmsCut
        '
        Me.mmsCut.Image = CType(resources.GetObject("mmsCut.Image"), System.Drawing.Image)
        Me.mmsCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mmsCut.Name = "mmsCut"
        Me.mmsCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mmsCut.Size = New System.Drawing.Size(170, 22)
        Me.mmsCut.Text = "切り取り(&T)"
        '
        'msCopy
        '
        Me.msCopy.Image = CType(resources.GetObject("msCopy.Image"), System.Drawing.Image)
        Me.msCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.msCopy.Name = "msCopy"
        Me.msCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.msCopy.Size = New System.Drawing.Size(170, 22)
        Me.msCopy.Text = "コピー(&C)"
        '
        'msPaste
        '
        Me.msPaste.Image = CType(resources.GetObject("msPaste.Image"), System.Drawing.Image)
        Me.msPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.msPaste.Name = "msPaste"
        Me.msPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.msPaste.Size = New System.Drawing.Size(170, 22)
        Me.msPaste.Text = "貼り付け(&P)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msUnitChange, Me.ToolStripSeparator4, Me.msCaluclator, Me.ToolStripSeparator1, Me.msWireMente, Me.msSaveAppSetting, Me.msAutoSave})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'msUnitChange
        '
        Me.msUnitChange.Name = "msUnitChange"
        Me.msUnitChange.Size = New System.Drawing.Size(214, 22)
        Me.msUnitChange.Text = "？？？？に切り替え"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(211, 6)
        '
        'msCaluclator
        '
        Me.msCaluclator.Name = "msCaluclator"
        Me.msCaluclator.Size = New System.Drawing.Size(214, 22)
        Me.msCaluclator.Text = "単位変換電卓"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(211, 6)
        '
        'msWireMente
        '
        Me.msWireMente.Name = "msWireMente"
        Me.msWireMente.Size = New System.Drawing.Size(214, 22)
        Me.msWireMente.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'msSaveAppSetting
        '
        Me.msSaveAppSetting.Name = "msSaveAppSetting"
        Me.msSaveAppSetting.Size = New System.Drawing.Size(214, 22)
        Me.msSaveAppSetting.Text = "設定の保存"
        '
        'msAutoSave
        '
        Me.msAutoSave.CheckOnClick = True
        Me.msAutoSave.Name = "msAutoSave"
        Me.msAutoSave.Size = New System.Drawing.Size(214, 22)
        Me.msAutoSave.Text = "設定の自動保存"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'msVersion
        '
        Me.msVersion.Name = "msVersion"
        Me.msVersion.Size = New System.Drawing.Size(161, 22)
        Me.msVersion.Text = "バージョン情報(&A)..."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(296, 560)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 38)
        Me.Button2.TabIndex = 36
        Me.Button2.Text = "デバッグ用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入力値を保存"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Label22
        '
        Me.Label22.AllowDrop = True
        Me.Label22.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Label22.Location = New System.Drawing.Point(388, 560)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(105, 38)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "デバッグ用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ここにD&&D"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(499, 560)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 38)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "デバッグ用 印刷"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'btnMeinMenu
        '
        Me.btnMeinMenu.Location = New System.Drawing.Point(244, 10)
        Me.btnMeinMenu.Name = "btnMeinMenu"
        Me.btnMeinMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMeinMenu.TabIndex = 2
        Me.btnMeinMenu.TabStop = False
        Me.btnMeinMenu.Text = "メインメニューへ"
        Me.btnMeinMenu.UseVisualStyleBackColor = True
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(125, 10)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(113, 25)
        Me.btnCalc.TabIndex = 0
        Me.btnCalc.Text = "計算"
        Me.btnCalc.UseVisualStyleBackColor = True
        '
        'btnRet
        '
        Me.btnRet.Location = New System.Drawing.Point(6, 10)
        Me.btnRet.Name = "btnRet"
        Me.btnRet.Size = New System.Drawing.Size(113, 25)
        Me.btnRet.TabIndex = 1
        Me.btnRet.TabStop = False
        Me.btnRet.Text = "<< 前へ"
        Me.btnRet.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnRet)
        Me.GroupBox9.Controls.Add(Me.btnCalc)
        Me.GroupBox9.Controls.Add(Me.btnMeinMenu)
        Me.GroupBox9.Location = New System.Drawing.Point(579, 560)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(366, 41)
        Me.GroupBox9.TabIndex = 7
        Me.GroupBox9.TabStop = False
        '
        'RikakuMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(957, 607)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(GroupBox8)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(GroupBox7)
        Me.Controls.Add(GroupBox6)
        Me.Controls.Add(Me.grpUnit)
        Me.Controls.Add(GroupBox4)
        Me.Controls.Add(GroupBox3)
        Me.Controls.Add(GroupBox2)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "RikakuMain"
        Me.Text = "循環式索道設計計算(ワイヤ及び離隔検討入力)"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(Me.dgvJyudan, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(Me.dgvRikaku, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        CType(Me.dgvEi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFuku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSyu, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox8.ResumeLayout(False)
        Me.grpUnit.ResumeLayout(False)
        Me.grpUnit.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
