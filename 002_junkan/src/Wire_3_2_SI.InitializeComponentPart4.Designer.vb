Partial Public Class Wire_3_2_SI
    Inherits Base_WireSI

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label98.HyperLink = Nothing
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Left = 5.183727!
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Name = "Label98"
        Me.Label98.Style = "text-align: left; "
        Me.Label98.Text = "(kN)"
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Top = 1.83727!
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label99
        '
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label99.HyperLink = Nothing
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Left = 4.002625!
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Name = "Label99"
        Me.Label99.Style = "text-align: left; "
        Me.Label99.Text = "(m )"
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Top = 4.002625!
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label100
        '
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label100.HyperLink = Nothing
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Left = 5.905512!
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Name = "Label100"
        Me.Label100.Style = "text-align: left; "
        Me.Label100.Text = "(kN/m)"
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Top = 2.624672!
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Width = 0.4593174!
        '
        'Label101
        '
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label101.HyperLink = Nothing
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Left = 3.412073!
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Name = "Label101"
        Me.Label101.Style = "text-align: left; "
        Me.Label101.Text = "(m)"
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Top = 3.018373!
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label102
        '
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label102.HyperLink = Nothing
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Left = 5.183727!
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Name = "Label102"
        Me.Label102.Style = "text-align: left; "
        Me.Label102.Text = "(kN)"
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Top = 2.230971!
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label103
        '
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label103.HyperLink = Nothing
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Left = 4.133858!
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Name = "Label103"
        Me.Label103.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: top; "
        Me.Label103.Text = "2"
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Top = 4.002625!
        CType(Me.Label103, DataDynamics.ActiveReports.ARControl).Width = 0.0625!
        '
        'Label104
        '
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label104.HyperLink = Nothing
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Left = 2.165354!
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Name = "Label104"
        Me.Label104.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: top; "
        Me.Label104.Text = "2"
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Top = 4.790026!
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Width = 0.0625!
        '
        'Label105
        '
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label105.HyperLink = Nothing
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Left = 5.759678!
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Name = "Label105"
        Me.Label105.Style = "text-align: left; "
        Me.Label105.Text = "(kN/m)"
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Top = 5.183727!
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Width = 0.4593174!
        '
        'Line3
        '
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Height = 3.740158!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Left = 1.115486!
        Me.Line3.LineWeight = 1.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Name = "Line3"
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Top = 1.83727!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Width = 0.0!
        Me.Line3.X1 = 1.115486!
        Me.Line3.X2 = 1.115486!
        Me.Line3.Y1 = 1.83727!
        Me.Line3.Y2 = 5.577428!
        '
        'Line4
        '
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Height = 0.06561601!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Left = 1.115486!
        Me.Line4.LineWeight = 1.0!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Name = "Line4"
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Top = 1.771654!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Width = 0.06561601!
        Me.Line4.X1 = 1.115486!
        Me.Line4.X2 = 1.181102!
        Me.Line4.Y1 = 1.83727!
        Me.Line4.Y2 = 1.771654!
        '
        'Line5
        '
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Height = 0.06561708!
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Left = 1.115486!
        Me.Line5.LineWeight = 1.0!
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Name = "Line5"
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Top = 5.577428!
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Width = 0.06561601!
        Me.Line5.X1 = 1.115486!
        Me.Line5.X2 = 1.181102!
        Me.Line5.Y1 = 5.577428!
        Me.Line5.Y2 = 5.643045!
        '
        'Label106
        '
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label106.HyperLink = Nothing
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Name = "Label106"
        Me.Label106.Style = "text-align: left; "
        Me.Label106.Text = "ⅱ)支柱強度検討用"
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Top = 5.774278!
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Width = 2.5625!
        '
        'Label107
        '
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label107.HyperLink = Nothing
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Name = "Label107"
        Me.Label107.Style = "text-align: left; "
        Me.Label107.Text = "P   ="
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Top = 6.036745!
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Line7
        '
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        Me.Line7.LineWeight = 1.0!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Name = "Line7"
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Top = 0.9186352!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Width = 2.624672!
        Me.Line7.X1 = 3.937008!
        Me.Line7.X2 = 1.312336!
        Me.Line7.Y1 = 0.9186352!
        Me.Line7.Y2 = 0.9186352!
        '
        'Label108
        '
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label108.HyperLink = Nothing
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Left = 2.690289!
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Name = "Label108"
        Me.Label108.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label108.Text = "2"
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Top = 0.656168!
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Width = 0.06561675!
        '
        'Label109
        '
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label109.HyperLink = Nothing
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Left = 5.052494!
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label109.Text = "2"
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Top = 0.656168!
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Width = 0.06561675!
        '
        'Label110
        '
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label110.HyperLink = Nothing
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Left = 1.377953!
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Name = "Label110"
        Me.Label110.Style = "text-align: left; "
        Me.Label110.Text = "{ I ・ P  + λs ・ ( Pc + Wc ・ ℓk)}  + ( Wp ・ Ap + Wh ・ Ah + Ww ・ ℓk )"
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Top = 6.036745!
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Width = 4.790026!
        '
        'Label111
        '
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label111.HyperLink = Nothing
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Name = "Label111"
        Me.Label111.Style = "text-align: left; "
        Me.Label111.Text = "    ="
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label111, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label112
        '
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label112.HyperLink = Nothing
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Left = 1.377953!
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Name = "Label112"
        Me.Label112.Style = "text-align: left; "
        Me.Label112.Text = "{ 1.12 ×"
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Width = 0.5905511!
        '
        'Label113
        '
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).DataField = "P1UN"
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label113.HyperLink = Nothing
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Left = 1.968504!
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Name = "Label113"
        Me.Label113.Style = ""
        Me.Label113.Text = "00.00"
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label114
        '
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label114.HyperLink = Nothing
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Left = 2.362205!
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Name = "Label114"
        Me.Label114.Style = "text-align: left; "
        Me.Label114.Text = "+ 1.02 × ("
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Width = 0.7217847!
        '
        'Label115
        '
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).DataField = "P1HN"
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label115.HyperLink = Nothing
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Left = 3.083989!
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Name = "Label115"
        Me.Label115.Style = ""
        Me.Label115.Text = "0.00"
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label116
        '
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label116.HyperLink = Nothing
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Left = 3.412073!
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Name = "Label116"
        Me.Label116.Style = "text-align: left; "
        Me.Label116.Text = " +"
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
        '
        'Label117
        '
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).DataField = "W2N"
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label117.HyperLink = Nothing
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Left = 3.608924!
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Name = "Label117"
        Me.Label117.Style = ""
        Me.Label117.Text = "000.00"
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label118
        '
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label118.HyperLink = Nothing
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Left = 4.068242!
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Name = "Label118"
        Me.Label118.Style = "text-align: left; "
        Me.Label118.Text = "× 10"
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label119
        '
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label119.HyperLink = Nothing
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Left = 4.527559!
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Name = "Label119"
        Me.Label119.Style = ""
        Me.Label119.Text = "×"
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label120
        '
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).DataField = "LK1"
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label120.HyperLink = Nothing
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Left = 4.72441!
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Name = "Label120"
        Me.Label120.Style = "text-align: left; "
        Me.Label120.Text = "0000.0"
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Width = 0.4593174!
        '
        'Label121
        '
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label121.HyperLink = Nothing
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Left = 5.183727!
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Name = "Label121"
        Me.Label121.Style = "text-align: left; "
        Me.Label121.Text = ")}"
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label122
        '
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label122.HyperLink = Nothing
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Left = 1.377953!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Name = "Label122"
        Me.Label122.Style = "text-align: left; "
        Me.Label122.Text = "+ ( 0.166 ×"
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Width = 0.7874015!
        '
        'Label123
        '
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label123.HyperLink = Nothing
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Name = "Label123"
        Me.Label123.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: top; "
        Me.Label123.Text = "2"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Top = 6.036745!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Width = 0.0625!
        '
        'Label124
        '
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label124.HyperLink = Nothing
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Left = 5.31496!
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Name = "Label124"
        Me.Label124.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: top; "
        Me.Label124.Text = "2"
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Width = 0.0625!
        '
        'Label125
        '
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).DataField = "WP1N"
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label125.HyperLink = Nothing
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Left = 2.165354!
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Name = "Label125"
        Me.Label125.Style = ""
        Me.Label125.Text = "0.00"
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label126
        '
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label126.HyperLink = Nothing
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Left = 2.493438!
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Name = "Label126"
        Me.Label126.Style = "text-align: left; "
        Me.Label126.Text = "+ 0.216 ×"
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Width = 0.656168!
        '
        'Label127
        '
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label127.HyperLink = Nothing
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Left = 4.396326!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Name = "Label127"
        Me.Label127.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label127.Text = "-3"
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Top = 6.299212!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label128
        '
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).DataField = "D2N"
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label128.HyperLink = Nothing
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Name = "Label128"
        Me.Label128.Style = ""
        Me.Label128.Text = "00.00"
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Width = 0.3937008!
        '
        'Label129
        '
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label129.HyperLink = Nothing
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Left = 4.068242!
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Name = "Label129"
        Me.Label129.Style = "text-align: left; "
        Me.Label129.Text = "× 10"
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label130
        '
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label130.HyperLink = Nothing
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Left = 4.396326!
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Name = "Label130"
        Me.Label130.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label130.Text = "-3"
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Width = 0.1312338!
        '
        'Label131
        '
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label131.HyperLink = Nothing
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Left = 4.527559!
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Name = "Label131"
        Me.Label131.Style = ""
        Me.Label131.Text = "×"
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label132
        '
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).DataField = "LK1"
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label132.HyperLink = Nothing
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Left = 4.72441!
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Name = "Label132"
        Me.Label132.Style = "text-align: left; "
        Me.Label132.Text = "0000.0"
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label133
        '
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label133.HyperLink = Nothing
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Left = 5.183727!
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Name = "Label133"
        Me.Label133.Style = "text-align: left; "
        Me.Label133.Text = ")"
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Top = 6.56168!
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label134
        '
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label134.HyperLink = Nothing
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Name = "Label134"
        Me.Label134.Style = "text-align: left; "
        Me.Label134.Text = "    ="
    End Sub
End Class
