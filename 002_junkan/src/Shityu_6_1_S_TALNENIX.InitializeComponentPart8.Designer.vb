Partial Public Class Shityu_6_1_S_TALNENIX

    Inherits Base_ShityuTALNENIX

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Line27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Height = 0!
        Me.Line27.Left = 3.805774!
        Me.Line27.LineWeight = 1!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 8.923884!
        Me.Line27.Width = 0.4593179!
        Me.Line27.X1 = 3.805774!
        Me.Line27.X2 = 4.265092!
        Me.Line27.Y1 = 8.923884!
        Me.Line27.Y2 = 8.923884!
        '
        'Label242
        '
        Me.Label242.Border.BottomColor = System.Drawing.Color.Black
        Me.Label242.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.LeftColor = System.Drawing.Color.Black
        Me.Label242.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.RightColor = System.Drawing.Color.Black
        Me.Label242.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.TopColor = System.Drawing.Color.Black
        Me.Label242.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.DataField = "SFaiF1"
        Me.Label242.Height = 0.3937008!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 4.72441!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "text-align: left; "
        Me.Label242.Text = "0000.0"
        Me.Label242.Top = 8.727034!
        Me.Label242.Width = 0.4593175!
        '
        'Label243
        '
        Me.Label243.Border.BottomColor = System.Drawing.Color.Black
        Me.Label243.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.LeftColor = System.Drawing.Color.Black
        Me.Label243.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.RightColor = System.Drawing.Color.Black
        Me.Label243.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.TopColor = System.Drawing.Color.Black
        Me.Label243.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Height = 0.3937008!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.396326!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "text-align: left; "
        Me.Label243.Text = "  ="
        Me.Label243.Top = 8.727034!
        Me.Label243.Width = 0.328084!
        '
        'Label244
        '
        Me.Label244.Border.BottomColor = System.Drawing.Color.Black
        Me.Label244.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.LeftColor = System.Drawing.Color.Black
        Me.Label244.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.RightColor = System.Drawing.Color.Black
        Me.Label244.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.TopColor = System.Drawing.Color.Black
        Me.Label244.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Height = 0.3937008!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 5.249344!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "text-align: left; "
        Me.Label244.Text = "(°)"
        Me.Label244.Top = 8.727034!
        Me.Label244.Width = 0.328084!
        '
        'Line28
        '
        Me.Line28.Border.BottomColor = System.Drawing.Color.Black
        Me.Line28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.LeftColor = System.Drawing.Color.Black
        Me.Line28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.RightColor = System.Drawing.Color.Black
        Me.Line28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.TopColor = System.Drawing.Color.Black
        Me.Line28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Height = 0!
        Me.Line28.Left = 1.049869!
        Me.Line28.LineWeight = 1!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 7.414698!
        Me.Line28.Width = 0.9842521!
        Me.Line28.X1 = 1.049869!
        Me.Line28.X2 = 2.034121!
        Me.Line28.Y1 = 7.414698!
        Me.Line28.Y2 = 7.414698!
        '
        'Label245
        '
        Me.Label245.Border.BottomColor = System.Drawing.Color.Black
        Me.Label245.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Border.LeftColor = System.Drawing.Color.Black
        Me.Label245.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Border.RightColor = System.Drawing.Color.Black
        Me.Label245.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Border.TopColor = System.Drawing.Color.Black
        Me.Label245.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Height = 0.3937008!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 0.5249344!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "text-align: left; "
        Me.Label245.Text = "φ   ="
        Me.Label245.Top = 9.186352!
        Me.Label245.Width = 0.5249344!
        '
        'Label246
        '
        Me.Label246.Border.BottomColor = System.Drawing.Color.Black
        Me.Label246.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.LeftColor = System.Drawing.Color.Black
        Me.Label246.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.RightColor = System.Drawing.Color.Black
        Me.Label246.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.TopColor = System.Drawing.Color.Black
        Me.Label246.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Height = 0.1968504!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 0.656168!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middl" & _
            "e; "
        Me.Label246.Text = "f2"
        Me.Label246.Top = 9.317585!
        Me.Label246.Width = 0.1312336!
        '
        'Label247
        '
        Me.Label247.Border.BottomColor = System.Drawing.Color.Black
        Me.Label247.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.LeftColor = System.Drawing.Color.Black
        Me.Label247.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.RightColor = System.Drawing.Color.Black
        Me.Label247.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.TopColor = System.Drawing.Color.Black
        Me.Label247.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Height = 0.3937007!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 1.049869!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "text-align: left; "
        Me.Label247.Text = "tan"
        Me.Label247.Top = 9.186352!
        Me.Label247.Width = 0.328084!
        '
        'Label248
        '
        Me.Label248.Border.BottomColor = System.Drawing.Color.Black
        Me.Label248.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.LeftColor = System.Drawing.Color.Black
        Me.Label248.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.RightColor = System.Drawing.Color.Black
        Me.Label248.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.TopColor = System.Drawing.Color.Black
        Me.Label248.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Height = 0.1968504!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 1.246719!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label248.Text = "-1"
        Me.Label248.Top = 9.251968!
        Me.Label248.Width = 0.1312336!
        '
        'Label249
        '
        Me.Label249.Border.BottomColor = System.Drawing.Color.Black
        Me.Label249.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.LeftColor = System.Drawing.Color.Black
        Me.Label249.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.RightColor = System.Drawing.Color.Black
        Me.Label249.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.TopColor = System.Drawing.Color.Black
        Me.Label249.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Height = 0.1968503!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 1.509186!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "text-align: center; "
        Me.Label249.Text = "Pf ・ i  + S  ・ Wf"
        Me.Label249.Top = 9.186352!
        Me.Label249.Width = 1.246719!
        '
        'Label250
        '
        Me.Label250.Border.BottomColor = System.Drawing.Color.Black
        Me.Label250.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Border.LeftColor = System.Drawing.Color.Black
        Me.Label250.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Border.RightColor = System.Drawing.Color.Black
        Me.Label250.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Border.TopColor = System.Drawing.Color.Black
        Me.Label250.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Height = 0.1968503!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 1.509186!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "text-align: center; "
        Me.Label250.Text = "2Hf"
        Me.Label250.Top = 9.383202!
        Me.Label250.Width = 1.246719!
        '
        'Label251
        '
        Me.Label251.Border.BottomColor = System.Drawing.Color.Black
        Me.Label251.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.LeftColor = System.Drawing.Color.Black
        Me.Label251.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.RightColor = System.Drawing.Color.Black
        Me.Label251.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.TopColor = System.Drawing.Color.Black
        Me.Label251.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Height = 0.3937006!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 1.377953!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label251.Text = "("
        Me.Label251.Top = 9.186352!
        Me.Label251.Width = 0.1312335!
        '
        'Label252
        '
        Me.Label252.Border.BottomColor = System.Drawing.Color.Black
        Me.Label252.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.LeftColor = System.Drawing.Color.Black
        Me.Label252.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.RightColor = System.Drawing.Color.Black
        Me.Label252.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.TopColor = System.Drawing.Color.Black
        Me.Label252.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Height = 0.1968505!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 1.968504!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label252.Text = "2"
        Me.Label252.Top = 9.186352!
        Me.Label252.Width = 0.06561688!
        '
        'Label253
        '
        Me.Label253.Border.BottomColor = System.Drawing.Color.Black
        Me.Label253.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.LeftColor = System.Drawing.Color.Black
        Me.Label253.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.RightColor = System.Drawing.Color.Black
        Me.Label253.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.TopColor = System.Drawing.Color.Black
        Me.Label253.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Height = 0.1968505!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 2.296588!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label253.Text = "2"
        Me.Label253.Top = 9.186352!
        Me.Label253.Width = 0.06561688!
        '
        'Label254
        '
        Me.Label254.Border.BottomColor = System.Drawing.Color.Black
        Me.Label254.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.LeftColor = System.Drawing.Color.Black
        Me.Label254.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.RightColor = System.Drawing.Color.Black
        Me.Label254.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.TopColor = System.Drawing.Color.Black
        Me.Label254.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Height = 0.3937007!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 3.215223!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label254.Text = "）"
        Me.Label254.Top = 9.186352!
        Me.Label254.Width = 0.1312337!
        '
        'Line29
        '
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black
        Me.Line29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black
        Me.Line29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.RightColor = System.Drawing.Color.Black
        Me.Line29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.TopColor = System.Drawing.Color.Black
        Me.Line29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Height = 0!
        Me.Line29.Left = 1.509186!
        Me.Line29.LineWeight = 1!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 9.383203!
        Me.Line29.Width = 1.246719!
        Me.Line29.X1 = 1.509186!
        Me.Line29.X2 = 2.755905!
        Me.Line29.Y1 = 9.383203!
        Me.Line29.Y2 = 9.383203!
        '
        'Label255
        '
        Me.Label255.Border.BottomColor = System.Drawing.Color.Black
        Me.Label255.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.LeftColor = System.Drawing.Color.Black
        Me.Label255.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.RightColor = System.Drawing.Color.Black
        Me.Label255.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.TopColor = System.Drawing.Color.Black
        Me.Label255.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Height = 0.3937007!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 2.755905!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "text-align: center; "
        Me.Label255.Text = "+"
        Me.Label255.Top = 9.186352!
        Me.Label255.Width = 0.1968503!
        '
        'Label256
        '
        Me.Label256.Border.BottomColor = System.Drawing.Color.Black
        Me.Label256.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.LeftColor = System.Drawing.Color.Black
        Me.Label256.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.RightColor = System.Drawing.Color.Black
        Me.Label256.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.TopColor = System.Drawing.Color.Black
        Me.Label256.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Height = 0.1968505!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 3.083989!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label256.Text = "2"
        Me.Label256.Top = 9.186352!
        Me.Label256.Width = 0.06561688!
        '
        'Label257
        '
        Me.Label257.Border.BottomColor = System.Drawing.Color.Black
        Me.Label257.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.LeftColor = System.Drawing.Color.Black
        Me.Label257.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.RightColor = System.Drawing.Color.Black
        Me.Label257.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.TopColor = System.Drawing.Color.Black
        Me.Label257.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Height = 0.1968504!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 2.952756!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "text-align: left; "
        Me.Label257.Text = " h"
        Me.Label257.Top = 9.186352!
        Me.Label257.Width = 0.2624671!
        '
        'Label258
        '
        Me.Label258.Border.BottomColor = System.Drawing.Color.Black
        Me.Label258.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.LeftColor = System.Drawing.Color.Black
        Me.Label258.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.RightColor = System.Drawing.Color.Black
        Me.Label258.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.TopColor = System.Drawing.Color.Black
        Me.Label258.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Height = 0.1968505!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 3.083989!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label258.Text = "2"
        Me.Label258.Top = 9.383202!
        Me.Label258.Width = 0.06561688!
        '
        'Label259
        '
        Me.Label259.Border.BottomColor = System.Drawing.Color.Black
        Me.Label259.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.LeftColor = System.Drawing.Color.Black
        Me.Label259.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.RightColor = System.Drawing.Color.Black
        Me.Label259.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.TopColor = System.Drawing.Color.Black
        Me.Label259.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Height = 0.1968504!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 2.952756!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "text-align: left; "
        Me.Label259.Text = " S"
        Me.Label259.Top = 9.383202!
        Me.Label259.Width = 0.2624671!
        '
        'Line30
        '
        Me.Line30.Border.BottomColor = System.Drawing.Color.Black
        Me.Line30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.LeftColor = System.Drawing.Color.Black
        Me.Line30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.RightColor = System.Drawing.Color.Black
        Me.Line30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.TopColor = System.Drawing.Color.Black
        Me.Line30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Height = 0!
        Me.Line30.Left = 2.952756!
        Me.Line30.LineWeight = 1!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 9.383203!
        Me.Line30.Width = 0.2624671!
        Me.Line30.X1 = 2.952756!
        Me.Line30.X2 = 3.215223!
        Me.Line30.Y1 = 9.383203!
        Me.Line30.Y2 = 9.383203!
        '
        'Label260
        '
        Me.Label260.Border.BottomColor = System.Drawing.Color.Black
        Me.Label260.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.LeftColor = System.Drawing.Color.Black
        Me.Label260.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.RightColor = System.Drawing.Color.Black
        Me.Label260.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.TopColor = System.Drawing.Color.Black
        Me.Label260.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Height = 0.3937008!
        Me.Label260.HyperLink = Nothing
        Me.Label260.Left = 0.5249344!
        Me.Label260.Name = "Label260"
        Me.Label260.Style = "text-align: left; "
        Me.Label260.Text = "     ="
        Me.Label260.Top = 9.645669!
        Me.Label260.Width = 0.5249344!
        '
        'Label261
        '
        Me.Label261.Border.BottomColor = System.Drawing.Color.Black
        Me.Label261.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.LeftColor = System.Drawing.Color.Black
        Me.Label261.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.RightColor = System.Drawing.Color.Black
        Me.Label261.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.TopColor = System.Drawing.Color.Black
        Me.Label261.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Height = 0.3937007!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 1.049869!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "text-align: left; "
        Me.Label261.Text = "tan"
        Me.Label261.Top = 9.645669!
        Me.Label261.Width = 0.328084!
        '
        'Label262
        '
        Me.Label262.Border.BottomColor = System.Drawing.Color.Black
        Me.Label262.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.LeftColor = System.Drawing.Color.Black
        Me.Label262.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.RightColor = System.Drawing.Color.Black
        Me.Label262.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.TopColor = System.Drawing.Color.Black
        Me.Label262.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Height = 0.1968504!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 1.246719!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label262.Text = "-1"
        Me.Label262.Top = 9.711286!
        Me.Label262.Width = 0.1312336!
        '
        'Label263
        '
        Me.Label263.Border.BottomColor = System.Drawing.Color.Black
        Me.Label263.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.LeftColor = System.Drawing.Color.Black
        Me.Label263.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.RightColor = System.Drawing.Color.Black
        Me.Label263.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.TopColor = System.Drawing.Color.Black
        Me.Label263.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Height = 0.3937006!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 1.377953!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label263.Text = "("
        Me.Label263.Top = 9.645669!
        Me.Label263.Width = 0.1312335!
        '
        'Label264
        '
        Me.Label264.Border.BottomColor = System.Drawing.Color.Black
        Me.Label264.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.LeftColor = System.Drawing.Color.Black
        Me.Label264.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.RightColor = System.Drawing.Color.Black
        Me.Label264.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.TopColor = System.Drawing.Color.Black
        Me.Label264.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Height = 0.1968501!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 1.509186!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "text-align: right; "
        Me.Label264.Text = "2 ×"
        Me.Label264.Top = 9.84252!
        Me.Label264.Width = 0.984252!
        '
        'Label265
        '
        Me.Label265.Border.BottomColor = System.Drawing.Color.Black
        Me.Label265.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.LeftColor = System.Drawing.Color.Black
        Me.Label265.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.RightColor = System.Drawing.Color.Black
        Me.Label265.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.TopColor = System.Drawing.Color.Black
        Me.Label265.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.DataField = "HTTmaxF"
        Me.Label265.Height = 0.1968503!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 2.493438!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "text-align: left; "
        Me.Label265.Text = "0000.00"
        Me.Label265.Top = 9.84252!
        Me.Label265.Width = 0.5249344!
        '
        'Label266
        '
        Me.Label266.Border.BottomColor = System.Drawing.Color.Black
        Me.Label266.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.LeftColor = System.Drawing.Color.Black
        Me.Label266.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.RightColor = System.Drawing.Color.Black
        Me.Label266.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.TopColor = System.Drawing.Color.Black
        Me.Label266.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.DataField = "PChuSF"
        Me.Label266.Height = 0.1968503!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 1.509186!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "text-align: right; "
        Me.Label266.Text = "0000.00"
        Me.Label266.Top = 9.645669!
        Me.Label266.Width = 0.5249344!
        '
        'Label267
        '
        Me.Label267.Border.BottomColor = System.Drawing.Color.Black
        Me.Label267.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.LeftColor = System.Drawing.Color.Black
        Me.Label267.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.RightColor = System.Drawing.Color.Black
        Me.Label267.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.TopColor = System.Drawing.Color.Black
        Me.Label267.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Height = 0.1968504!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 2.034121!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "text-align: center; "
        Me.Label267.Text = "× 1 +"
        Me.Label267.Top = 9.645669!
        Me.Label267.Width = 0.4593175!
        '
        'Label268
        '
        Me.Label268.Border.BottomColor = System.Drawing.Color.Black
        Me.Label268.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.LeftColor = System.Drawing.Color.Black
        Me.Label268.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.RightColor = System.Drawing.Color.Black
        Me.Label268.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.TopColor = System.Drawing.Color.Black
        Me.Label268.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.DataField = "SSO"
        Me.Label268.Height = 0.1968503!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 2.493438!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "text-align: left; "
        Me.Label268.Text = "000.0"
        Me.Label268.Top = 9.645669!
        Me.Label268.Width = 0.3937007!
        '
        'Label269
        '
        Me.Label269.Border.BottomColor = System.Drawing.Color.Black
        Me.Label269.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.LeftColor = System.Drawing.Color.Black
        Me.Label269.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.RightColor = System.Drawing.Color.Black
        Me.Label269.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.TopColor = System.Drawing.Color.Black
        Me.Label269.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Height = 0.1968504!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 2.887139!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "text-align: center; "
        Me.Label269.Text = "×"
        Me.Label269.Top = 9.645669!
        Me.Label269.Width = 0.1968504!
        '
        'Label270
        '
        Me.Label270.Border.BottomColor = System.Drawing.Color.Black
        Me.Label270.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.LeftColor = System.Drawing.Color.Black
        Me.Label270.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.RightColor = System.Drawing.Color.Black
        Me.Label270.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.TopColor = System.Drawing.Color.Black
        Me.Label270.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.DataField = "W1MF"
        Me.Label270.Height = 0.1968502!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 3.083989!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "text-align: center; "
        Me.Label270.Text = "00000.0"
        Me.Label270.Top = 9.645669!
        Me.Label270.Width = 0.5249344!
        '
        'Line31
        '
        Me.Line31.Border.BottomColor = System.Drawing.Color.Black
        Me.Line31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.LeftColor = System.Drawing.Color.Black
        Me.Line31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.RightColor = System.Drawing.Color.Black
        Me.Line31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.TopColor = System.Drawing.Color.Black
        Me.Line31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Height = 0!
        Me.Line31.Left = 1.509186!
        Me.Line31.LineWeight = 1!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 9.84252!
        Me.Line31.Width = 2.099738!
        Me.Line31.X1 = 1.509186!
        Me.Line31.X2 = 3.608924!
        Me.Line31.Y1 = 9.84252!
        Me.Line31.Y2 = 9.84252!
        '
        'Label273
        '
        Me.Label273.Border.BottomColor = System.Drawing.Color.Black
        Me.Label273.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Border.LeftColor = System.Drawing.Color.Black
        Me.Label273.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Border.RightColor = System.Drawing.Color.Black
        Me.Label273.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Border.TopColor = System.Drawing.Color.Black
        Me.Label273.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label273.Height = 0.3937007!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 3.608924!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "text-align: center; "
        Me.Label273.Text = "+"
        Me.Label273.Top = 9.645669!
        Me.Label273.Width = 0.1968505!
        '
        'Label274
        '
        Me.Label274.Border.BottomColor = System.Drawing.Color.Black
        Me.Label274.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.LeftColor = System.Drawing.Color.Black
        Me.Label274.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.RightColor = System.Drawing.Color.Black
        Me.Label274.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.TopColor = System.Drawing.Color.Black
        Me.Label274.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.DataField = "SHO"
        Me.Label274.Height = 0.1968504!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 3.805774!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "text-align: center; "
        Me.Label274.Text = "0000.0"
        Me.Label274.Top = 9.645669!
        Me.Label274.Width = 0.4593174!
        '
        'Label275
        '
        Me.Label275.Border.BottomColor = System.Drawing.Color.Black
        Me.Label275.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Border.LeftColor = System.Drawing.Color.Black
        Me.Label275.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Border.RightColor = System.Drawing.Color.Black
        Me.Label275.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.Border.TopColor = System.Drawing.Color.Black
        Me.Label275.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label275.DataField = "SSO"
        Me.Label275.Height = 0.1968503!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 3.805774!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "text-align: center; "
        Me.Label275.Text = "000.0"
        Me.Label275.Top = 9.84252!
        Me.Label275.Width = 0.4593177!
        '
        'Line32
        '
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Height = 0!
        Me.Line32.Left = 3.805774!
        Me.Line32.LineWeight = 1!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 9.84252!
        Me.Line32.Width = 0.4593179!
        Me.Line32.X1 = 3.805774!
        Me.Line32.X2 = 4.265092!
        Me.Line32.Y1 = 9.84252!
        Me.Line32.Y2 = 9.84252!
        '
        'Label276
        '
        Me.Label276.Border.BottomColor = System.Drawing.Color.Black
        Me.Label276.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.LeftColor = System.Drawing.Color.Black
        Me.Label276.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.RightColor = System.Drawing.Color.Black
        Me.Label276.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.TopColor = System.Drawing.Color.Black
        Me.Label276.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Height = 0.3937008!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 4.396326!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "text-align: left; "
        Me.Label276.Text = "  ="
        Me.Label276.Top = 9.645669!
        Me.Label276.Width = 0.328084!
        '
        'Label277
        '
        Me.Label277.Border.BottomColor = System.Drawing.Color.Black
        Me.Label277.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Border.LeftColor = System.Drawing.Color.Black
        Me.Label277.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Border.RightColor = System.Drawing.Color.Black
        Me.Label277.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Border.TopColor = System.Drawing.Color.Black
        Me.Label277.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label277.Height = 0.3937007!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 4.265092!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label277.Text = "）"
        Me.Label277.Top = 9.645669!
        Me.Label277.Width = 0.1312337!
        '
        'Label278
        '
        Me.Label278.Border.BottomColor = System.Drawing.Color.Black
        Me.Label278.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.LeftColor = System.Drawing.Color.Black
        Me.Label278.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.RightColor = System.Drawing.Color.Black
        Me.Label278.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.TopColor = System.Drawing.Color.Black
        Me.Label278.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.DataField = "SFaiF2"
        Me.Label278.Height = 0.3937008!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 4.72441!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "text-align: left; "
        Me.Label278.Text = "0000.0"
        Me.Label278.Top = 9.645669!
        Me.Label278.Width = 0.4593175!
        '
        'Label279
        '
        Me.Label279.Border.BottomColor = System.Drawing.Color.Black
        Me.Label279.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.LeftColor = System.Drawing.Color.Black

    End Sub

End Class
