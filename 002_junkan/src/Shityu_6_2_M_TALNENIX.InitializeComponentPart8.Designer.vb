Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

Partial Public Class Shityu_6_2_M_TALNENIX
    Inherits Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        '
        'Label99
        '
        Me.Label99.Border.RightColor = System.Drawing.Color.Black
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.TopColor = System.Drawing.Color.Black
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Height = 0.1968502!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 3.805774!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "text-align: left; "
        Me.Label99.Text = "）"
        Me.Label99.Top = 9.120734!
        Me.Label99.Width = 0.1312335!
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
        Me.Label100.Height = 0.1968504!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.049869!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "text-align: center; "
        Me.Label100.Text = "2"
        Me.Label100.Top = 9.317585!
        Me.Label100.Width = 2.821522!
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
        Me.Label102.DataField = "SSW"
        Me.Label102.Height = 0.1968502!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.115486!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "text-align: center; "
        Me.Label102.Text = "000.0"
        Me.Label102.Top = 9.120734!
        Me.Label102.Width = 0.3937007!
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
        Me.Label103.DataField = "SSO"
        Me.Label103.Height = 0.1968503!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 1.706037!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "text-align: center; "
        Me.Label103.Text = "000.0"
        Me.Label103.Top = 9.120734!
        Me.Label103.Width = 0.3937007!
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
        Me.Label104.Height = 0.1968504!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 2.099737!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "text-align: left; "
        Me.Label104.Text = ") × ("
        Me.Label104.Top = 9.120734!
        Me.Label104.Width = 0.4593175!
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
        Me.Label105.Height = 0.1968504!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 1.509186!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "text-align: center; "
        Me.Label105.Text = "+"
        Me.Label105.Top = 9.120734!
        Me.Label105.Width = 0.1968505!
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
        Me.Label106.Height = 0.1968502!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 1.049869!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "text-align: left; "
        Me.Label106.Text = "("
        Me.Label106.Top = 9.120734!
        Me.Label106.Width = 0.1312335!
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
        Me.Label107.DataField = "W1MF"
        Me.Label107.Height = 0.1968504!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 2.559055!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "text-align: center; "
        Me.Label107.Text = "00.0000"
        Me.Label107.Top = 9.120734!
        Me.Label107.Width = 0.5249344!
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
        Me.Label110.DataField = "W2M"
        Me.Label110.Height = 0.1968504!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 3.28084!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "text-align: center; "
        Me.Label110.Text = "00.0000"
        Me.Label110.Top = 9.120734!
        Me.Label110.Width = 0.5249343!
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
        Me.Label113.Left = 3.083989!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "text-align: center; "
        Me.Label113.Text = "+"
        Me.Label113.Top = 9.120734!
        Me.Label113.Width = 0.1968504!
        '
        'Line10
        '
        Me.Line10.Border.BottomColor = System.Drawing.Color.Black
        Me.Line10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.LeftColor = System.Drawing.Color.Black
        Me.Line10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.RightColor = System.Drawing.Color.Black
        Me.Line10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.TopColor = System.Drawing.Color.Black
        Me.Line10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Height = 0!
        Me.Line10.Left = 1.049869!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 9.317586!
        Me.Line10.Width = 2.887139!
        Me.Line10.X1 = 1.049869!
        Me.Line10.X2 = 3.937008!
        Me.Line10.Y1 = 9.317586!
        Me.Line10.Y2 = 9.317586!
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
        Me.Label114.Height = 0.3937007!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 1.049869!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "text-align: center; "
        Me.Label114.Text = "+"
        Me.Label114.Top = 9.580052!
        Me.Label114.Width = 0.1968503!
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
        Me.Label115.Height = 0.3937007!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 1.246719!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label115.Text = "("
        Me.Label115.Top = 9.580052!
        Me.Label115.Width = 0.1312336!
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
        Me.Label116.DataField = "SSW"
        Me.Label116.Height = 0.1968503!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.377953!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: center; "
        Me.Label116.Text = "000.0"
        Me.Label116.Top = 9.776902!
        Me.Label116.Width = 0.4593177!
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
        Me.Label117.DataField = "SSO"
        Me.Label117.Height = 0.1968503!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 2.034121!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "text-align: center; "
        Me.Label117.Text = "000.0"
        Me.Label117.Top = 9.776902!
        Me.Label117.Width = 0.4593177!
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
        Me.Label118.Height = 0.3937007!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 1.83727!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: center; "
        Me.Label118.Text = "+"
        Me.Label118.Top = 9.580052!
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
        Me.Label119.DataField = "SHW"
        Me.Label119.Height = 0.1968504!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 1.377953!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "text-align: center; "
        Me.Label119.Text = "0000.0"
        Me.Label119.Top = 9.580052!
        Me.Label119.Width = 0.4593177!
        '
        'Label120
        '
        Me.Label120.Border.BottomColor = System.Drawing.Color.Black
        Me.Label120.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.LeftColor = System.Drawing.Color.Black
        Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.RightColor = System.Drawing.Color.Black
        Me.Label120.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.TopColor = System.Drawing.Color.Black
        Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.DataField = "SHO"
        Me.Label120.Height = 0.1968504!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 2.034121!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: center; "
        Me.Label120.Text = "0000.0"
        Me.Label120.Top = 9.580052!
        Me.Label120.Width = 0.4593174!
        '
        'Label121
        '
        Me.Label121.Border.BottomColor = System.Drawing.Color.Black
        Me.Label121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.LeftColor = System.Drawing.Color.Black
        Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.RightColor = System.Drawing.Color.Black
        Me.Label121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.TopColor = System.Drawing.Color.Black
        Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Height = 0.3937007!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 2.493438!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label121.Text = "）"
        Me.Label121.Top = 9.580052!
        Me.Label121.Width = 0.1312337!
        '
        'Label122
        '
        Me.Label122.Border.BottomColor = System.Drawing.Color.Black
        Me.Label122.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.LeftColor = System.Drawing.Color.Black
        Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.RightColor = System.Drawing.Color.Black
        Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.TopColor = System.Drawing.Color.Black
        Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Height = 0.3937007!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 2.624672!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: center; "
        Me.Label122.Text = "×"
        Me.Label122.Top = 9.580052!
        Me.Label122.Width = 0.1968502!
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
        Me.Line11.Left = 1.377953!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 9.776903!
        Me.Line11.Width = 0.459317!
        Me.Line11.X1 = 1.377953!
        Me.Line11.X2 = 1.83727!
        Me.Line11.Y1 = 9.776903!
        Me.Line11.Y2 = 9.776903!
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
        Me.Line12.Left = 2.034121!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 9.776903!
        Me.Line12.Width = 0.459317!
        Me.Line12.X1 = 2.034121!
        Me.Line12.X2 = 2.493438!
        Me.Line12.Y1 = 9.776903!
        Me.Line12.Y2 = 9.776903!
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
        Me.Label124.DataField = "HBBF"
        Me.Label124.Height = 0.3937009!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 2.952756!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = ""
        Me.Label124.Text = "00000.00"
        Me.Label124.Top = 9.580052!
        Me.Label124.Width = 0.5905511!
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
        Me.Label125.DataField = "HBBE"
        Me.Label125.Height = 0.3937009!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.740157!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = ""
        Me.Label125.Text = "00000.00"
        Me.Label125.Top = 9.580052!
        Me.Label125.Width = 0.5905511!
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
        Me.Label126.Height = 0.3937007!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 2.821522!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: left; "
        Me.Label126.Text = "("
        Me.Label126.Top = 9.580052!
        Me.Label126.Width = 0.1312337!
        '
        'Label128
        '
        Me.Label128.Border.BottomColor = System.Drawing.Color.Black
        Me.Label128.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.LeftColor = System.Drawing.Color.Black
        Me.Label128.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.RightColor = System.Drawing.Color.Black
        Me.Label128.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.TopColor = System.Drawing.Color.Black
        Me.Label128.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Height = 0.3937007!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.543307!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: center; "
        Me.Label128.Text = "+"
        Me.Label128.Top = 9.580052!
        Me.Label128.Width = 0.1968502!
        '
        'Label129
        '
        Me.Label129.Border.BottomColor = System.Drawing.Color.Black
        Me.Label129.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.LeftColor = System.Drawing.Color.Black
        Me.Label129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.RightColor = System.Drawing.Color.Black
        Me.Label129.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.TopColor = System.Drawing.Color.Black
        Me.Label129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Height = 0.3937007!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.330709!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "text-align: left; "
        Me.Label129.Text = "）"
        Me.Label129.Top = 9.580052!
        Me.Label129.Width = 0.1312337!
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
        Me.Label130.Height = 0.1968503!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 0.5249344!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: left; "
        Me.Label130.Text = "     ="
        Me.Label130.Top = 10.03937!
        Me.Label130.Width = 0.5249344!
        '
        'Label131
        '
        Me.Label131.Border.BottomColor = System.Drawing.Color.Black
        Me.Label131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.LeftColor = System.Drawing.Color.Black
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.RightColor = System.Drawing.Color.Black
        Me.Label131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.TopColor = System.Drawing.Color.Black
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.DataField = "SVFB"
        Me.Label131.Height = 0.1968505!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 1.049869!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = ""
        Me.Label131.Text = "000000.00"
        Me.Label131.Top = 10.03937!
        Me.Label131.Width = 0.656168!
        '
        'Label134
        '
        Me.Label134.Border.BottomColor = System.Drawing.Color.Black
        Me.Label134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.LeftColor = System.Drawing.Color.Black
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.RightColor = System.Drawing.Color.Black
        Me.Label134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.TopColor = System.Drawing.Color.Black
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Height = 0.1968505!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 1.771654!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: left; "
        Me.Label134.Text = "(kgf)"
        Me.Label134.Top = 10.03937!
        Me.Label134.Width = 0.4593176!
        '
        'Line26
        '
        Me.Line26.Border.BottomColor = System.Drawing.Color.Black
        Me.Line26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.LeftColor = System.Drawing.Color.Black
        Me.Line26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.RightColor = System.Drawing.Color.Black
        Me.Line26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.TopColor = System.Drawing.Color.Black
        Me.Line26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Height = 0!
        Me.Line26.Left = 1.509186!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 3.47769!
        Me.Line26.Width = 2.296588!
        Me.Line26.X1 = 1.509186!
        Me.Line26.X2 = 3.805774!
        Me.Line26.Y1 = 3.47769!
        Me.Line26.Y2 = 3.47769!
        '
        'Label51
        '
        Me.Label51.Border.BottomColor = System.Drawing.Color.Black
        Me.Label51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.LeftColor = System.Drawing.Color.Black
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.RightColor = System.Drawing.Color.Black
        Me.Label51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.TopColor = System.Drawing.Color.Black
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Height = 0.1968505!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.5249344!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: left; "
        Me.Label51.Text = "     ="
        Me.Label51.Top = 5.249344!
        Me.Label51.Width = 0.5249344!
        '
        'Shityu_6_2_M_TALNENIX
        '
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f"& _ 
            "ont-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertic"& _ 
            "al-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label183,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label148,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label147,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label149,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label150,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label151,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label152,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label153,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label154,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label155,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label156,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label157,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label158,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label159,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label160,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label161,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label162,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label163,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label164,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label165,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label166,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label167,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label168,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label169,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label170,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label171,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label172,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label173,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label174,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label175,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label176,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label177,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label178,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label179,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label180,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label181,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label182,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label184,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label185,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label187,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label188,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label189,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label190,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label191,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label192,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label193,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label196,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label197,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label198,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label199,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label200,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label201,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label202,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label203,System.ComponentModel.ISupportInitialize).EndInit

    End Sub
End Class
