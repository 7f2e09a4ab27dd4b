<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RikakuResult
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim gbRst1 As System.Windows.Forms.GroupBox
        Dim gbRst2 As System.Windows.Forms.GroupBox
        Dim gbRst4 As System.Windows.Forms.GroupBox
        Dim gbRiki2 As System.Windows.Forms.GroupBox
        Dim gbRst5 As System.Windows.Forms.GroupBox
        Dim gbJitsu As System.Windows.Forms.GroupBox
        Dim gbRst3 As System.Windows.Forms.GroupBox
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label51 As System.Windows.Forms.Label
        Dim Label52 As System.Windows.Forms.Label
        Dim Label53 As System.Windows.Forms.Label
        Dim Label54 As System.Windows.Forms.Label
        Dim Label55 As System.Windows.Forms.Label
        Dim Label56 As System.Windows.Forms.Label
        Dim Label58 As System.Windows.Forms.Label
        Dim Label59 As System.Windows.Forms.Label
        Dim Label60 As System.Windows.Forms.Label
        Dim Label61 As System.Windows.Forms.Label
        Dim Label62 As System.Windows.Forms.Label
        Dim Label63 As System.Windows.Forms.Label
        Dim Label80 As System.Windows.Forms.Label
        Dim Label81 As System.Windows.Forms.Label
        Dim Label82 As System.Windows.Forms.Label
        Dim Label83 As System.Windows.Forms.Label
        Dim Label84 As System.Windows.Forms.Label
        Dim Label85 As System.Windows.Forms.Label
        Dim Label86 As System.Windows.Forms.Label
        Dim Label87 As System.Windows.Forms.Label
        Dim Label88 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RikakuResult))
        Me.rdoSI = New System.Windows.Forms.RadioButton()
        Me.rdoTALNENIX = New System.Windows.Forms.RadioButton()
        Me.lblTeimax = New System.Windows.Forms.Label()
        Me.lblSF3e = New System.Windows.Forms.Label()
        Me.lblEiSF2 = New System.Windows.Forms.Label()
        Me.lblEiSF1 = New System.Windows.Forms.Label()
        Me.lblSF2e = New System.Windows.Forms.Label()
        Me.lblTe1max = New System.Windows.Forms.Label()
        Me.lblTe = New System.Windows.Forms.Label()
        Me.lblTani9 = New System.Windows.Forms.Label()
        Me.lblTani8 = New System.Windows.Forms.Label()
        Me.lblTani7 = New System.Windows.Forms.Label()
        Me.lblTfimax = New System.Windows.Forms.Label()
        Me.lblSF3f = New System.Windows.Forms.Label()
        Me.lblFukuSF2 = New System.Windows.Forms.Label()
        Me.lblFukuSF1 = New System.Windows.Forms.Label()
        Me.lblSF2f = New System.Windows.Forms.Label()
        Me.lblTf1max = New System.Windows.Forms.Label()
        Me.lblTf = New System.Windows.Forms.Label()
        Me.lblTani6 = New System.Windows.Forms.Label()
        Me.lblTani5 = New System.Windows.Forms.Label()
        Me.lblTani4 = New System.Windows.Forms.Label()
        Me.lblTsimax = New System.Windows.Forms.Label()
        Me.lblSF3s = New System.Windows.Forms.Label()
        Me.lblSyuSF2 = New System.Windows.Forms.Label()
        Me.lblSyuSF1 = New System.Windows.Forms.Label()
        Me.lblSF2s = New System.Windows.Forms.Label()
        Me.lblTs1max = New System.Windows.Forms.Label()
        Me.lblTs = New System.Windows.Forms.Label()
        Me.lblTani2 = New System.Windows.Forms.Label()
        Me.lblTani3 = New System.Windows.Forms.Label()
        Me.lblTani1 = New System.Windows.Forms.Label()
        Me.dgvRikaku = New junkan.DataGridView_Cust()
        Me.clmNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmK2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmLS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmFX2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmFF2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmFF3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clmC1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnTouroku = New System.Windows.Forms.Button()
        Me.btnMainMenu = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        gbRst1 = New System.Windows.Forms.GroupBox()
        gbRst2 = New System.Windows.Forms.GroupBox()
        gbRst4 = New System.Windows.Forms.GroupBox()
        gbRiki2 = New System.Windows.Forms.GroupBox()
        gbRst5 = New System.Windows.Forms.GroupBox()
        gbJitsu = New System.Windows.Forms.GroupBox()
        gbRst3 = New System.Windows.Forms.GroupBox()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label51 = New System.Windows.Forms.Label()
        Label52 = New System.Windows.Forms.Label()
        Label53 = New System.Windows.Forms.Label()
        Label54 = New System.Windows.Forms.Label()
        Label55 = New System.Windows.Forms.Label()
        Label56 = New System.Windows.Forms.Label()
        Label58 = New System.Windows.Forms.Label()
        Label59 = New System.Windows.Forms.Label()
        Label60 = New System.Windows.Forms.Label()
        Label61 = New System.Windows.Forms.Label()
        Label62 = New System.Windows.Forms.Label()
        Label63 = New System.Windows.Forms.Label()
        Label80 = New System.Windows.Forms.Label()
        Label81 = New System.Windows.Forms.Label()
        Label82 = New System.Windows.Forms.Label()
        Label83 = New System.Windows.Forms.Label()
        Label84 = New System.Windows.Forms.Label()
        Label85 = New System.Windows.Forms.Label()
        Label86 = New System.Windows.Forms.Label()
        Label87 = New System.Windows.Forms.Label()
        Label88 = New System.Windows.Forms.Label()
        gbRst1.SuspendLayout()
        gbRst2.SuspendLayout()
        gbRst4.SuspendLayout()
        gbRiki2.SuspendLayout()
        gbRst5.SuspendLayout()
        CType(Me.dgvRikaku, System.ComponentModel.ISupportInitialize).BeginInit()
        gbJitsu.SuspendLayout()
        gbRst3.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbRst1
        '
        gbRst1.Controls.Add(Me.rdoSI)
        gbRst1.Controls.Add(Me.rdoTALNENIX)
        gbRst1.Location = New System.Drawing.Point(12, 12)
        gbRst1.Name = "GroupBox5"
        gbRst1.Size = New System.Drawing.Size(320, 44)
        gbRst1.TabIndex = 4
        gbRst1.TabStop = False
        gbRst1.Text = "表示(印刷）単位の切替"
        '
        'rdoSI
        '
        Me.rdoSI.AutoSize = True
        Me.rdoSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoSI.Location = New System.Drawing.Point(35, 16)
        Me.rdoSI.Name = "rdoSI"
        Me.rdoSI.Size = New System.Drawing.Size(113, 16)
        Me.rdoSI.TabIndex = 1
        Me.rdoSI.TabStop = True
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
        Me.rdoTALNENIX.TabStop = True
        Me.rdoTALNENIX.Text = "CGS単位系 [ kgf ]"
        Me.rdoTALNENIX.UseVisualStyleBackColor = True
        '
        'gbRst2
        '
        gbRst2.Controls.Add(gbRst5)
        gbRst2.Controls.Add(gbJitsu)
        gbRst2.Controls.Add(gbRiki2)
        gbRst2.Location = New System.Drawing.Point(12, 62)
        gbRst2.Name = "GroupBox1"
        gbRst2.Size = New System.Drawing.Size(719, 390)
        gbRst2.TabIndex = 5
        gbRst2.TabStop = False
        gbRst2.Text = "全索の強度検討結果"
        '
        'gbRst5
        '
        gbRst5.Controls.Add(Me.lblTeimax)
        gbRst5.Controls.Add(Me.lblSF3e)
        gbRst5.Controls.Add(Me.lblEiSF2)
        gbRst5.Controls.Add(Me.lblEiSF1)
        gbRst5.Controls.Add(Me.lblSF2e)
        gbRst5.Controls.Add(Me.lblTe1max)
        gbRst5.Controls.Add(Label87)
        gbRst5.Controls.Add(Me.lblTe)
        gbRst5.Controls.Add(Me.lblTani9)
        gbRst5.Controls.Add(Me.lblTani8)
        gbRst5.Controls.Add(Me.lblTani7)
        gbRst5.Controls.Add(Label86)
        gbRst5.Controls.Add(Label85)
        gbRst5.Controls.Add(Label84)
        gbRst5.Controls.Add(Label83)
        gbRst5.Controls.Add(Label82)
        gbRst5.Controls.Add(Label81)
        gbRst5.Controls.Add(Label80)
        gbRst5.Controls.Add(Label88)
        gbRst5.Location = New System.Drawing.Point(6, 260)
        gbRst5.Name = "GroupBox4"
        gbRst5.Size = New System.Drawing.Size(707, 115)
        gbRst5.TabIndex = 0
        gbRst5.TabStop = False
        gbRst5.Text = "【曳索】"
        '
        'lblTeimax
        '
        Me.lblTeimax.Location = New System.Drawing.Point(270, 68)
        Me.lblTeimax.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTeimax.Name = "lblTeimax"
        Me.lblTeimax.Size = New System.Drawing.Size(53, 12)
        Me.lblTeimax.TabIndex = 2
        Me.lblTeimax.Text = "00000000"
        Me.lblTeimax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF3e
        '
        Me.lblSF3e.Location = New System.Drawing.Point(347, 90)
        Me.lblSF3e.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF3e.Name = "lblSF3e"
        Me.lblSF3e.Size = New System.Drawing.Size(35, 12)
        Me.lblSF3e.TabIndex = 2
        Me.lblSF3e.Text = "00000"
        Me.lblSF3e.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEiSF2
        '
        Me.lblEiSF2.Location = New System.Drawing.Point(425, 90)
        Me.lblEiSF2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblEiSF2.Name = "lblEiSF2"
        Me.lblEiSF2.Size = New System.Drawing.Size(35, 12)
        Me.lblEiSF2.TabIndex = 2
        Me.lblEiSF2.Text = "00000"
        Me.lblEiSF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblEiSF1
        '
        Me.lblEiSF1.Location = New System.Drawing.Point(425, 46)
        Me.lblEiSF1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblEiSF1.Name = "lblEiSF1"
        Me.lblEiSF1.Size = New System.Drawing.Size(35, 12)
        Me.lblEiSF1.TabIndex = 2
        Me.lblEiSF1.Text = "00000"
        Me.lblEiSF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF2e
        '
        Me.lblSF2e.Location = New System.Drawing.Point(347, 46)
        Me.lblSF2e.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF2e.Name = "lblSF2e"
        Me.lblSF2e.Size = New System.Drawing.Size(35, 12)
        Me.lblSF2e.TabIndex = 2
        Me.lblSF2e.Text = "00000"
        Me.lblSF2e.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTe1max
        '
        Me.lblTe1max.Location = New System.Drawing.Point(270, 24)
        Me.lblTe1max.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTe1max.Name = "lblTe1max"
        Me.lblTe1max.Size = New System.Drawing.Size(53, 12)
        Me.lblTe1max.TabIndex = 2
        Me.lblTe1max.Text = "00000000"
        Me.lblTe1max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label87
        '
        Label87.AutoSize = True
        Label87.Location = New System.Drawing.Point(198, 90)
        Label87.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label87.Name = "Label18"
        Label87.Size = New System.Drawing.Size(143, 12)
        Label87.TabIndex = 0
        Label87.Text = "∴Ts/Teimax ( =sf8 ) = "
        '
        'lblTe
        '
        Me.lblTe.Location = New System.Drawing.Point(548, 24)
        Me.lblTe.Name = "lblTe"
        Me.lblTe.Size = New System.Drawing.Size(53, 12)
        Me.lblTe.TabIndex = 2
        Me.lblTe.Text = "00000000"
        Me.lblTe.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTani9
        '
        Me.lblTani9.AutoSize = True
        Me.lblTani9.Location = New System.Drawing.Point(343, 68)
        Me.lblTani9.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani9.Name = "lblTani9"
        Me.lblTani9.Size = New System.Drawing.Size(29, 12)
        Me.lblTani9.TabIndex = 1
        Me.lblTani9.Text = "単位"
        '
        'lblTani8
        '
        Me.lblTani8.AutoSize = True
        Me.lblTani8.Location = New System.Drawing.Point(614, 24)
        Me.lblTani8.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblTani8.Name = "lblTani8"
        Me.lblTani8.Size = New System.Drawing.Size(29, 12)
        Me.lblTani8.TabIndex = 1
        Me.lblTani8.Text = "単位"
        '
        'lblTani7
        '
        Me.lblTani7.AutoSize = True
        Me.lblTani7.Location = New System.Drawing.Point(343, 24)
        Me.lblTani7.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani7.Name = "lblTani7"
        Me.lblTani7.Size = New System.Drawing.Size(29, 12)
        Me.lblTani7.TabIndex = 1
        Me.lblTani7.Text = "単位"
        '
        'Label86
        '
        Label86.AutoSize = True
        Label86.Location = New System.Drawing.Point(473, 90)
        Label86.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label86.Name = "Label19"
        Label86.Size = New System.Drawing.Size(35, 12)
        Label86.TabIndex = 0
        Label86.Text = "～ OK"
        '
        'Label85
        '
        Label85.AutoSize = True
        Label85.Location = New System.Drawing.Point(473, 46)
        Label85.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label85.Name = "Label20"
        Label85.Size = New System.Drawing.Size(35, 12)
        Label85.TabIndex = 0
        Label85.Text = "～ OK"
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(395, 90)
        Label84.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label84.Name = "Label27"
        Label84.Size = New System.Drawing.Size(17, 12)
        Label84.TabIndex = 0
        Label84.Text = "≧"
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Location = New System.Drawing.Point(395, 46)
        Label83.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label83.Name = "Label26"
        Label83.Size = New System.Drawing.Size(17, 12)
        Label83.TabIndex = 0
        Label83.Text = "≧"
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Location = New System.Drawing.Point(198, 46)
        Label82.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label82.Name = "Label21"
        Label82.Size = New System.Drawing.Size(143, 12)
        Label82.TabIndex = 0
        Label82.Text = "∴Te/Te1max ( =sf7 ) = "
        '
        'Label81
        '
        Label81.AutoSize = True
        Label81.Location = New System.Drawing.Point(63, 68)
        Label81.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label81.Name = "Label22"
        Label81.Size = New System.Drawing.Size(197, 12)
        Label81.TabIndex = 0
        Label81.Text = "多荷重運搬時最大張力 (Teimax)  ="
        '
        'Label80
        '
        Label80.AutoSize = True
        Label80.Location = New System.Drawing.Point(406, 24)
        Label80.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label80.Name = "Label23"
        Label80.Size = New System.Drawing.Size(125, 12)
        Label80.TabIndex = 0
        Label80.Text = "曳索切断荷重 (Te)  ="
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Location = New System.Drawing.Point(63, 24)
        Label88.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label88.Name = "Label24"
        Label88.Size = New System.Drawing.Size(197, 12)
        Label88.TabIndex = 0
        Label88.Text = "単荷重運搬時最大張力 (Te1max)  ="
        '
        'gbJitsu
        '
        gbJitsu.Controls.Add(Me.lblTfimax)
        gbJitsu.Controls.Add(Me.lblSF3f)
        gbJitsu.Controls.Add(Me.lblFukuSF2)
        gbJitsu.Controls.Add(Me.lblFukuSF1)
        gbJitsu.Controls.Add(Me.lblSF2f)
        gbJitsu.Controls.Add(Me.lblTf1max)
        gbJitsu.Controls.Add(Label10)
        gbJitsu.Controls.Add(Me.lblTf)
        gbJitsu.Controls.Add(Me.lblTani6)
        gbJitsu.Controls.Add(Me.lblTani5)
        gbJitsu.Controls.Add(Me.lblTani4)
        gbJitsu.Controls.Add(Label11)
        gbJitsu.Controls.Add(Label12)
        gbJitsu.Controls.Add(Label51)
        gbJitsu.Controls.Add(Label52)
        gbJitsu.Controls.Add(Label53)
        gbJitsu.Controls.Add(Label54)
        gbJitsu.Controls.Add(Label55)
        gbJitsu.Controls.Add(Label56)
        gbJitsu.Location = New System.Drawing.Point(6, 139)
        gbJitsu.Name = "GroupBox3"
        gbJitsu.Size = New System.Drawing.Size(707, 115)
        gbJitsu.TabIndex = 0
        gbJitsu.TabStop = False
        gbJitsu.Text = "【復索】"
        '
        'lblTfimax
        '
        Me.lblTfimax.Location = New System.Drawing.Point(270, 68)
        Me.lblTfimax.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTfimax.Name = "lblTfimax"
        Me.lblTfimax.Size = New System.Drawing.Size(53, 12)
        Me.lblTfimax.TabIndex = 2
        Me.lblTfimax.Text = "00000000"
        Me.lblTfimax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF3f
        '
        Me.lblSF3f.Location = New System.Drawing.Point(347, 90)
        Me.lblSF3f.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF3f.Name = "lblSF3f"
        Me.lblSF3f.Size = New System.Drawing.Size(35, 12)
        Me.lblSF3f.TabIndex = 2
        Me.lblSF3f.Text = "00000"
        Me.lblSF3f.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFukuSF2
        '
        Me.lblFukuSF2.Location = New System.Drawing.Point(425, 90)
        Me.lblFukuSF2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblFukuSF2.Name = "lblFukuSF2"
        Me.lblFukuSF2.Size = New System.Drawing.Size(35, 12)
        Me.lblFukuSF2.TabIndex = 2
        Me.lblFukuSF2.Text = "00000"
        Me.lblFukuSF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblFukuSF1
        '
        Me.lblFukuSF1.Location = New System.Drawing.Point(425, 46)
        Me.lblFukuSF1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblFukuSF1.Name = "lblFukuSF1"
        Me.lblFukuSF1.Size = New System.Drawing.Size(35, 12)
        Me.lblFukuSF1.TabIndex = 2
        Me.lblFukuSF1.Text = "00000"
        Me.lblFukuSF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF2f
        '
        Me.lblSF2f.Location = New System.Drawing.Point(347, 46)
        Me.lblSF2f.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF2f.Name = "lblSF2f"
        Me.lblSF2f.Size = New System.Drawing.Size(35, 12)
        Me.lblSF2f.TabIndex = 2
        Me.lblSF2f.Text = "00000"
        Me.lblSF2f.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTf1max
        '
        Me.lblTf1max.Location = New System.Drawing.Point(270, 24)
        Me.lblTf1max.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTf1max.Name = "lblTf1max"
        Me.lblTf1max.Size = New System.Drawing.Size(53, 12)
        Me.lblTf1max.TabIndex = 2
        Me.lblTf1max.Text = "00000000"
        Me.lblTf1max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(198, 90)
        Label10.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(143, 12)
        Label10.TabIndex = 0
        Label10.Text = "∴Tf/Tfimax ( =sf6 ) = "
        '
        'lblTf
        '
        Me.lblTf.Location = New System.Drawing.Point(548, 24)
        Me.lblTf.Name = "lblTf"
        Me.lblTf.Size = New System.Drawing.Size(53, 12)
        Me.lblTf.TabIndex = 2
        Me.lblTf.Text = "00000000"
        Me.lblTf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTani6
        '
        Me.lblTani6.AutoSize = True
        Me.lblTani6.Location = New System.Drawing.Point(343, 68)
        Me.lblTani6.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani6.Name = "lblTani6"
        Me.lblTani6.Size = New System.Drawing.Size(29, 12)
        Me.lblTani6.TabIndex = 1
        Me.lblTani6.Text = "単位"
        '
        'lblTani5
        '
        Me.lblTani5.AutoSize = True
        Me.lblTani5.Location = New System.Drawing.Point(614, 24)
        Me.lblTani5.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblTani5.Name = "lblTani5"
        Me.lblTani5.Size = New System.Drawing.Size(29, 12)
        Me.lblTani5.TabIndex = 1
        Me.lblTani5.Text = "単位"
        '
        'lblTani4
        '
        Me.lblTani4.AutoSize = True
        Me.lblTani4.Location = New System.Drawing.Point(343, 24)
        Me.lblTani4.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani4.Name = "lblTani4"
        Me.lblTani4.Size = New System.Drawing.Size(29, 12)
        Me.lblTani4.TabIndex = 1
        Me.lblTani4.Text = "単位"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(473, 90)
        Label11.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(35, 12)
        Label11.TabIndex = 0
        Label11.Text = "～ OK"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(473, 46)
        Label12.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(35, 12)
        Label12.TabIndex = 0
        Label12.Text = "～ OK"
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Location = New System.Drawing.Point(395, 90)
        Label51.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label51.Name = "Label25"
        Label51.Size = New System.Drawing.Size(17, 12)
        Label51.TabIndex = 0
        Label51.Text = "≧"
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Location = New System.Drawing.Point(395, 46)
        Label52.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label52.Name = "Label17"
        Label52.Size = New System.Drawing.Size(17, 12)
        Label52.TabIndex = 0
        Label52.Text = "≧"
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Location = New System.Drawing.Point(198, 46)
        Label53.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label53.Name = "Label13"
        Label53.Size = New System.Drawing.Size(143, 12)
        Label53.TabIndex = 0
        Label53.Text = "∴Tf/Tf1max ( =sf5 ) = "
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Location = New System.Drawing.Point(63, 68)
        Label54.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label54.Name = "Label14"
        Label54.Size = New System.Drawing.Size(197, 12)
        Label54.TabIndex = 0
        Label54.Text = "多荷重運搬時最大張力 (Tfimax)  ="
        '
        'Label55
        '
        Label55.AutoSize = True
        Label55.Location = New System.Drawing.Point(406, 24)
        Label55.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label55.Name = "Label15"
        Label55.Size = New System.Drawing.Size(125, 12)
        Label55.TabIndex = 0
        Label55.Text = "復索切断荷重 (Tf)  ="
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Location = New System.Drawing.Point(63, 24)
        Label56.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label56.Name = "Label16"
        Label56.Size = New System.Drawing.Size(197, 12)
        Label56.TabIndex = 0
        Label56.Text = "単荷重運搬時最大張力 (Tf1max)  ="
        '
        'gbRiki2
        '
        gbRiki2.Controls.Add(Me.lblTsimax)
        gbRiki2.Controls.Add(Me.lblSF3s)
        gbRiki2.Controls.Add(Me.lblSyuSF2)
        gbRiki2.Controls.Add(Me.lblSyuSF1)
        gbRiki2.Controls.Add(Me.lblSF2s)
        gbRiki2.Controls.Add(Me.lblTs1max)
        gbRiki2.Controls.Add(Me.lblTs)
        gbRiki2.Controls.Add(Me.lblTani2)
        gbRiki2.Controls.Add(Me.lblTani3)
        gbRiki2.Controls.Add(Me.lblTani1)
        gbRiki2.Controls.Add(Label7)
        gbRiki2.Controls.Add(Label8)
        gbRiki2.Controls.Add(Label9)
        gbRiki2.Controls.Add(Label58)
        gbRiki2.Controls.Add(Label59)
        gbRiki2.Controls.Add(Label60)
        gbRiki2.Controls.Add(Label61)
        gbRiki2.Controls.Add(Label62)
        gbRiki2.Controls.Add(Label63)
        gbRiki2.Location = New System.Drawing.Point(6, 18)
        gbRiki2.Name = "GroupBox"
        gbRiki2.Size = New System.Drawing.Size(707, 115)
        gbRiki2.TabIndex = 0
        gbRiki2.TabStop = False
        gbRiki2.Text = "【主索】"
        '
        'lblTsimax
        '
        Me.lblTsimax.Location = New System.Drawing.Point(270, 68)
        Me.lblTsimax.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTsimax.Name = "lblTsimax"
        Me.lblTsimax.Size = New System.Drawing.Size(53, 12)
        Me.lblTsimax.TabIndex = 2
        Me.lblTsimax.Text = "00000000"
        Me.lblTsimax.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF3s
        '
        Me.lblSF3s.Location = New System.Drawing.Point(347, 90)
        Me.lblSF3s.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF3s.Name = "lblSF3s"
        Me.lblSF3s.Size = New System.Drawing.Size(35, 12)
        Me.lblSF3s.TabIndex = 2
        Me.lblSF3s.Text = "00000"
        Me.lblSF3s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyuSF2
        '
        Me.lblSyuSF2.Location = New System.Drawing.Point(425, 90)
        Me.lblSyuSF2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblSyuSF2.Name = "lblSyuSF2"
        Me.lblSyuSF2.Size = New System.Drawing.Size(35, 12)
        Me.lblSyuSF2.TabIndex = 2
        Me.lblSyuSF2.Text = "00000"
        Me.lblSyuSF2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSyuSF1
        '
        Me.lblSyuSF1.Location = New System.Drawing.Point(425, 46)
        Me.lblSyuSF1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.lblSyuSF1.Name = "lblSyuSF1"
        Me.lblSyuSF1.Size = New System.Drawing.Size(35, 12)
        Me.lblSyuSF1.TabIndex = 2
        Me.lblSyuSF1.Text = "00000"
        Me.lblSyuSF1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSF2s
        '
        Me.lblSF2s.Location = New System.Drawing.Point(347, 46)
        Me.lblSF2s.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblSF2s.Name = "lblSF2s"
        Me.lblSF2s.Size = New System.Drawing.Size(35, 12)
        Me.lblSF2s.TabIndex = 2
        Me.lblSF2s.Text = "00000"
        Me.lblSF2s.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTs1max
        '
        Me.lblTs1max.Location = New System.Drawing.Point(270, 24)
        Me.lblTs1max.Margin = New System.Windows.Forms.Padding(3, 0, 10, 0)
        Me.lblTs1max.Name = "lblTs1max"
        Me.lblTs1max.Size = New System.Drawing.Size(53, 12)
        Me.lblTs1max.TabIndex = 2
        Me.lblTs1max.Text = "00000000"
        Me.lblTs1max.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTs
        '
        Me.lblTs.Location = New System.Drawing.Point(548, 24)
        Me.lblTs.Name = "lblTs"
        Me.lblTs.Size = New System.Drawing.Size(53, 12)
        Me.lblTs.TabIndex = 2
        Me.lblTs.Text = "00000000"
        Me.lblTs.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Location = New System.Drawing.Point(614, 24)
        Me.lblTani2.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(29, 12)
        Me.lblTani2.TabIndex = 1
        Me.lblTani2.Text = "単位"
        '
        'lblTani3
        '
        Me.lblTani3.AutoSize = True
        Me.lblTani3.Location = New System.Drawing.Point(343, 68)
        Me.lblTani3.Margin = New System.Windows.Forms.Padding(80, 0, 3, 0)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(29, 12)
        Me.lblTani3.TabIndex = 1
        Me.lblTani3.Text = "単位"
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(343, 24)
        Me.lblTani1.Margin = New System.Windows.Forms.Padding(10, 0, 3, 0)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(29, 12)
        Me.lblTani1.TabIndex = 1
        Me.lblTani1.Text = "単位"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(198, 90)
        Label7.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label7.Name = "Label6"
        Label7.Size = New System.Drawing.Size(143, 12)
        Label7.TabIndex = 0
        Label7.Text = "∴Ts/Tsimax ( =sf3 ) = "
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(473, 90)
        Label8.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(35, 12)
        Label8.TabIndex = 0
        Label8.Text = "～ OK"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(63, 24)
        Label9.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label9.Name = "Label1"
        Label9.Size = New System.Drawing.Size(197, 12)
        Label9.TabIndex = 0
        Label9.Text = "単荷重運搬時最大張力 (Ts1max)  ="
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.Location = New System.Drawing.Point(395, 90)
        Label58.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label58.Name = "Label9"
        Label58.Size = New System.Drawing.Size(17, 12)
        Label58.TabIndex = 0
        Label58.Text = "≧"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Location = New System.Drawing.Point(395, 46)
        Label59.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label59.Name = "Label4"
        Label59.Size = New System.Drawing.Size(17, 12)
        Label59.TabIndex = 0
        Label59.Text = "≧"
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Location = New System.Drawing.Point(473, 46)
        Label60.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label60.Name = "Label7"
        Label60.Size = New System.Drawing.Size(35, 12)
        Label60.TabIndex = 0
        Label60.Text = "～ OK"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(198, 46)
        Label61.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label61.Name = "Label5"
        Label61.Size = New System.Drawing.Size(143, 12)
        Label61.TabIndex = 0
        Label61.Text = "∴Ts/Ts1max ( =sf2 ) = "
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Location = New System.Drawing.Point(63, 68)
        Label62.Margin = New System.Windows.Forms.Padding(3, 10, 3, 0)
        Label62.Name = "Label3"
        Label62.Size = New System.Drawing.Size(197, 12)
        Label62.TabIndex = 0
        Label62.Text = "多荷重運搬時最大張力 (Tsimax)  ="
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Location = New System.Drawing.Point(406, 24)
        Label63.Margin = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Label63.Name = "Label2"
        Label63.Size = New System.Drawing.Size(125, 12)
        Label63.TabIndex = 0
        Label63.Text = "主索切断荷重 (Ts)  ="
        '
        'gbRst4
        '
        gbRst4.Controls.Add(Me.dgvRikaku)
        gbRst4.Location = New System.Drawing.Point(12, 458)
        gbRst4.Name = "GroupBox6"
        gbRst4.Size = New System.Drawing.Size(719, 125)
        gbRst4.TabIndex = 7
        gbRst4.TabStop = False
        gbRst4.Text = "障害物との離隔検討結果"
        '
        'dgvRikaku
        '
        Me.dgvRikaku.AllowUserToAddRows = False
        Me.dgvRikaku.AllowUserToDeleteRows = False
        Me.dgvRikaku.AllowUserToResizeColumns = False
        Me.dgvRikaku.AllowUserToResizeRows = False
        Me.dgvRikaku.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvRikaku.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(147, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(249, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRikaku.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvRikaku.ColumnHeadersHeight = 25
        Me.dgvRikaku.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvRikaku.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.clmNo, Me.clmK2, Me.clmLS, Me.clmFX2, Me.clmFF2, Me.clmFF3, Me.clmC1})
        Me.dgvRikaku.EnableHeadersVisualStyles = False
        Me.dgvRikaku.Location = New System.Drawing.Point(6, 18)
        Me.dgvRikaku.Name = "dgvRikaku"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvRikaku.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvRikaku.RowHeadersVisible = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.dgvRikaku.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvRikaku.RowTemplate.Height = 21
        Me.dgvRikaku.Size = New System.Drawing.Size(707, 100)
        Me.dgvRikaku.TabIndex = 0
        '
        'clmNo
        '
        Me.clmNo.HeaderText = "検討径間No"
        Me.clmNo.Name = "clmNo"
        Me.clmNo.ReadOnly = True
        Me.clmNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.clmNo.Width = 70
        '
        'clmK2
        '
        Me.clmK2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmK2.HeaderText = "距離係数"
        Me.clmK2.Name = "clmK2"
        Me.clmK2.ReadOnly = True
        Me.clmK2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmLS
        '
        Me.clmLS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmLS.HeaderText = "水平距離(m)"
        Me.clmLS.Name = "clmLS"
        Me.clmLS.ReadOnly = True
        Me.clmLS.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmFX2
        '
        Me.clmFX2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmFX2.HeaderText = "無負荷弛度(m)"
        Me.clmFX2.Name = "clmFX2"
        Me.clmFX2.ReadOnly = True
        Me.clmFX2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmFF2
        '
        Me.clmFF2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmFF2.HeaderText = "積荷弛度(m)"
        Me.clmFF2.Name = "clmFF2"
        Me.clmFF2.ReadOnly = True
        Me.clmFF2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmFF3
        '
        Me.clmFF3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmFF3.HeaderText = "補正弛度(m)"
        Me.clmFF3.Name = "clmFF3"
        Me.clmFF3.ReadOnly = True
        Me.clmFF3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'clmC1
        '
        Me.clmC1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.clmC1.HeaderText = "離隔距離(m)"
        Me.clmC1.Name = "clmC1"
        Me.clmC1.ReadOnly = True
        Me.clmC1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(6, 16)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(113, 25)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnTouroku
        '
        Me.btnTouroku.Location = New System.Drawing.Point(125, 16)
        Me.btnTouroku.Name = "btnTouroku"
        Me.btnTouroku.Size = New System.Drawing.Size(113, 25)
        Me.btnTouroku.TabIndex = 6
        Me.btnTouroku.Text = "登録"
        Me.btnTouroku.UseVisualStyleBackColor = True
        '
        'btnMainMenu
        '
        Me.btnMainMenu.Location = New System.Drawing.Point(363, 16)
        Me.btnMainMenu.Name = "btnMainMenu"
        Me.btnMainMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMainMenu.TabIndex = 6
        Me.btnMainMenu.Text = "メインメニューへ"
        Me.btnMainMenu.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(244, 16)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(113, 25)
        Me.btnBack.TabIndex = 6
        Me.btnBack.Text = "<< 前へ"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'gbRst3
        '
        gbRst3.Controls.Add(Me.btnPrint)
        gbRst3.Controls.Add(Me.btnTouroku)
        gbRst3.Controls.Add(Me.btnMainMenu)
        gbRst3.Controls.Add(Me.btnBack)
        gbRst3.Location = New System.Drawing.Point(247, 589)
        gbRst3.Name = "GroupBox7"
        gbRst3.Size = New System.Drawing.Size(484, 47)
        gbRst3.TabIndex = 8
        gbRst3.TabStop = False
        '
        'RikakuResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(743, 648)
        Me.Controls.Add(gbRst3)
        Me.Controls.Add(gbRst4)
        Me.Controls.Add(gbRst2)
        Me.Controls.Add(gbRst1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "RikakuResult"
        Me.Text = "循環式索道設計計算(ワイヤ及び離隔検討結果)"
        gbRst1.ResumeLayout(False)
        gbRst1.PerformLayout()
        gbRst2.ResumeLayout(False)
        gbRst5.ResumeLayout(False)
        gbRst5.PerformLayout()
        gbJitsu.ResumeLayout(False)
        gbJitsu.PerformLayout()
        gbRiki2.ResumeLayout(False)
        gbRiki2.PerformLayout()
        gbRst4.ResumeLayout(False)
        CType(Me.dgvRikaku, System.ComponentModel.ISupportInitialize).EndInit()
        gbRst3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rdoSI As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTALNENIX As System.Windows.Forms.RadioButton
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents dgvRikaku As junkan.DataGridView_Cust
    Friend WithEvents clmNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmK2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmLS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmFX2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmFF2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmFF3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clmC1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnTouroku As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnMainMenu As System.Windows.Forms.Button
    Friend WithEvents lblTani9 As System.Windows.Forms.Label
    Friend WithEvents lblTani8 As System.Windows.Forms.Label
    Friend WithEvents lblTani7 As System.Windows.Forms.Label
    Friend WithEvents lblTani6 As System.Windows.Forms.Label
    Friend WithEvents lblTani5 As System.Windows.Forms.Label
    Friend WithEvents lblTani4 As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani3 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents lblTs As System.Windows.Forms.Label
    Friend WithEvents lblTs1max As System.Windows.Forms.Label
    Friend WithEvents lblTf As System.Windows.Forms.Label
    Friend WithEvents lblTeimax As System.Windows.Forms.Label
    Friend WithEvents lblTe1max As System.Windows.Forms.Label
    Friend WithEvents lblTe As System.Windows.Forms.Label
    Friend WithEvents lblTfimax As System.Windows.Forms.Label
    Friend WithEvents lblTf1max As System.Windows.Forms.Label
    Friend WithEvents lblTsimax As System.Windows.Forms.Label
    Friend WithEvents lblSF3e As System.Windows.Forms.Label
    Friend WithEvents lblSF2e As System.Windows.Forms.Label
    Friend WithEvents lblSF3f As System.Windows.Forms.Label
    Friend WithEvents lblSF2f As System.Windows.Forms.Label
    Friend WithEvents lblSF3s As System.Windows.Forms.Label
    Friend WithEvents lblSF2s As System.Windows.Forms.Label
    Friend WithEvents lblEiSF2 As System.Windows.Forms.Label
    Friend WithEvents lblEiSF1 As System.Windows.Forms.Label
    Friend WithEvents lblFukuSF2 As System.Windows.Forms.Label
    Friend WithEvents lblFukuSF1 As System.Windows.Forms.Label
    Friend WithEvents lblSyuSF2 As System.Windows.Forms.Label
    Friend WithEvents lblSyuSF1 As System.Windows.Forms.Label
End Class
