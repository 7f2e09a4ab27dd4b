Partial Public Class Shityu_6_2_M
    Inherits Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label150.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto"& _
            "m; "
        Me.Label150.Text = "S2"
        Me.Label150.Top = 0.2416339!
        Me.Label150.Width = 0.1312336!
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
        Me.Label151.Left = 1.049869!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto"& _
            "m; "
        Me.Label151.Text = "S1"
        Me.Label151.Top = 0.2416339!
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
        Me.Label152.DataField = "SVS1"
        Me.Label152.Height = 0.1968504!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 1.902887!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "text-align: center; "
        Me.Label152.Tag = "00"
        Me.Label152.Text = "000000.00"
        Me.Label152.Top = 0.2416339!
        Me.Label152.Width = 0.656168!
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
        Me.Label153.DataField = "SVS2"
        Me.Label153.Height = 0.1968504!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 2.755905!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "text-align: center; "
        Me.Label153.Text = "000000.00"
        Me.Label153.Top = 0.2416339!
        Me.Label153.Width = 0.6561679!
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.Black
        Me.Label154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.LeftColor = System.Drawing.Color.Black
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label154.HyperLink = Nothing
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Left = 2.559055!
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Name = "Label154"
        Me.Label154.Style = "text-align: center; "
        Me.Label154.Text = "+"
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Top = 0.2416339!
        CType(Me.Label154, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
        '
        'Label155
        '
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label155.HyperLink = Nothing
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Left = 3.412073!
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Name = "Label155"
        Me.Label155.Style = "text-align: left; "
        Me.Label155.Text = "  ="
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Top = 0.2416339!
        CType(Me.Label155, DataDynamics.ActiveReports.ARControl).Width = 0.3280841!
        '
        'Label156
        '
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).DataField = "SVS"
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label156.HyperLink = Nothing
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Left = 3.740157!
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Name = "Label156"
        Me.Label156.Style = "text-align: left; "
        Me.Label156.Text = "000000.00"
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Top = 0.2416339!
        CType(Me.Label156, DataDynamics.ActiveReports.ARControl).Width = 0.7217848!
        '
        'Label157
        '
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label157.HyperLink = Nothing
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Left = 4.527559!
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Name = "Label157"
        Me.Label157.Style = "text-align: left; "
        Me.Label157.Text = "(kN)"
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Top = 0.2416339!
        CType(Me.Label157, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label158
        '
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label158.HyperLink = Nothing
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Name = "Label158"
        Me.Label158.Style = "text-align: left; "
        Me.Label158.Text = "復索分"
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Top = 0.5697179!
        CType(Me.Label158, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
        '
        'Label159
        '
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label159.HyperLink = Nothing
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Name = "Label159"
        Me.Label159.Style = "text-align: left; "
        Me.Label159.Text = "V   ="
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label159, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label160
        '
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label160.HyperLink = Nothing
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Left = 0.5905512!
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Name = "Label160"
        Me.Label160.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middle;" & _
            " "
        Me.Label160.Text = "f1"
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Top = 0.817586!
        CType(Me.Label160, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label161
        '
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label161.HyperLink = Nothing
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Name = "Label161"
        Me.Label161.Style = "text-align: center; "
        Me.Label161.Text = "Pf ・ ( i  + i  )"
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Width = 1.246719!
        '
        'Label162
        '
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label162.HyperLink = Nothing
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Left = 1.64042!
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Name = "Label162"
        Me.Label162.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label162.Text = "1"
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label162, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label163
        '
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label163.HyperLink = Nothing
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Left = 1.968504!
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Name = "Label163"
        Me.Label163.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label163.Text = "2"
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label163, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label164
        '
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label164.HyperLink = Nothing
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Name = "Label164"
        Me.Label164.Style = "text-align: center; "
        Me.Label164.Text = "2"
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Label164, DataDynamics.ActiveReports.ARControl).Width = 1.246719!
        '
        'Label165
        '
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label165.HyperLink = Nothing
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Name = "Label165"
        Me.Label165.Style = "text-align: center; "
        Me.Label165.Text = "+"
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label166
        '
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label166.HyperLink = Nothing
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Left = 2.427821!
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Name = "Label166"
        Me.Label166.Style = "text-align: center; "
        Me.Label166.Text = "2"
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Width = 1.115486!
        '
        'Label167
        '
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label167.HyperLink = Nothing
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Left = 2.624672!
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Name = "Label167"
        Me.Label167.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label167.Text = "1"
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label168
        '
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label168.HyperLink = Nothing
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Name = "Label168"
        Me.Label168.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label168.Text = "2"
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label169
        '
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label169.HyperLink = Nothing
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Left = 3.543307!
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Name = "Label169"
        Me.Label169.Style = "text-align: center; "
        Me.Label169.Text = "+"
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label170
        '
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label170.HyperLink = Nothing
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Left = 4.593176!
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Name = "Label170"
        Me.Label170.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label170.Text = "）"
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label171
        '
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Height = 0.3937006!
        Me.Label171.HyperLink = Nothing
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Left = 3.740157!
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Name = "Label171"
        Me.Label171.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label171.Text = "("
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label171, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        '
        'Label172
        '
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label172.HyperLink = Nothing
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Left = 3.871391!
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Name = "Label172"
        Me.Label172.Style = "text-align: left; "
        Me.Label172.Text = " S"
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Label172, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        '
        'Label173
        '
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label173.HyperLink = Nothing
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Left = 3.871391!
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Name = "Label173"
        Me.Label173.Style = "text-align: left; "
        Me.Label173.Text = " h"
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        '
        'Label174
        '
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label174.HyperLink = Nothing
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Left = 4.330709!
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Name = "Label174"
        Me.Label174.Style = "text-align: left; "
        Me.Label174.Text = " h"
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        '
        'Label175
        '
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label175.HyperLink = Nothing
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Left = 4.330709!
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Name = "Label175"
        Me.Label175.Style = "text-align: left; "
        Me.Label175.Text = " S"
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        '
        'Label176
        '
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label176.HyperLink = Nothing
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Left = 4.133858!
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Name = "Label176"
        Me.Label176.Style = "text-align: center; "
        Me.Label176.Text = "+"
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label177
        '
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label177.HyperLink = Nothing
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Left = 4.002625!
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Name = "Label177"
        Me.Label177.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label177.Text = "1"
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Label177, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label178
        '
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label178.HyperLink = Nothing
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Left = 4.461942!
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Name = "Label178"
        Me.Label178.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label178.Text = "2"
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label179
        '
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label179.HyperLink = Nothing
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Left = 4.002625!
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Name = "Label179"
        Me.Label179.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label179.Text = "1"
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label180
        '
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label180.HyperLink = Nothing
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Left = 4.461942!
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Name = "Label180"
        Me.Label180.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label180.Text = "2"
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label181
        '
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label181.HyperLink = Nothing
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Left = 2.427821!
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Name = "Label181"
        Me.Label181.Style = "text-align: center; "
        Me.Label181.Text = "( S  + S  ) ・Wf'"
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label181, DataDynamics.ActiveReports.ARControl).Width = 1.115486!
        '
        'Line17
        '
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        Me.Line17.LineWeight = 1.0!
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Name = "Line17"
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Width = 1.246719!
        Me.Line17.X1 = 0.984252!
        Me.Line17.X2 = 2.230971!
        Me.Line17.Y1 = 0.883203!
        Me.Line17.Y2 = 0.883203!
        '
        'Line18
        '
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Left = 2.427821!
        Me.Line18.LineWeight = 1.0!
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Name = "Line18"
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Line18, DataDynamics.ActiveReports.ARControl).Width = 1.115486!
        Me.Line18.X1 = 2.427821!
        Me.Line18.X2 = 3.543307!
        Me.Line18.Y1 = 0.883203!
        Me.Line18.Y2 = 0.883203!
        '
        'Line19
        '
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Left = 3.871391!
        Me.Line19.LineWeight = 1.0!
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Name = "Line19"
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Line19, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        Me.Line19.X1 = 3.871391!
        Me.Line19.X2 = 4.133858!
        Me.Line19.Y1 = 0.883203!
        Me.Line19.Y2 = 0.883203!
        '
        'Line20
        '
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Left = 4.330709!
        Me.Line20.LineWeight = 1.0!
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Name = "Line20"
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Top = 0.883203!
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Width = 0.2624669!
        Me.Line20.X1 = 4.330709!
        Me.Line20.X2 = 4.593176!
        Me.Line20.Y1 = 0.883203!
        Me.Line20.Y2 = 0.883203!
        '
        'Label182
        '
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label182.HyperLink = Nothing
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Left = 4.72441!
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Name = "Label182"
        Me.Label182.Style = "text-align: center; "
        Me.Label182.Text = "・ Hf'"
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Top = 0.6863523!
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
        '
        'Label1
        '
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label1.HyperLink = Nothing
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Name = "Label1"
        Me.Label1.Style = "text-align: left; "
        Me.Label1.Text = "    ="
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Top = 1.14567!
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Width = 0.4624344!
        '
        'Label184
        '
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label184.HyperLink = Nothing
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Left = 0.9769523!
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Name = "Label184"
        Me.Label184.Style = "text-align: center; "
        Me.Label184.Text = "2"
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Top = 1.342519!
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
        '
        'Label185
        '
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).DataField = "PChuMF"
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label185.HyperLink = Nothing
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Left = 0.9769523!
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Name = "Label185"
        Me.Label185.Style = "text-align: center; "
        Me.Label185.Text = "0000.00"
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Top = 1.14567!
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label187
        '
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label187.HyperLink = Nothing
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Left = 2.420521!
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Name = "Label187"
        Me.Label187.Style = "text-align: center; "
        Me.Label187.Text = "+"
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Top = 1.14567!
        CType(Me.Label187, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label188
        '
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).DataField = "SSW"
    End Sub
End Class
