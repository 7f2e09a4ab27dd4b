Partial Public Class Shityu_6_1_M_TALNENIX
    Inherits Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label110
        '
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
        Me.Line12.Height = 0!
        Me.Line12.Left = 2.952756!
        Me.Line12.LineWeight = 1!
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
        Me.Label115.Height = 0.1968507!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 2.493438!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "text-align: left; "
        Me.Label115.Text = "000000.00"
        Me.Label115.Top = 8.267716!
        Me.Label115.Width = 0.7217849!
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
        Me.Label116.Height = 0.1968507!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.509186!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: right; "
        Me.Label116.Text = "2 ×"
        Me.Label116.Top = 8.267716!
        Me.Label116.Width = 0.984252!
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
        Me.Label130.Text = "00.0000"
        Me.Label130.Top = 8.070867!
        Me.Label130.Width = 0.5249344!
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
        Me.Label139.Left = 4.396326!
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
        Me.Label140.Left = 3.740157!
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
        Me.Label141.Left = 3.937008!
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
        Me.Label142.Left = 3.937008!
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
        Me.Line16.Height = 0!
        Me.Line16.Left = 3.937008!
        Me.Line16.LineWeight = 1!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 8.267716!
        Me.Line16.Width = 0.4593182!
        Me.Line16.X1 = 3.937008!
        Me.Line16.X2 = 4.396326!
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
        Me.Label143.Left = 4.855643!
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
        Me.Label144.Left = 4.527559!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "text-align: left; "
        Me.Label144.Text = "  ="
        Me.Label144.Top = 8.070867!
        Me.Label144.Width = 0.328084!
        '
        'Label145
        '
        Me.Label145.Border.BottomColor = System.Drawing.Color.Black
        Me.Label145.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.LeftColor = System.Drawing.Color.Black
        Me.Label145.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.RightColor = System.Drawing.Color.Black
        Me.Label145.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.TopColor = System.Drawing.Color.Black
        Me.Label145.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Height = 0.3937008!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 5.380577!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "text-align: left; "
        Me.Label145.Text = "(°)"
        Me.Label145.Top = 8.070867!
        Me.Label145.Width = 0.328084!
        '
        'Label146
        '
        Me.Label146.Border.BottomColor = System.Drawing.Color.Black
        Me.Label146.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.LeftColor = System.Drawing.Color.Black
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.RightColor = System.Drawing.Color.Black
        Me.Label146.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.TopColor = System.Drawing.Color.Black
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.DataField = "SI1"
        Me.Label146.Height = 0.1968502!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 2.230971!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "text-align: center; "
        Me.Label146.Text = "00"
        Me.Label146.Top = 8.070867!
        Me.Label146.Width = 0.1968504!
        '
        'Label147
        '
        Me.Label147.Border.BottomColor = System.Drawing.Color.Black
        Me.Label147.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.LeftColor = System.Drawing.Color.Black
        Me.Label147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.RightColor = System.Drawing.Color.Black
        Me.Label147.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.TopColor = System.Drawing.Color.Black
        Me.Label147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Height = 0.1968503!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 2.427821!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "text-align: center; "
        Me.Label147.Text = "＋"
        Me.Label147.Top = 8.070867!
        Me.Label147.Width = 0.1968505!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 1.509186!
        Me.Line15.LineWeight = 1!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 8.267716!
        Me.Line15.Width = 2.230971!
        Me.Line15.X1 = 1.509186!
        Me.Line15.X2 = 3.740157!
        Me.Line15.Y1 = 8.267716!
        Me.Line15.Y2 = 8.267716!
        '
        'Label148
        '
        Me.Label148.Border.BottomColor = System.Drawing.Color.Black
        Me.Label148.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.LeftColor = System.Drawing.Color.Black
        Me.Label148.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.RightColor = System.Drawing.Color.Black
        Me.Label148.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.TopColor = System.Drawing.Color.Black
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Height = 0.3937008!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.5249344!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "text-align: left; "
        Me.Label148.Text = "φ   ="
        Me.Label148.Top = 8.530184!
        Me.Label148.Width = 0.5249344!
        '
        'Label149
        '
        Me.Label149.Border.BottomColor = System.Drawing.Color.Black
        Me.Label149.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.LeftColor = System.Drawing.Color.Black
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.RightColor = System.Drawing.Color.Black
        Me.Label149.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.TopColor = System.Drawing.Color.Black
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Height = 0.1968504!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 0.656168!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middle" & _
            "; "
        Me.Label149.Text = "S2"
        Me.Label149.Top = 8.661417!
        Me.Label149.Width = 0.1312336!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.Black
        Me.Label150.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.LeftColor = System.Drawing.Color.Black
        Me.Label150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.RightColor = System.Drawing.Color.Black
        Me.Label150.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.TopColor = System.Drawing.Color.Black
        Me.Label150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Height = 0.3937007!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 1.049869!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "text-align: left; "
        Me.Label150.Text = "tan"
        Me.Label150.Top = 8.530184!
        Me.Label150.Width = 0.328084!
        '
        'Label151
        '
        Me.Label151.Border.BottomColor = System.Drawing.Color.Black
        Me.Label151.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.LeftColor = System.Drawing.Color.Black
        Me.Label151.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.RightColor = System.Drawing.Color.Black
        Me.Label151.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.TopColor = System.Drawing.Color.Black
        Me.Label151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Height = 0.1968504!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 1.246719!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label151.Text = "-1"
        Me.Label151.Top = 8.5958!
        Me.Label151.Width = 0.1312336!
        '
        'Label152
        '
        Me.Label152.Border.BottomColor = System.Drawing.Color.Black
        Me.Label152.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.LeftColor = System.Drawing.Color.Black
        Me.Label152.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.RightColor = System.Drawing.Color.Black
        Me.Label152.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.TopColor = System.Drawing.Color.Black
        Me.Label152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Height = 0.1968503!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 1.509186!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "text-align: center; "
        Me.Label152.Text = " P ・ i  + S  ・ Ws"
        Me.Label152.Top = 8.530184!
        Me.Label152.Width = 1.246719!
        '
        'Label153
        '
        Me.Label153.Border.BottomColor = System.Drawing.Color.Black
        Me.Label153.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.LeftColor = System.Drawing.Color.Black
        Me.Label153.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.RightColor = System.Drawing.Color.Black
        Me.Label153.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.TopColor = System.Drawing.Color.Black
        Me.Label153.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Height = 0.1968503!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 1.509186!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "text-align: center; "
        Me.Label153.Text = "2Hs'"
        Me.Label153.Top = 8.727034!
        Me.Label153.Width = 1.246719!
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.Black
        Me.Label154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.LeftColor = System.Drawing.Color.Black
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.RightColor = System.Drawing.Color.Black
        Me.Label154.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.TopColor = System.Drawing.Color.Black
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Height = 0.3937006!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 1.377953!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label154.Text = "("
        Me.Label154.Top = 8.530184!
        Me.Label154.Width = 0.1312335!
        '
        'Label155
        '
        Me.Label155.Border.BottomColor = System.Drawing.Color.Black
        Me.Label155.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.LeftColor = System.Drawing.Color.Black
        Me.Label155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.RightColor = System.Drawing.Color.Black
        Me.Label155.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.TopColor = System.Drawing.Color.Black
        Me.Label155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Height = 0.1968505!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 1.968504!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label155.Text = "2"
        Me.Label155.Top = 8.530184!
        Me.Label155.Width = 0.06561688!
        '
        'Label156
        '
        Me.Label156.Border.BottomColor = System.Drawing.Color.Black
        Me.Label156.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Border.LeftColor = System.Drawing.Color.Black
        Me.Label156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Border.RightColor = System.Drawing.Color.Black
        Me.Label156.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Border.TopColor = System.Drawing.Color.Black
        Me.Label156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Height = 0.1968505!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 2.296588!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label156.Text = "2"
        Me.Label156.Top = 8.530184!
        Me.Label156.Width = 0.06561688!
        '
        'Label157
        '
        Me.Label157.Border.BottomColor = System.Drawing.Color.Black
        Me.Label157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.LeftColor = System.Drawing.Color.Black
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.RightColor = System.Drawing.Color.Black
        Me.Label157.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.TopColor = System.Drawing.Color.Black
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Height = 0.3937007!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 3.215223!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label157.Text = "）"
        Me.Label157.Top = 8.530184!
        Me.Label157.Width = 0.1312337!
        '
        'Line17
        '
        Me.Line17.Border.BottomColor = System.Drawing.Color.Black
        Me.Line17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.LeftColor = System.Drawing.Color.Black
        Me.Line17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.RightColor = System.Drawing.Color.Black
        Me.Line17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Border.TopColor = System.Drawing.Color.Black
        Me.Line17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line17.Height = 0!
        Me.Line17.Left = 1.509186!
        Me.Line17.LineWeight = 1!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 8.727035!
        Me.Line17.Width = 1.246719!
        Me.Line17.X1 = 1.509186!
        Me.Line17.X2 = 2.755905!
        Me.Line17.Y1 = 8.727035!
        Me.Line17.Y2 = 8.727035!
        '
        'Label158
        '
        Me.Label158.Border.BottomColor = System.Drawing.Color.Black
        Me.Label158.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Border.LeftColor = System.Drawing.Color.Black
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Border.RightColor = System.Drawing.Color.Black
        Me.Label158.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Border.TopColor = System.Drawing.Color.Black
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Height = 0.3937007!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 2.755905!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "text-align: center; "
        Me.Label158.Text = "+"
        Me.Label158.Top = 8.530184!
        Me.Label158.Width = 0.1968503!
        '
        'Label159
        '
        Me.Label159.Border.BottomColor = System.Drawing.Color.Black
        Me.Label159.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.LeftColor = System.Drawing.Color.Black
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.RightColor = System.Drawing.Color.Black
        Me.Label159.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.TopColor = System.Drawing.Color.Black
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Height = 0.1968505!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 3.083989!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label159.Text = "2"
        Me.Label159.Top = 8.530184!
        Me.Label159.Width = 0.06561688!
        '
        'Label160
        '
        Me.Label160.Border.BottomColor = System.Drawing.Color.Black
        Me.Label160.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Border.LeftColor = System.Drawing.Color.Black
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Border.RightColor = System.Drawing.Color.Black
        Me.Label160.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Border.TopColor = System.Drawing.Color.Black
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Height = 0.1968504!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 2.952756!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "text-align: left; "
        Me.Label160.Text = " h"
        Me.Label160.Top = 8.530184!
        Me.Label160.Width = 0.2624671!
        '
        'Label161
        '
        Me.Label161.Border.BottomColor = System.Drawing.Color.Black
        Me.Label161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.LeftColor = System.Drawing.Color.Black
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.RightColor = System.Drawing.Color.Black
        Me.Label161.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.TopColor = System.Drawing.Color.Black
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Height = 0.1968505!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 3.083989!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label161.Text = "2"
        Me.Label161.Top = 8.727034!
        Me.Label161.Width = 0.06561688!
        '
        'Label162
        '
        Me.Label162.Border.BottomColor = System.Drawing.Color.Black
        Me.Label162.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.LeftColor = System.Drawing.Color.Black
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.RightColor = System.Drawing.Color.Black
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.TopColor = System.Drawing.Color.Black
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Height = 0.1968504!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 2.952756!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "text-align: left; "
        Me.Label162.Text = " S"
        Me.Label162.Top = 8.727034!
        Me.Label162.Width = 0.2624671!
        '
        'Line18
        '
        Me.Line18.Border.BottomColor = System.Drawing.Color.Black
        Me.Line18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.LeftColor = System.Drawing.Color.Black
        Me.Line18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.RightColor = System.Drawing.Color.Black
        Me.Line18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.TopColor = System.Drawing.Color.Black
        Me.Line18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Height = 0!
        Me.Line18.Left = 2.952756!
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 8.727035!
        Me.Line18.Width = 0.2624671!
        Me.Line18.X1 = 2.952756!
        Me.Line18.X2 = 3.215223!
        Me.Line18.Y1 = 8.727035!
        Me.Line18.Y2 = 8.727035!
        '
        'Label163
        '
        Me.Label163.Border.BottomColor = System.Drawing.Color.Black
    End Sub
End Class
