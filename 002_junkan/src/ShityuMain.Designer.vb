<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShityuMain
    Inherits BaseForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GroupBox5 As System.Windows.Forms.GroupBox
        Dim GroupBox4 As System.Windows.Forms.GroupBox
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Dim Label24 As System.Windows.Forms.Label
        Dim Label23 As System.Windows.Forms.Label
        Dim Label22 As System.Windows.Forms.Label
        Dim Label21 As System.Windows.Forms.Label
        Dim Label20 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim Label18 As System.Windows.Forms.Label
        Dim Label19 As System.Windows.Forms.Label
        Dim Label25 As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label27 As System.Windows.Forms.Label
        Dim Label28 As System.Windows.Forms.Label
        Dim Label29 As System.Windows.Forms.Label
        Dim Label30 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShityuMain))
        Me.rdoSI = New System.Windows.Forms.RadioButton
        Me.rdoTALNENIX = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnReSetting = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.txth2 = New System.Windows.Forms.TextBox
        Me.txth1 = New System.Windows.Forms.TextBox
        Me.txtS2 = New System.Windows.Forms.TextBox
        Me.txtS1 = New System.Windows.Forms.TextBox
        Me.txtAngle = New System.Windows.Forms.TextBox
        Me.txtNo = New System.Windows.Forms.TextBox
        Me.cmbType = New System.Windows.Forms.ComboBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblVs = New System.Windows.Forms.Label
        Me.lblHys = New System.Windows.Forms.Label
        Me.lblHx = New System.Windows.Forms.Label
        Me.lblHyf = New System.Windows.Forms.Label
        Me.lblVf = New System.Windows.Forms.Label
        Me.lblVsb = New System.Windows.Forms.Label
        Me.lblVfb = New System.Windows.Forms.Label
        Me.lblHxb = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.msStartCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.msEnd = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.msAllClear = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.msCut = New System.Windows.Forms.ToolStripMenuItem
        Me.msCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.msPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.msVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblSakuName = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.btnMenu = New System.Windows.Forms.Button
        Me.btnPre = New System.Windows.Forms.Button
        Me.btnAllPrint = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.lblTani2 = New System.Windows.Forms.Label
        Me.lblTani1 = New System.Windows.Forms.Label
        GroupBox5 = New System.Windows.Forms.GroupBox
        GroupBox4 = New System.Windows.Forms.GroupBox
        GroupBox1 = New System.Windows.Forms.GroupBox
        Label24 = New System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label
        Label22 = New System.Windows.Forms.Label
        Label21 = New System.Windows.Forms.Label
        Label20 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label6 = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label16 = New System.Windows.Forms.Label
        Label18 = New System.Windows.Forms.Label
        Label19 = New System.Windows.Forms.Label
        Label25 = New System.Windows.Forms.Label
        Label26 = New System.Windows.Forms.Label
        Label27 = New System.Windows.Forms.Label
        Label28 = New System.Windows.Forms.Label
        Label29 = New System.Windows.Forms.Label
        Label30 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        GroupBox5.SuspendLayout()
        GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(Me.rdoSI)
        GroupBox5.Controls.Add(Me.rdoTALNENIX)
        GroupBox5.Location = New System.Drawing.Point(12, 27)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(291, 44)
        GroupBox5.TabIndex = 8
        GroupBox5.TabStop = False
        GroupBox5.Text = "表示（印刷）単位の切替"
        '
        'rdoSI
        '
        Me.rdoSI.AutoSize = True
        Me.rdoSI.ForeColor = System.Drawing.Color.Blue
        Me.rdoSI.Location = New System.Drawing.Point(18, 16)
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
        Me.rdoTALNENIX.Location = New System.Drawing.Point(158, 16)
        Me.rdoTALNENIX.Name = "rdoTALNENIX"
        Me.rdoTALNENIX.Size = New System.Drawing.Size(125, 16)
        Me.rdoTALNENIX.TabIndex = 0
        Me.rdoTALNENIX.Text = "CGS単位系 [ kgf ]"
        Me.rdoTALNENIX.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        GroupBox4.Controls.Add(Me.GroupBox3)
        GroupBox4.Controls.Add(Me.GroupBox6)
        GroupBox4.Controls.Add(GroupBox1)
        GroupBox4.Location = New System.Drawing.Point(12, 77)
        GroupBox4.Name = "GroupBox4"
        GroupBox4.Size = New System.Drawing.Size(597, 232)
        GroupBox4.TabIndex = 0
        GroupBox4.TabStop = False
        GroupBox4.Text = "支柱の荷重計算"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnReSetting)
        Me.GroupBox3.Controls.Add(Me.btnNext)
        Me.GroupBox3.Location = New System.Drawing.Point(331, 181)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(249, 40)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'btnReSetting
        '
        Me.btnReSetting.Location = New System.Drawing.Point(6, 10)
        Me.btnReSetting.Name = "btnReSetting"
        Me.btnReSetting.Size = New System.Drawing.Size(113, 25)
        Me.btnReSetting.TabIndex = 53
        Me.btnReSetting.TabStop = False
        Me.btnReSetting.Text = "設計条件再設定"
        Me.btnReSetting.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(125, 10)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(113, 25)
        Me.btnNext.TabIndex = 0
        Me.btnNext.Tag = "1"
        Me.btnNext.Text = "計算"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rtxtMessage)
        Me.GroupBox6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(297, 18)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(283, 160)
        Me.GroupBox6.TabIndex = 46
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(6, 16)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(268, 133)
        Me.rtxtMessage.TabIndex = 60
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.Label36)
        GroupBox1.Controls.Add(Me.Label37)
        GroupBox1.Controls.Add(Me.Label35)
        GroupBox1.Controls.Add(Me.Label33)
        GroupBox1.Controls.Add(Me.txth2)
        GroupBox1.Controls.Add(Me.txth1)
        GroupBox1.Controls.Add(Me.txtS2)
        GroupBox1.Controls.Add(Me.txtS1)
        GroupBox1.Controls.Add(Me.txtAngle)
        GroupBox1.Controls.Add(Me.txtNo)
        GroupBox1.Controls.Add(Label24)
        GroupBox1.Controls.Add(Label23)
        GroupBox1.Controls.Add(Label22)
        GroupBox1.Controls.Add(Label21)
        GroupBox1.Controls.Add(Label20)
        GroupBox1.Controls.Add(Label10)
        GroupBox1.Controls.Add(Label7)
        GroupBox1.Controls.Add(Label6)
        GroupBox1.Controls.Add(Label4)
        GroupBox1.Controls.Add(Label3)
        GroupBox1.Controls.Add(Label2)
        GroupBox1.Controls.Add(Label1)
        GroupBox1.Controls.Add(Me.cmbType)
        GroupBox1.Location = New System.Drawing.Point(4, 18)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(285, 203)
        GroupBox1.TabIndex = 0
        GroupBox1.TabStop = False
        GroupBox1.Text = "設計条件入力"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(127, 127)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 9)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = "2"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(157, 177)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(10, 9)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "2"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(157, 152)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 9)
        Me.Label35.TabIndex = 19
        Me.Label35.Text = "1"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(127, 102)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 9)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txth2
        '
        Me.txth2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txth2.Location = New System.Drawing.Point(177, 170)
        Me.txth2.Name = "txth2"
        Me.txth2.Size = New System.Drawing.Size(50, 19)
        Me.txth2.TabIndex = 6
        Me.txth2.Tag = "長径間側支持点高低差"
        Me.txth2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txth1
        '
        Me.txth1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txth1.Location = New System.Drawing.Point(177, 145)
        Me.txth1.Name = "txth1"
        Me.txth1.Size = New System.Drawing.Size(50, 19)
        Me.txth1.TabIndex = 5
        Me.txth1.Tag = "短径間側支持点高低差"
        Me.txth1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS2
        '
        Me.txtS2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS2.Location = New System.Drawing.Point(177, 120)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.Size = New System.Drawing.Size(50, 19)
        Me.txtS2.TabIndex = 4
        Me.txtS2.Tag = "長径間側径間長"
        Me.txtS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtS1
        '
        Me.txtS1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtS1.Location = New System.Drawing.Point(177, 95)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.Size = New System.Drawing.Size(50, 19)
        Me.txtS1.TabIndex = 3
        Me.txtS1.Tag = "短径間側径間長"
        Me.txtS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAngle
        '
        Me.txtAngle.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtAngle.Location = New System.Drawing.Point(177, 70)
        Me.txtAngle.Name = "txtAngle"
        Me.txtAngle.Size = New System.Drawing.Size(50, 19)
        Me.txtAngle.TabIndex = 2
        Me.txtAngle.Tag = "水平角度"
        Me.txtAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNo
        '
        Me.txtNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo.Location = New System.Drawing.Point(177, 20)
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Size = New System.Drawing.Size(50, 19)
        Me.txtNo.TabIndex = 0
        Me.txtNo.Tag = "支柱番号"
        Me.txtNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Label24.AutoSize = True
        Label24.Location = New System.Drawing.Point(234, 174)
        Label24.Name = "Label24"
        Label24.Size = New System.Drawing.Size(23, 12)
        Label24.TabIndex = 18
        Label24.Text = "[m]"
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.Location = New System.Drawing.Point(234, 149)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(23, 12)
        Label23.TabIndex = 18
        Label23.Text = "[m]"
        '
        'Label22
        '
        Label22.AutoSize = True
        Label22.Location = New System.Drawing.Point(234, 124)
        Label22.Name = "Label22"
        Label22.Size = New System.Drawing.Size(23, 12)
        Label22.TabIndex = 18
        Label22.Text = "[m]"
        '
        'Label21
        '
        Label21.AutoSize = True
        Label21.Location = New System.Drawing.Point(234, 99)
        Label21.Name = "Label21"
        Label21.Size = New System.Drawing.Size(23, 12)
        Label21.TabIndex = 18
        Label21.Text = "[m]"
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(234, 74)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(29, 12)
        Label20.TabIndex = 18
        Label20.Text = "[°]"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(24, 173)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(137, 12)
        Label10.TabIndex = 17
        Label10.Text = "長径間側支持点高低差 h"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(24, 148)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(137, 12)
        Label7.TabIndex = 14
        Label7.Text = "短径間側支持点高低差 h"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(24, 123)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(107, 12)
        Label6.TabIndex = 13
        Label6.Text = "長径間側径間長　S"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(24, 98)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(107, 12)
        Label4.TabIndex = 11
        Label4.Text = "短径間側径間長　S"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(24, 73)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(71, 12)
        Label3.TabIndex = 10
        Label3.Text = "水平角度 θ"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(24, 48)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 9
        Label2.Text = "支柱種別"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(24, 23)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(53, 12)
        Label1.TabIndex = 8
        Label1.Text = "支柱番号"
        '
        'cmbType
        '
        Me.cmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbType.Items.AddRange(New Object() {"1： 両端柱", "2： 中間柱"})
        Me.cmbType.Location = New System.Drawing.Point(177, 45)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(102, 20)
        Me.cmbType.TabIndex = 1
        Me.cmbType.Tag = "支柱種別"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Label5.Location = New System.Drawing.Point(4, 69)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(79, 33)
        Label5.TabIndex = 0
        Label5.Text = "垂直荷重"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Label8.Location = New System.Drawing.Point(4, 103)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(79, 33)
        Label8.TabIndex = 1
        Label8.Text = "水平縦荷重"
        Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Label9.Location = New System.Drawing.Point(4, 137)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(79, 37)
        Label9.TabIndex = 2
        Label9.Text = "水平横荷重"
        Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Label11.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Label11, 2)
        Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Label11.Location = New System.Drawing.Point(90, 35)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(115, 33)
        Label11.TabIndex = 3
        Label11.Text = "主索側"
        Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Label12.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Label12, 2)
        Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Label12.Location = New System.Drawing.Point(212, 35)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(115, 33)
        Label12.TabIndex = 4
        Label12.Text = "復索側"
        Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Label13.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Label13, 2)
        Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Label13.Location = New System.Drawing.Point(334, 35)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(115, 33)
        Label13.TabIndex = 5
        Label13.Text = "主索側"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Label14.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Label14, 2)
        Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Label14.Location = New System.Drawing.Point(456, 35)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(119, 33)
        Label14.TabIndex = 6
        Label14.Text = "復索側"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Label15.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Label15, 4)
        Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Label15.Location = New System.Drawing.Point(90, 1)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(237, 33)
        Label15.TabIndex = 7
        Label15.Text = "作業時(16m風速)"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Label16.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Label16, 4)
        Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Label16.Location = New System.Drawing.Point(334, 1)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(241, 33)
        Label16.TabIndex = 8
        Label16.Text = "暴風時(55m風速)"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Label18.Location = New System.Drawing.Point(90, 69)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(33, 33)
        Label18.TabIndex = 10
        Label18.Text = "Vs"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Label19.Location = New System.Drawing.Point(90, 103)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(33, 33)
        Label19.TabIndex = 11
        Label19.Text = "Hys"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Label25.AutoSize = True
        Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Label25.Location = New System.Drawing.Point(90, 137)
        Label25.Name = "Label25"
        Label25.Size = New System.Drawing.Size(33, 37)
        Label25.TabIndex = 12
        Label25.Text = "Hx"
        Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Label26.AutoSize = True
        Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Label26.Location = New System.Drawing.Point(334, 69)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(33, 33)
        Label26.TabIndex = 13
        Label26.Text = "Vsb"
        Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Label27.AutoSize = True
        Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Label27.Location = New System.Drawing.Point(212, 69)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(33, 33)
        Label27.TabIndex = 14
        Label27.Text = "Vf"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Label28.AutoSize = True
        Label28.Dock = System.Windows.Forms.DockStyle.Fill
        Label28.Location = New System.Drawing.Point(212, 103)
        Label28.Name = "Label28"
        Label28.Size = New System.Drawing.Size(33, 33)
        Label28.TabIndex = 15
        Label28.Text = "Hyf"
        Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Label29.AutoSize = True
        Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Label29.Location = New System.Drawing.Point(456, 69)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(33, 33)
        Label29.TabIndex = 16
        Label29.Text = "Vfb"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Dock = System.Windows.Forms.DockStyle.Fill
        Label30.Location = New System.Drawing.Point(334, 137)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(33, 37)
        Label30.TabIndex = 17
        Label30.Text = "Hxb"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Label31.Location = New System.Drawing.Point(374, 103)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(75, 33)
        Label31.TabIndex = 18
        Label31.Text = "-"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Dock = System.Windows.Forms.DockStyle.Fill
        Label32.Location = New System.Drawing.Point(496, 103)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(79, 33)
        Label32.TabIndex = 19
        Label32.Text = "-"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.25!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.25!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.25!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.25!))
        Me.TableLayoutPanel1.Controls.Add(Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Label8, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Label9, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Label11, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Label12, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Label13, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Label14, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Label15, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Label16, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Label18, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Label19, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Label25, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Label26, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Label27, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Label28, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Label29, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Label30, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Label31, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Label32, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVs, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHys, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHx, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHyf, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVf, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVsb, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblVfb, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHxb, 6, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 18)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(579, 175)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Location = New System.Drawing.Point(1, 1)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label17, 2)
        Me.Label17.Size = New System.Drawing.Size(85, 67)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "        区分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "項目"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblVs
        '
        Me.lblVs.AutoSize = True
        Me.lblVs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVs.Location = New System.Drawing.Point(130, 69)
        Me.lblVs.Name = "lblVs"
        Me.lblVs.Size = New System.Drawing.Size(75, 33)
        Me.lblVs.TabIndex = 20
        Me.lblVs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHys
        '
        Me.lblHys.AutoSize = True
        Me.lblHys.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHys.Location = New System.Drawing.Point(130, 103)
        Me.lblHys.Name = "lblHys"
        Me.lblHys.Size = New System.Drawing.Size(75, 33)
        Me.lblHys.TabIndex = 21
        Me.lblHys.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHx
        '
        Me.lblHx.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblHx, 3)
        Me.lblHx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHx.Location = New System.Drawing.Point(130, 137)
        Me.lblHx.Name = "lblHx"
        Me.lblHx.Size = New System.Drawing.Size(197, 37)
        Me.lblHx.TabIndex = 22
        Me.lblHx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHyf
        '
        Me.lblHyf.AutoSize = True
        Me.lblHyf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHyf.Location = New System.Drawing.Point(252, 103)
        Me.lblHyf.Name = "lblHyf"
        Me.lblHyf.Size = New System.Drawing.Size(75, 33)
        Me.lblHyf.TabIndex = 23
        Me.lblHyf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVf
        '
        Me.lblVf.AutoSize = True
        Me.lblVf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVf.Location = New System.Drawing.Point(252, 69)
        Me.lblVf.Name = "lblVf"
        Me.lblVf.Size = New System.Drawing.Size(75, 33)
        Me.lblVf.TabIndex = 24
        Me.lblVf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVsb
        '
        Me.lblVsb.AutoSize = True
        Me.lblVsb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVsb.Location = New System.Drawing.Point(374, 69)
        Me.lblVsb.Name = "lblVsb"
        Me.lblVsb.Size = New System.Drawing.Size(75, 33)
        Me.lblVsb.TabIndex = 25
        Me.lblVsb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVfb
        '
        Me.lblVfb.AutoSize = True
        Me.lblVfb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVfb.Location = New System.Drawing.Point(496, 69)
        Me.lblVfb.Name = "lblVfb"
        Me.lblVfb.Size = New System.Drawing.Size(79, 33)
        Me.lblVfb.TabIndex = 26
        Me.lblVfb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHxb
        '
        Me.lblHxb.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblHxb, 3)
        Me.lblHxb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHxb.Location = New System.Drawing.Point(374, 137)
        Me.lblHxb.Name = "lblHxb"
        Me.lblHxb.Size = New System.Drawing.Size(201, 37)
        Me.lblHxb.TabIndex = 27
        Me.lblHxb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(616, 24)
        Me.MenuStrip1.TabIndex = 9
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
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msAllClear, Me.ToolStripSeparator1, Me.msCut, Me.msCopy, Me.msPaste})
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(167, 6)
        '
        'msCut
        '
        Me.msCut.Image = CType(resources.GetObject("msCut.Image"), System.Drawing.Image)
        Me.msCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.msCut.Name = "msCut"
        Me.msCut.Size = New System.Drawing.Size(170, 22)
        Me.msCut.Text = "切り取り(&T)"
        '
        'msCopy
        '
        Me.msCopy.Image = CType(resources.GetObject("msCopy.Image"), System.Drawing.Image)
        Me.msCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.msCopy.Name = "msCopy"
        Me.msCopy.Size = New System.Drawing.Size(170, 22)
        Me.msCopy.Text = "コピー(&C)"
        '
        'msPaste
        '
        Me.msPaste.Image = CType(resources.GetObject("msPaste.Image"), System.Drawing.Image)
        Me.msPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.msPaste.Name = "msPaste"
        Me.msPaste.Size = New System.Drawing.Size(170, 22)
        Me.msPaste.Text = "貼り付け(&P)"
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblSakuName)
        Me.GroupBox2.Location = New System.Drawing.Point(309, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(300, 44)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "索道名"
        '
        'lblSakuName
        '
        Me.lblSakuName.AutoSize = True
        Me.lblSakuName.Location = New System.Drawing.Point(10, 18)
        Me.lblSakuName.Name = "lblSakuName"
        Me.lblSakuName.Size = New System.Drawing.Size(41, 12)
        Me.lblSakuName.TabIndex = 0
        Me.lblSakuName.Text = "索道名"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.btnMenu)
        Me.GroupBox7.Controls.Add(Me.btnPre)
        Me.GroupBox7.Controls.Add(Me.btnAllPrint)
        Me.GroupBox7.Controls.Add(Me.btnPrint)
        Me.GroupBox7.Location = New System.Drawing.Point(122, 517)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(487, 41)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        '
        'btnMenu
        '
        Me.btnMenu.Location = New System.Drawing.Point(363, 10)
        Me.btnMenu.Name = "btnMenu"
        Me.btnMenu.Size = New System.Drawing.Size(113, 25)
        Me.btnMenu.TabIndex = 7
        Me.btnMenu.TabStop = False
        Me.btnMenu.Tag = "2"
        Me.btnMenu.Text = "メインメニューへ"
        Me.btnMenu.UseVisualStyleBackColor = True
        '
        'btnPre
        '
        Me.btnPre.Location = New System.Drawing.Point(244, 10)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(113, 25)
        Me.btnPre.TabIndex = 1
        Me.btnPre.TabStop = False
        Me.btnPre.Tag = "3"
        Me.btnPre.Text = "<< 前へ"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'btnAllPrint
        '
        Me.btnAllPrint.Location = New System.Drawing.Point(6, 10)
        Me.btnAllPrint.Name = "btnAllPrint"
        Me.btnAllPrint.Size = New System.Drawing.Size(113, 25)
        Me.btnAllPrint.TabIndex = 1
        Me.btnAllPrint.Tag = "3"
        Me.btnAllPrint.Text = "一括印刷"
        Me.btnAllPrint.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(125, 10)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(113, 25)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Tag = "3"
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblTani2)
        Me.GroupBox8.Controls.Add(Me.lblTani1)
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 315)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(597, 200)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "計算結果表示"
        '
        'lblTani2
        '
        Me.lblTani2.AutoSize = True
        Me.lblTani2.Location = New System.Drawing.Point(506, 29)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(41, 12)
        Me.lblTani2.TabIndex = 14
        Me.lblTani2.Text = "[単位]"
        '
        'lblTani1
        '
        Me.lblTani1.AutoSize = True
        Me.lblTani1.Location = New System.Drawing.Point(260, 29)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(41, 12)
        Me.lblTani1.TabIndex = 13
        Me.lblTani1.Text = "[単位]"
        '
        'ShityuMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(616, 570)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(GroupBox4)
        Me.Controls.Add(GroupBox5)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "ShityuMain"
        Me.Text = "循環式索道設計計算(支柱の荷重計算)"
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdoSI As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTALNENIX As System.Windows.Forms.RadioButton
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReSetting As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents txth2 As System.Windows.Forms.TextBox
    Friend WithEvents txth1 As System.Windows.Forms.TextBox
    Friend WithEvents txtS2 As System.Windows.Forms.TextBox
    Friend WithEvents txtS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAngle As System.Windows.Forms.TextBox
    Friend WithEvents txtNo As System.Windows.Forms.TextBox
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents msEnd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnMenu As System.Windows.Forms.Button
    Friend WithEvents btnPre As System.Windows.Forms.Button
    Friend WithEvents btnAllPrint As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSakuName As System.Windows.Forms.Label
    Friend WithEvents msStartCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msAllClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblVs As System.Windows.Forms.Label
    Friend WithEvents lblHys As System.Windows.Forms.Label
    Friend WithEvents lblHx As System.Windows.Forms.Label
    Friend WithEvents lblHyf As System.Windows.Forms.Label
    Friend WithEvents lblVf As System.Windows.Forms.Label
    Friend WithEvents lblVsb As System.Windows.Forms.Label
    Friend WithEvents lblVfb As System.Windows.Forms.Label
    Friend WithEvents lblHxb As System.Windows.Forms.Label
    Friend WithEvents lblTani2 As System.Windows.Forms.Label
    Friend WithEvents lblTani1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label

End Class
