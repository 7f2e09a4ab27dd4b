Partial Public Class Shityu_6_1_S
    Inherits Global.junkan.Base_ShityuSI

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Label78
        '
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.RightColor = System.Drawing.Color.Black
        Me.Label78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.TopColor = System.Drawing.Color.Black
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.DataField = "SSW"
        Me.Label78.Height = 0.1968504!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 2.493438!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: center; "
        Me.Label78.Text = "000.0"
        Me.Label78.Top = 3.652641!
        Me.Label78.Width = 0.3937007!
        '
        'Label80
        '
        Me.Label80.Border.BottomColor = System.Drawing.Color.Black
        Me.Label80.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.LeftColor = System.Drawing.Color.Black
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.RightColor = System.Drawing.Color.Black
        Me.Label80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.TopColor = System.Drawing.Color.Black
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Height = 0.1968504!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 2.887139!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: center; "
        Me.Label80.Text = "×"
        Me.Label80.Top = 3.652641!
        Me.Label80.Width = 0.1968504!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.Black
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.LeftColor = System.Drawing.Color.Black
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.RightColor = System.Drawing.Color.Black
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.TopColor = System.Drawing.Color.Black
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Height = 0.1968504!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 4.396326!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "& _ 
            ""
        Me.Label82.Text = "-3"
        Me.Label82.Top = 1.818487!
        Me.Label82.Width = 0.1312337!
        '
        'Label83
        '
        Me.Label83.Border.BottomColor = System.Drawing.Color.Black
        Me.Label83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.LeftColor = System.Drawing.Color.Black
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.RightColor = System.Drawing.Color.Black
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.TopColor = System.Drawing.Color.Black
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Height = 0.1968504!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 4.068242!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-align: center; "
        Me.Label83.Text = "× 10"
        Me.Label83.Top = 1.818487!
        Me.Label83.Width = 0.3937007!
        '
        'Label84
        '
        Me.Label84.Border.BottomColor = System.Drawing.Color.Black
        Me.Label84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.LeftColor = System.Drawing.Color.Black
        Me.Label84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.RightColor = System.Drawing.Color.Black
        Me.Label84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Border.TopColor = System.Drawing.Color.Black
        Me.Label84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label84.Height = 0.1968504!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 3.543307!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "text-align: center; "
        Me.Label84.Text = "× 10"
        Me.Label84.Top = 3.652641!
        Me.Label84.Width = 0.3937007!
        '
        'Label85
        '
        Me.Label85.Border.BottomColor = System.Drawing.Color.Black
        Me.Label85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.LeftColor = System.Drawing.Color.Black
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.RightColor = System.Drawing.Color.Black
        Me.Label85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.TopColor = System.Drawing.Color.Black
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Height = 0.1968504!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 3.871391!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "& _ 
            ""
        Me.Label85.Text = "-3"
        Me.Label85.Top = 3.652641!
        Me.Label85.Width = 0.1312337!
        '
        'Label87
        '
        Me.Label87.Border.BottomColor = System.Drawing.Color.Black
        Me.Label87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.LeftColor = System.Drawing.Color.Black
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.RightColor = System.Drawing.Color.Black
        Me.Label87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.TopColor = System.Drawing.Color.Black
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.DataField = "W1MS"
        Me.Label87.Height = 0.1968504!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 3.083989!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "text-align: center; "
        Me.Label87.Text = "000.00"
        Me.Label87.Top = 3.652641!
        Me.Label87.Width = 0.4593175!
        '
        'Label81
        '
        Me.Label81.Border.BottomColor = System.Drawing.Color.Black
        Me.Label81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.LeftColor = System.Drawing.Color.Black
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.RightColor = System.Drawing.Color.Black
        Me.Label81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.TopColor = System.Drawing.Color.Black
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.DataField = "W1MS"
        Me.Label81.Height = 0.1968504!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 3.608924!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "text-align: center; "
        Me.Label81.Text = "000.00"
        Me.Label81.Top = 1.818487!
        Me.Label81.Width = 0.4593174!
        '
        'Line11
        '
        Me.Line11.Border.BottomColor = System.Drawing.Color.Black
        Me.Line11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.LeftColor = System.Drawing.Color.Black
        Me.Line11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.RightColor = System.Drawing.Color.Black
        Me.Line11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Border.TopColor = System.Drawing.Color.Black
        Me.Line11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line11.Height = 0!
        Me.Line11.Left = 1.509186!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.849492!
        Me.Line11.Width = 2.493439!
        Me.Line11.X1 = 1.509186!
        Me.Line11.X2 = 4.002625!
        Me.Line11.Y1 = 3.849492!
        Me.Line11.Y2 = 3.849492!
        '
        'Label86
        '
        Me.Label86.Border.BottomColor = System.Drawing.Color.Black
        Me.Label86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.LeftColor = System.Drawing.Color.Black
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.RightColor = System.Drawing.Color.Black
        Me.Label86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.TopColor = System.Drawing.Color.Black
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Height = 0.3937007!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 4.658792!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label86.Text = "）"
        Me.Label86.Top = 3.652641!
        Me.Label86.Width = 0.1312337!
        '
        'Label88
        '
        Me.Label88.Border.BottomColor = System.Drawing.Color.Black
        Me.Label88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.LeftColor = System.Drawing.Color.Black
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.RightColor = System.Drawing.Color.Black
        Me.Label88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.TopColor = System.Drawing.Color.Black
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Height = 0.3937007!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 4.002625!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "text-align: center; "
        Me.Label88.Text = "+"
        Me.Label88.Top = 3.652641!
        Me.Label88.Width = 0.1968505!
        '
        'Label89
        '
        Me.Label89.Border.BottomColor = System.Drawing.Color.Black
        Me.Label89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.LeftColor = System.Drawing.Color.Black
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.RightColor = System.Drawing.Color.Black
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.TopColor = System.Drawing.Color.Black
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.DataField = "SHW"
        Me.Label89.Height = 0.1968504!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 4.199475!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "text-align: center; "
        Me.Label89.Text = "0000.0"
        Me.Label89.Top = 3.652641!
        Me.Label89.Width = 0.4593177!
        '
        'Label90
        '
        Me.Label90.Border.BottomColor = System.Drawing.Color.Black
        Me.Label90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.LeftColor = System.Drawing.Color.Black
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.RightColor = System.Drawing.Color.Black
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.TopColor = System.Drawing.Color.Black
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.DataField = "SSW"
        Me.Label90.Height = 0.1968503!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 4.199475!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-align: center; "
        Me.Label90.Text = "000.0"
        Me.Label90.Top = 3.849493!
        Me.Label90.Width = 0.4593177!
        '
        'Line12
        '
        Me.Line12.Border.BottomColor = System.Drawing.Color.Black
        Me.Line12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.LeftColor = System.Drawing.Color.Black
        Me.Line12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.RightColor = System.Drawing.Color.Black
        Me.Line12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Border.TopColor = System.Drawing.Color.Black
        Me.Line12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line12.Height = 0!
        Me.Line12.Left = 4.199475!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 3.849492!
        Me.Line12.Width = 0.4593172!
        Me.Line12.X1 = 4.199475!
        Me.Line12.X2 = 4.658792!
        Me.Line12.Y1 = 3.849492!
        Me.Line12.Y2 = 3.849492!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.Black
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.LeftColor = System.Drawing.Color.Black
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.RightColor = System.Drawing.Color.Black
        Me.Label92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.TopColor = System.Drawing.Color.Black
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.DataField = "SFaiS1"
        Me.Label92.Height = 0.3937008!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.11811!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "text-align: left; "
        Me.Label92.Text = "0000.0"
        Me.Label92.Top = 3.652641!
        Me.Label92.Width = 0.4593175!
        '
        'Label91
        '
        Me.Label91.Border.BottomColor = System.Drawing.Color.Black
        Me.Label91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.LeftColor = System.Drawing.Color.Black
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.RightColor = System.Drawing.Color.Black
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.TopColor = System.Drawing.Color.Black
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Height = 0.3937008!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.790026!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "text-align: left; "
        Me.Label91.Text = "  ="
        Me.Label91.Top = 3.652641!
        Me.Label91.Width = 0.328084!
        '
        'Label93
        '
        Me.Label93.Border.BottomColor = System.Drawing.Color.Black
        Me.Label93.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.LeftColor = System.Drawing.Color.Black
        Me.Label93.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.RightColor = System.Drawing.Color.Black
        Me.Label93.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Border.TopColor = System.Drawing.Color.Black
        Me.Label93.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label93.Height = 0.3937008!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 5.643045!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "text-align: left; "
        Me.Label93.Text = "(°)"
        Me.Label93.Top = 3.652641!
        Me.Label93.Width = 0.328084!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.Black
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.LeftColor = System.Drawing.Color.Black
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.RightColor = System.Drawing.Color.Black
        Me.Label94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.TopColor = System.Drawing.Color.Black
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Height = 0.3937008!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.5249345!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "text-align: left; "
        Me.Label94.Text = "φ   ="
        Me.Label94.Top = 4.101543!
        Me.Label94.Width = 0.5249344!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.Black
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.LeftColor = System.Drawing.Color.Black
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.RightColor = System.Drawing.Color.Black
        Me.Label96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.TopColor = System.Drawing.Color.Black
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Height = 0.1968504!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.6561679!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middl"& _ 
            "e; "
        Me.Label96.Text = "S2"
        Me.Label96.Top = 4.232777!
        Me.Label96.Width = 0.1312336!
        '
        'Label97
        '
        Me.Label97.Border.BottomColor = System.Drawing.Color.Black
        Me.Label97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.LeftColor = System.Drawing.Color.Black
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.RightColor = System.Drawing.Color.Black
        Me.Label97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.TopColor = System.Drawing.Color.Black
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Height = 0.3937007!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 1.049869!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "text-align: left; "
        Me.Label97.Text = "tan"
        Me.Label97.Top = 4.101543!
        Me.Label97.Width = 0.328084!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.Black
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.LeftColor = System.Drawing.Color.Black
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.RightColor = System.Drawing.Color.Black
        Me.Label98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.TopColor = System.Drawing.Color.Black
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Height = 0.1968504!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 1.246719!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "& _ 
            ""
        Me.Label98.Text = "-1"
        Me.Label98.Top = 4.16716!
        Me.Label98.Width = 0.1312336!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.Black
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.LeftColor = System.Drawing.Color.Black
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.RightColor = System.Drawing.Color.Black
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.TopColor = System.Drawing.Color.Black
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Height = 0.1968503!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 1.509186!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "text-align: center; "
        Me.Label99.Text = " P ・ i  + S  ・Ws'"
        Me.Label99.Top = 4.101543!
        Me.Label99.Width = 1.246719!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.Black
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.LeftColor = System.Drawing.Color.Black
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.RightColor = System.Drawing.Color.Black
        Me.Label100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.TopColor = System.Drawing.Color.Black
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Height = 0.1968503!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.509186!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "text-align: center; "
        Me.Label100.Text = "2Hs"
        Me.Label100.Top = 4.298394!
        Me.Label100.Width = 1.246719!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.Black
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.LeftColor = System.Drawing.Color.Black
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.RightColor = System.Drawing.Color.Black
        Me.Label102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.TopColor = System.Drawing.Color.Black
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Height = 0.3937006!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.377953!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label102.Text = "("
        Me.Label102.Top = 4.101543!
        Me.Label102.Width = 0.1312335!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.Black
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.LeftColor = System.Drawing.Color.Black
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.RightColor = System.Drawing.Color.Black
        Me.Label103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.TopColor = System.Drawing.Color.Black
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Height = 0.1968505!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 1.968504!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label103.Text = "2"
        Me.Label103.Top = 4.101543!
        Me.Label103.Width = 0.06561688!
        '
        'Label104
        '
        Me.Label104.Border.BottomColor = System.Drawing.Color.Black
        Me.Label104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.LeftColor = System.Drawing.Color.Black
        Me.Label104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.RightColor = System.Drawing.Color.Black
        Me.Label104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.TopColor = System.Drawing.Color.Black
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Height = 0.1968505!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 2.296588!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label104.Text = "2"
        Me.Label104.Top = 4.101543!
        Me.Label104.Width = 0.06561688!
        '
        'Label105
        '
        Me.Label105.Border.BottomColor = System.Drawing.Color.Black
        Me.Label105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.LeftColor = System.Drawing.Color.Black
        Me.Label105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.RightColor = System.Drawing.Color.Black
        Me.Label105.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.TopColor = System.Drawing.Color.Black
        Me.Label105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Height = 0.3937007!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 3.215223!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label105.Text = "）"
        Me.Label105.Top = 4.101543!
        Me.Label105.Width = 0.1312337!
        '
        'Line13
        '
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0!
        Me.Line13.Left = 1.509186!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 4.298392!
        Me.Line13.Width = 1.246719!
        Me.Line13.X1 = 1.509186!
        Me.Line13.X2 = 2.755905!
        Me.Line13.Y1 = 4.298392!
        Me.Line13.Y2 = 4.298392!
        '
        'Label106
        '
        Me.Label106.Border.BottomColor = System.Drawing.Color.Black
        Me.Label106.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.LeftColor = System.Drawing.Color.Black
        Me.Label106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.RightColor = System.Drawing.Color.Black
        Me.Label106.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.TopColor = System.Drawing.Color.Black
        Me.Label106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Height = 0.3937007!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 2.755905!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "text-align: center; "
        Me.Label106.Text = "+"
        Me.Label106.Top = 4.101543!
        Me.Label106.Width = 0.1968503!
        '
        'Label107
        '
        Me.Label107.Border.BottomColor = System.Drawing.Color.Black
        Me.Label107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.LeftColor = System.Drawing.Color.Black
        Me.Label107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.RightColor = System.Drawing.Color.Black
        Me.Label107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.TopColor = System.Drawing.Color.Black
        Me.Label107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Height = 0.1968505!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 3.083989!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label107.Text = "2"
        Me.Label107.Top = 4.101543!
        Me.Label107.Width = 0.06561688!
        '
        'Label108
        '
        Me.Label108.Border.BottomColor = System.Drawing.Color.Black
        Me.Label108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.LeftColor = System.Drawing.Color.Black
        Me.Label108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.RightColor = System.Drawing.Color.Black
        Me.Label108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.TopColor = System.Drawing.Color.Black
        Me.Label108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Height = 0.1968504!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 2.952756!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "text-align: left; "
        Me.Label108.Text = " h"
        Me.Label108.Top = 4.101543!
        Me.Label108.Width = 0.2624671!
        '
        'Label109
        '
        Me.Label109.Border.BottomColor = System.Drawing.Color.Black
        Me.Label109.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.LeftColor = System.Drawing.Color.Black
        Me.Label109.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.RightColor = System.Drawing.Color.Black
        Me.Label109.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.TopColor = System.Drawing.Color.Black
        Me.Label109.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Height = 0.1968505!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 3.083989!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label109.Text = "2"
        Me.Label109.Top = 4.298394!
        Me.Label109.Width = 0.06561688!
        '
        'Label110
        '
        Me.Label110.Border.BottomColor = System.Drawing.Color.Black
        Me.Label110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.LeftColor = System.Drawing.Color.Black
        Me.Label110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.RightColor = System.Drawing.Color.Black
        Me.Label110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.TopColor = System.Drawing.Color.Black
        Me.Label110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Height = 0.1968504!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 2.952756!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "text-align: left; "
        Me.Label110.Text = " S"
        Me.Label110.Top = 4.298394!
        Me.Label110.Width = 0.2624671!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0!
        Me.Line14.Left = 2.952756!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 4.298392!
        Me.Line14.Width = 0.2624671!
        Me.Line14.X1 = 2.952756!
        Me.Line14.X2 = 3.215223!
        Me.Line14.Y1 = 4.298392!
        Me.Line14.Y2 = 4.298392!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.Black
        Me.Label111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.LeftColor = System.Drawing.Color.Black
        Me.Label111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.RightColor = System.Drawing.Color.Black
        Me.Label111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.TopColor = System.Drawing.Color.Black
        Me.Label111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Height = 0.3937008!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.5249345!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "text-align: left; "
        Me.Label111.Text = "     ="
        Me.Label111.Top = 4.498361!
        Me.Label111.Width = 0.5249344!
        '
        'Label112
        '
        Me.Label112.Border.BottomColor = System.Drawing.Color.Black
        Me.Label112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.LeftColor = System.Drawing.Color.Black
        Me.Label112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.RightColor = System.Drawing.Color.Black
        Me.Label112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.TopColor = System.Drawing.Color.Black
        Me.Label112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Height = 0.3937007!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 1.049869!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "text-align: left; "
        Me.Label112.Text = "tan"
        Me.Label112.Top = 4.498361!
        Me.Label112.Width = 0.328084!
        '
        'Label113
        '
        Me.Label113.Border.BottomColor = System.Drawing.Color.Black
        Me.Label113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.LeftColor = System.Drawing.Color.Black
        Me.Label113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.RightColor = System.Drawing.Color.Black
        Me.Label113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.TopColor = System.Drawing.Color.Black
        Me.Label113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Height = 0.1968504!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 1.246719!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "& _ 
            ""
        Me.Label113.Text = "-1"
        Me.Label113.Top = 4.563977!
        Me.Label113.Width = 0.1312336!
        '
        'Label114
        '
        Me.Label114.Border.BottomColor = System.Drawing.Color.Black
        Me.Label114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.LeftColor = System.Drawing.Color.Black
        Me.Label114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.RightColor = System.Drawing.Color.Black
        Me.Label114.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.TopColor = System.Drawing.Color.Black
        Me.Label114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Height = 0.3937006!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 1.377953!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label114.Text = "("
        Me.Label114.Top = 4.498361!
        Me.Label114.Width = 0.1312335!
        '
        'Label115
        '
        Me.Label115.Border.BottomColor = System.Drawing.Color.Black
        Me.Label115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.LeftColor = System.Drawing.Color.Black
        Me.Label115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.RightColor = System.Drawing.Color.Black
        Me.Label115.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.TopColor = System.Drawing.Color.Black
        Me.Label115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Height = 0.1968503!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 1.509186!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "text-align: right; "
        Me.Label115.Text = "2 ×"
        Me.Label115.Top = 4.695211!
        Me.Label115.Width = 1.181102!
        '
        'Label116
        '
        Me.Label116.Border.BottomColor = System.Drawing.Color.Black
        Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.LeftColor = System.Drawing.Color.Black
        Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.RightColor = System.Drawing.Color.Black
        Me.Label116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.TopColor = System.Drawing.Color.Black
        Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.DataField = "HTTmax"
        Me.Label116.Height = 0.1968503!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 2.690289!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: left; "
        Me.Label116.Text = "0000.00"
        Me.Label116.Top = 4.695211!
        Me.Label116.Width = 0.5249344!
        '
        'Label117
        '
        Me.Label117.Border.BottomColor = System.Drawing.Color.Black
        Me.Label117.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.LeftColor = System.Drawing.Color.Black
        Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.RightColor = System.Drawing.Color.Black
        Me.Label117.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.TopColor = System.Drawing.Color.Black
        Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.DataField = "PChuS"
        Me.Label117.Height = 0.1968503!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 1.509186!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "text-align: right; "
        Me.Label117.Text = "0000.00"
        Me.Label117.Top = 4.498361!
        Me.Label117.Width = 0.5249344!
        '
        'Label118
        '
        Me.Label118.Border.BottomColor = System.Drawing.Color.Black
    End Sub
End Class
