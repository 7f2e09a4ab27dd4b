Partial Public Class Shityu_6_1_M
    Inherits junkan.Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart4()
        Me.Line10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.LeftColor = System.Drawing.Color.Black
        Me.Line10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.RightColor = System.Drawing.Color.Black
        Me.Line10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.TopColor = System.Drawing.Color.Black
        Me.Line10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 2.690289!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 5.840879!
        Me.Line10.Width = 2.296587!
        Me.Line10.X1 = 2.690289!
        Me.Line10.X2 = 4.986876!
        Me.Line10.Y1 = 5.840879!
        Me.Line10.Y2 = 5.840879!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.Black
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.LeftColor = System.Drawing.Color.Black
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.RightColor = System.Drawing.Color.Black
        Me.Label72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.Black
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.1968505!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 0.5249345!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "text-align: left; "
        Me.Label72.Text = "     ="
        Me.Label72.Top = 6.510581!
        Me.Label72.Width = 0.5249344!
        '
        'Label73
        '
        Me.Label73.Border.BottomColor = System.Drawing.Color.Black
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.LeftColor = System.Drawing.Color.Black
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.RightColor = System.Drawing.Color.Black
        Me.Label73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.TopColor = System.Drawing.Color.Black
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.DataField = "SVS1"
        Me.Label73.Height = 0.1968504!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 1.049869!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "text-align: left; "
        Me.Label73.Text = "0000.00"
        Me.Label73.Top = 6.510581!
        Me.Label73.Width = 0.5249344!
        '
        'Label74
        '
        Me.Label74.Border.BottomColor = System.Drawing.Color.Black
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.LeftColor = System.Drawing.Color.Black
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.RightColor = System.Drawing.Color.Black
        Me.Label74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.TopColor = System.Drawing.Color.Black
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Height = 0.1968502!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 1.619587!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "text-align: left; "
        Me.Label74.Text = "(kN)"
        Me.Label74.Top = 6.510581!
        Me.Label74.Width = 0.5905513!
        '
        'Label76
        '
        Me.Label76.Border.BottomColor = System.Drawing.Color.Black
        Me.Label76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.LeftColor = System.Drawing.Color.Black
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.RightColor = System.Drawing.Color.Black
        Me.Label76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.TopColor = System.Drawing.Color.Black
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Height = 0.1968504!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.3937007!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "text-align: left; "
        Me.Label76.Text = "主索傾斜角"
        Me.Label76.Top = 7.349081!
        Me.Label76.Width = 1.44357!
        '
        'Label75
        '
        Me.Label75.Border.BottomColor = System.Drawing.Color.Black
        Me.Label75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.LeftColor = System.Drawing.Color.Black
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.RightColor = System.Drawing.Color.Black
        Me.Label75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.TopColor = System.Drawing.Color.Black
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Height = 0.1968503!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 1.509186!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "text-align: center; "
        Me.Label75.Text = " P ・ i  + S  ・Ws'"
        Me.Label75.Top = 7.611548!
        Me.Label75.Width = 1.246719!
        '
        'Label77
        '
        Me.Label77.Border.BottomColor = System.Drawing.Color.Black
        Me.Label77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.LeftColor = System.Drawing.Color.Black
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.RightColor = System.Drawing.Color.Black
        Me.Label77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.TopColor = System.Drawing.Color.Black
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Height = 0.1968504!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.656168!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middle" & _
            "; "
        Me.Label77.Text = "S1"
        Me.Label77.Top = 7.742782!
        Me.Label77.Width = 0.1312336!
        '
        'Label78
        '
        Me.Label78.Border.BottomColor = System.Drawing.Color.Black
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.LeftColor = System.Drawing.Color.Black
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.RightColor = System.Drawing.Color.Black
        Me.Label78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.TopColor = System.Drawing.Color.Black
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Height = 0.3937007!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 1.049869!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: left; "
        Me.Label78.Text = "tan"
        Me.Label78.Top = 7.611548!
        Me.Label78.Width = 0.328084!
        '
        'Label79
        '
        Me.Label79.Border.BottomColor = System.Drawing.Color.Black
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.LeftColor = System.Drawing.Color.Black
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.RightColor = System.Drawing.Color.Black
        Me.Label79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.TopColor = System.Drawing.Color.Black
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Height = 0.1968504!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 1.246719!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label79.Text = "-1"
        Me.Label79.Top = 7.677166!
        Me.Label79.Width = 0.1312336!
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
        Me.Label98.Height = 0.3937006!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 1.377953!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label98.Text = "("
        Me.Label98.Top = 7.611548!
        Me.Label98.Width = 0.1312335!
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
        Me.Label99.Text = "2Hs'"
        Me.Label99.Top = 7.808399!
        Me.Label99.Width = 1.246719!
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
        Me.Label102.Height = 0.1968505!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.968504!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label102.Text = "1"
        Me.Label102.Top = 7.611548!
        Me.Label102.Width = 0.06561688!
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
        Me.Label103.Left = 2.296588!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label103.Text = "1"
        Me.Label103.Top = 7.611548!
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
        Me.Label104.Height = 0.3937007!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 3.215223!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label104.Text = "）"
        Me.Label104.Top = 7.611548!
        Me.Label104.Width = 0.1312337!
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
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 1.509186!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 7.808399!
        Me.Line11.Width = 1.246719!
        Me.Line11.X1 = 1.509186!
        Me.Line11.X2 = 2.755905!
        Me.Line11.Y1 = 7.808399!
        Me.Line11.Y2 = 7.808399!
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
        Me.Label106.Top = 7.611548!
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
        Me.Label107.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label107.Text = "1"
        Me.Label107.Top = 7.611548!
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
        Me.Label108.Top = 7.611548!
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
        Me.Label109.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label109.Text = "1"
        Me.Label109.Top = 7.808399!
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
        Me.Label110.Top = 7.808399!
        Me.Label110.Width = 0.2624671!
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
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 2.952756!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 7.808399!
        Me.Line12.Width = 0.2624671!
        Me.Line12.X1 = 2.952756!
        Me.Line12.X2 = 3.215223!
        Me.Line12.Y1 = 7.808399!
        Me.Line12.Y2 = 7.808399!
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
        Me.Label111.Left = 0.5249344!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "text-align: left; "
        Me.Label111.Text = "     ="
        Me.Label111.Top = 8.070867!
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
        Me.Label112.Top = 8.070867!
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
        Me.Label113.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label113.Text = "-1"
        Me.Label113.Top = 8.136483!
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
        Me.Label114.Top = 8.070867!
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
        Me.Label115.DataField = "HTMmax"
        Me.Label115.Height = 0.1968503!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 2.690289!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "text-align: left; "
        Me.Label115.Text = "0000.00"
        Me.Label115.Top = 8.267716!
        Me.Label115.Width = 0.5249344!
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
        Me.Label116.Height = 0.1968503!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.509186!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: right; "
        Me.Label116.Text = "2 ×"
        Me.Label116.Top = 8.267716!
        Me.Label116.Width = 1.181102!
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
        Me.Label117.DataField = "PChuMS"
        Me.Label117.Height = 0.1968503!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 1.509186!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "text-align: right; "
        Me.Label117.Text = "0000.00"
        Me.Label117.Top = 8.070867!
        Me.Label117.Width = 0.5249344!
        '
        'Label118
        '
        Me.Label118.Border.BottomColor = System.Drawing.Color.Black
        Me.Label118.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.LeftColor = System.Drawing.Color.Black
        Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.RightColor = System.Drawing.Color.Black
        Me.Label118.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.TopColor = System.Drawing.Color.Black
        Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Height = 0.1968503!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 2.034121!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: center; "
        Me.Label118.Text = "×"
        Me.Label118.Top = 8.070867!
        Me.Label118.Width = 0.1968505!
        '
        'Label119
        '
        Me.Label119.Border.BottomColor = System.Drawing.Color.Black
        Me.Label119.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.LeftColor = System.Drawing.Color.Black
        Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.RightColor = System.Drawing.Color.Black
        Me.Label119.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.TopColor = System.Drawing.Color.Black
        Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.DataField = "SSW"
        Me.Label119.Height = 0.1968504!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 2.624672!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "text-align: center; "
        Me.Label119.Text = "000.0"
        Me.Label119.Top = 8.070867!
        Me.Label119.Width = 0.3937007!
        '
        'Label124
        '
        Me.Label124.Border.BottomColor = System.Drawing.Color.Black
        Me.Label124.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.LeftColor = System.Drawing.Color.Black
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.RightColor = System.Drawing.Color.Black
        Me.Label124.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.TopColor = System.Drawing.Color.Black
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Height = 0.1968504!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 3.018373!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "text-align: center; "
        Me.Label124.Text = "×"
        Me.Label124.Top = 8.070867!
        Me.Label124.Width = 0.1968504!
        '
        'Label125
        '
        Me.Label125.Border.BottomColor = System.Drawing.Color.Black
        Me.Label125.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.LeftColor = System.Drawing.Color.Black
        Me.Label125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.RightColor = System.Drawing.Color.Black
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.TopColor = System.Drawing.Color.Black
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Height = 0.1968504!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.674541!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "text-align: center; "
        Me.Label125.Text = "× 10"
        Me.Label125.Top = 8.070867!
        Me.Label125.Width = 0.3937007!
        '
        'Label126
        '
        Me.Label126.Border.BottomColor = System.Drawing.Color.Black
        Me.Label126.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.LeftColor = System.Drawing.Color.Black
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.RightColor = System.Drawing.Color.Black
        Me.Label126.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.TopColor = System.Drawing.Color.Black
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Height = 0.1968504!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 4.002625!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label126.Text = "-3"
        Me.Label126.Top = 8.070867!
        Me.Label126.Width = 0.1312337!
        '
        'Label130
        '
        Me.Label130.Border.BottomColor = System.Drawing.Color.Black
        Me.Label130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.LeftColor = System.Drawing.Color.Black
        Me.Label130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.RightColor = System.Drawing.Color.Black
        Me.Label130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.TopColor = System.Drawing.Color.Black
        Me.Label130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.DataField = "W1MS"
        Me.Label130.Height = 0.1968501!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 3.215223!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: center; "
        Me.Label130.Text = "000.00"
        Me.Label130.Top = 8.070867!
        Me.Label130.Width = 0.4593176!
        '
        'Label139
        '
        Me.Label139.Border.BottomColor = System.Drawing.Color.Black
        Me.Label139.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.LeftColor = System.Drawing.Color.Black
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.RightColor = System.Drawing.Color.Black
        Me.Label139.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.TopColor = System.Drawing.Color.Black
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Height = 0.3937007!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 4.790026!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label139.Text = "）"
        Me.Label139.Top = 8.070867!
        Me.Label139.Width = 0.1312337!
        '
        'Label140
        '
        Me.Label140.Border.BottomColor = System.Drawing.Color.Black
        Me.Label140.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.LeftColor = System.Drawing.Color.Black
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.RightColor = System.Drawing.Color.Black
        Me.Label140.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.TopColor = System.Drawing.Color.Black
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Height = 0.3937007!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.133858!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "text-align: center; "
        Me.Label140.Text = "+"
        Me.Label140.Top = 8.070867!
        Me.Label140.Width = 0.1968505!
        '
        'Label141
        '
        Me.Label141.Border.BottomColor = System.Drawing.Color.Black
        Me.Label141.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.LeftColor = System.Drawing.Color.Black
        Me.Label141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.RightColor = System.Drawing.Color.Black
        Me.Label141.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.TopColor = System.Drawing.Color.Black
        Me.Label141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.DataField = "SHW"
        Me.Label141.Height = 0.1968504!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.330709!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "text-align: center; "
        Me.Label141.Text = "0000.0"
        Me.Label141.Top = 8.070867!
        Me.Label141.Width = 0.4593177!
        '
        'Label142
        '
        Me.Label142.Border.BottomColor = System.Drawing.Color.Black
        Me.Label142.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.LeftColor = System.Drawing.Color.Black
        Me.Label142.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.RightColor = System.Drawing.Color.Black
        Me.Label142.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.TopColor = System.Drawing.Color.Black
        Me.Label142.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.DataField = "SSW"
        Me.Label142.Height = 0.1968503!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 4.330709!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "text-align: center; "
        Me.Label142.Text = "000.0"
        Me.Label142.Top = 8.267716!
        Me.Label142.Width = 0.4593177!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 4.330709!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 8.267716!
        Me.Line16.Width = 0.4593172!
        Me.Line16.X1 = 4.330709!
        Me.Line16.X2 = 4.790026!
        Me.Line16.Y1 = 8.267716!
        Me.Line16.Y2 = 8.267716!
        '
        'Label143
        '
        Me.Label143.Border.BottomColor = System.Drawing.Color.Black
        Me.Label143.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.LeftColor = System.Drawing.Color.Black
        Me.Label143.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.RightColor = System.Drawing.Color.Black
        Me.Label143.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.TopColor = System.Drawing.Color.Black
        Me.Label143.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.DataField = "SFaiS1"
        Me.Label143.Height = 0.3937008!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 5.249344!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "text-align: left; "
        Me.Label143.Text = "0000.0"
        Me.Label143.Top = 8.070867!
        Me.Label143.Width = 0.4593175!
        '
        'Label144
        '
        Me.Label144.Border.BottomColor = System.Drawing.Color.Black
        Me.Label144.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.LeftColor = System.Drawing.Color.Black
        Me.Label144.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.RightColor = System.Drawing.Color.Black
        Me.Label144.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.TopColor = System.Drawing.Color.Black
        Me.Label144.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Height = 0.3937008!
        Me.Label144.HyperLink = Nothing
    End Sub

End Class
