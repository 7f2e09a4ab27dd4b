Partial Public Class Shityu_6_2_M_TALNENIX
    Inherits Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.RightColor = System.Drawing.Color.Black
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.TopColor = System.Drawing.Color.Black
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Height = 0.1968504!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 3.076689!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "text-align: center; "
        Me.Label192.Text = "+"
        Me.Label192.Top = 1.312336!
        Me.Label192.Width = 0.1968505!
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.Black
        Me.Label193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.LeftColor = System.Drawing.Color.Black
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.RightColor = System.Drawing.Color.Black
        Me.Label193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.TopColor = System.Drawing.Color.Black
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Height = 0.3937007!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 1.049869!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "text-align: center; "
        Me.Label193.Text = "+"
        Me.Label193.Top = 1.771654!
        Me.Label193.Width = 0.1968505!
        '
        'Label196
        '
        Me.Label196.Border.BottomColor = System.Drawing.Color.Black
        Me.Label196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Border.LeftColor = System.Drawing.Color.Black
        Me.Label196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Border.RightColor = System.Drawing.Color.Black
        Me.Label196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Border.TopColor = System.Drawing.Color.Black
        Me.Label196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.DataField = "W1MF"
        Me.Label196.Height = 0.1968503!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 3.995325!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "text-align: center; "
        Me.Label196.Text = "00.0000"
        Me.Label196.Top = 1.312336!
        Me.Label196.Width = 0.5249343!
        '
        'Label197
        '
        Me.Label197.Border.BottomColor = System.Drawing.Color.Black
        Me.Label197.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.LeftColor = System.Drawing.Color.Black
        Me.Label197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.RightColor = System.Drawing.Color.Black
        Me.Label197.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.TopColor = System.Drawing.Color.Black
        Me.Label197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Height = 0.3937007!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 1.246719!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label197.Text = "("
        Me.Label197.Top = 1.771654!
        Me.Label197.Width = 0.1312336!
        '
        'Label198
        '
        Me.Label198.Border.BottomColor = System.Drawing.Color.Black
        Me.Label198.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.LeftColor = System.Drawing.Color.Black
        Me.Label198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.RightColor = System.Drawing.Color.Black
        Me.Label198.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.TopColor = System.Drawing.Color.Black
        Me.Label198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.DataField = "SSW"
        Me.Label198.Height = 0.1968503!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 1.377953!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "text-align: center; "
        Me.Label198.Text = "000.0"
        Me.Label198.Top = 1.968504!
        Me.Label198.Width = 0.4593177!
        '
        'Label199
        '
        Me.Label199.Border.BottomColor = System.Drawing.Color.Black
        Me.Label199.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.LeftColor = System.Drawing.Color.Black
        Me.Label199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.RightColor = System.Drawing.Color.Black
        Me.Label199.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.TopColor = System.Drawing.Color.Black
        Me.Label199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.DataField = "SSO"
        Me.Label199.Height = 0.1968503!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 2.034121!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "text-align: center; "
        Me.Label199.Text = "000.0"
        Me.Label199.Top = 1.968504!
        Me.Label199.Width = 0.4593177!
        '
        'Label200
        '
        Me.Label200.Border.BottomColor = System.Drawing.Color.Black
        Me.Label200.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.LeftColor = System.Drawing.Color.Black
        Me.Label200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.RightColor = System.Drawing.Color.Black
        Me.Label200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.TopColor = System.Drawing.Color.Black
        Me.Label200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Height = 0.3937007!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 1.83727!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "text-align: center; "
        Me.Label200.Text = "+"
        Me.Label200.Top = 1.771654!
        Me.Label200.Width = 0.1968505!
        '
        'Label201
        '
        Me.Label201.Border.BottomColor = System.Drawing.Color.Black
        Me.Label201.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.LeftColor = System.Drawing.Color.Black
        Me.Label201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.RightColor = System.Drawing.Color.Black
        Me.Label201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.TopColor = System.Drawing.Color.Black
        Me.Label201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.DataField = "SHW"
        Me.Label201.Height = 0.1968504!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 1.377953!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "text-align: center; "
        Me.Label201.Text = "0000.0"
        Me.Label201.Top = 1.771654!
        Me.Label201.Width = 0.4593177!
        '
        'Label202
        '
        Me.Label202.Border.BottomColor = System.Drawing.Color.Black
        Me.Label202.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.LeftColor = System.Drawing.Color.Black
        Me.Label202.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.RightColor = System.Drawing.Color.Black
        Me.Label202.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.TopColor = System.Drawing.Color.Black
        Me.Label202.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.DataField = "SHO"
        Me.Label202.Height = 0.1968504!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 2.034121!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "text-align: center; "
        Me.Label202.Text = "0000.0"
        Me.Label202.Top = 1.771654!
        Me.Label202.Width = 0.4593174!
        '
        'Label203
        '
        Me.Label203.Border.BottomColor = System.Drawing.Color.Black
        Me.Label203.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.LeftColor = System.Drawing.Color.Black
        Me.Label203.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.RightColor = System.Drawing.Color.Black
        Me.Label203.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.TopColor = System.Drawing.Color.Black
        Me.Label203.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Height = 0.3937007!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 2.493438!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label203.Text = "）"
        Me.Label203.Top = 1.771654!
        Me.Label203.Width = 0.1312337!
        '
        'Label204
        '
        Me.Label204.Border.BottomColor = System.Drawing.Color.Black
        Me.Label204.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.LeftColor = System.Drawing.Color.Black
        Me.Label204.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.RightColor = System.Drawing.Color.Black
        Me.Label204.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.TopColor = System.Drawing.Color.Black
        Me.Label204.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Height = 0.3937007!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 2.624672!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "text-align: center; "
        Me.Label204.Text = "×"
        Me.Label204.Top = 1.771654!
        Me.Label204.Width = 0.1968502!
        '
        'Line22
        '
        Me.Line22.Border.BottomColor = System.Drawing.Color.Black
        Me.Line22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.LeftColor = System.Drawing.Color.Black
        Me.Line22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.RightColor = System.Drawing.Color.Black
        Me.Line22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.TopColor = System.Drawing.Color.Black
        Me.Line22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Height = 0!
        Me.Line22.Left = 1.377953!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 1.968504!
        Me.Line22.Width = 0.459317!
        Me.Line22.X1 = 1.377953!
        Me.Line22.X2 = 1.83727!
        Me.Line22.Y1 = 1.968504!
        Me.Line22.Y2 = 1.968504!
        '
        'Line23
        '
        Me.Line23.Border.BottomColor = System.Drawing.Color.Black
        Me.Line23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.LeftColor = System.Drawing.Color.Black
        Me.Line23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.RightColor = System.Drawing.Color.Black
        Me.Line23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.TopColor = System.Drawing.Color.Black
        Me.Line23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Height = 0!
        Me.Line23.Left = 2.034121!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.968504!
        Me.Line23.Width = 0.459317!
        Me.Line23.X1 = 2.034121!
        Me.Line23.X2 = 2.493438!
        Me.Line23.Y1 = 1.968504!
        Me.Line23.Y2 = 1.968504!
        '
        'Label205
        '
        Me.Label205.Border.BottomColor = System.Drawing.Color.Black
        Me.Label205.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.LeftColor = System.Drawing.Color.Black
        Me.Label205.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.RightColor = System.Drawing.Color.Black
        Me.Label205.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.TopColor = System.Drawing.Color.Black
        Me.Label205.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.DataField = "HTMmaxF"
        Me.Label205.Height = 0.3937008!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 2.821522!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "text-align: left; "
        Me.Label205.Text = "000000.00"
        Me.Label205.Top = 1.771654!
        Me.Label205.Width = 0.6561678!
        '
        'Label206
        '
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black
        Me.Label206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black
        Me.Label206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.RightColor = System.Drawing.Color.Black
        Me.Label206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.TopColor = System.Drawing.Color.Black
        Me.Label206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Height = 0.1968502!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.5905512!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "text-align: left; "
        Me.Label206.Text = "   ="
        Me.Label206.Top = 2.230971!
        Me.Label206.Width = 0.3791012!
        '
        'Label207
        '
        Me.Label207.Border.BottomColor = System.Drawing.Color.Black
        Me.Label207.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.LeftColor = System.Drawing.Color.Black
        Me.Label207.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.RightColor = System.Drawing.Color.Black
        Me.Label207.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.TopColor = System.Drawing.Color.Black
        Me.Label207.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.DataField = "SVF1"
        Me.Label207.Height = 0.1968505!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 0.9696524!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "text-align: left; "
        Me.Label207.Text = "000000.00"
        Me.Label207.Top = 2.230971!
        Me.Label207.Width = 0.656168!
        '
        'Label208
        '
        Me.Label208.Border.BottomColor = System.Drawing.Color.Black
        Me.Label208.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.LeftColor = System.Drawing.Color.Black
        Me.Label208.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.RightColor = System.Drawing.Color.Black
        Me.Label208.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.TopColor = System.Drawing.Color.Black
        Me.Label208.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Height = 0.1968504!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 1.660187!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "text-align: left; "
        Me.Label208.Text = "(kgf)"
        Me.Label208.Top = 2.230971!
        Me.Label208.Width = 0.5249344!
        '
        'Label280
        '
        Me.Label280.Border.BottomColor = System.Drawing.Color.Black
        Me.Label280.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.LeftColor = System.Drawing.Color.Black
        Me.Label280.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.RightColor = System.Drawing.Color.Black
        Me.Label280.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.TopColor = System.Drawing.Color.Black
        Me.Label280.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Height = 0.1968502!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 2.617372!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "text-align: left; "
        Me.Label280.Text = "("
        Me.Label280.Top = 1.312336!
        Me.Label280.Width = 0.1312335!
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Height = 0!
        Me.Line21.Left = 2.617373!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 1.509186!
        Me.Line21.Width = 1.902887!
        Me.Line21.X1 = 2.617373!
        Me.Line21.X2 = 4.520259!
        Me.Line21.Y1 = 1.509186!
        Me.Line21.Y2 = 1.509186!
        '
        'Label63
        '
        Me.Label63.Border.BottomColor = System.Drawing.Color.Black
        Me.Label63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.LeftColor = System.Drawing.Color.Black
        Me.Label63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.RightColor = System.Drawing.Color.Black
        Me.Label63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Border.TopColor = System.Drawing.Color.Black
        Me.Label63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label63.Height = 0.1968504!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 1.501886!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "text-align: left; "
        Me.Label63.Text = "× ("
        Me.Label63.Top = 1.312336!
        Me.Label63.Width = 0.3280841!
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
        Me.Label84.DataField = "SI2"
        Me.Label84.Height = 0.1968504!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 2.158054!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "text-align: left; "
        Me.Label84.Text = "00"
        Me.Label84.Top = 1.312336!
        Me.Label84.Width = 0.1968505!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.Black
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.LeftColor = System.Drawing.Color.Black
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.RightColor = System.Drawing.Color.Black
        Me.Label70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.TopColor = System.Drawing.Color.Black
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Height = 0.1968504!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 1.961204!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "text-align: center; "
        Me.Label70.Text = "+"
        Me.Label70.Top = 1.312336!
        Me.Label70.Width = 0.1968504!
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
        Me.Label80.DataField = "SI1"
        Me.Label80.Height = 0.1968502!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 1.764353!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: left; "
        Me.Label80.Text = "00"
        Me.Label80.Top = 1.312336!
        Me.Label80.Width = 0.1968504!
        '
        'Label71
        '
        Me.Label71.Border.BottomColor = System.Drawing.Color.Black
        Me.Label71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.LeftColor = System.Drawing.Color.Black
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.RightColor = System.Drawing.Color.Black
        Me.Label71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.TopColor = System.Drawing.Color.Black
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Height = 0.1968502!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.354904!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "text-align: left; "
        Me.Label71.Text = ")"
        Me.Label71.Top = 1.312336!
        Me.Label71.Width = 0.1312335!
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
        Me.Line28.Left = 0.9769523!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 1.509186!
        Me.Line28.Width = 1.443569!
        Me.Line28.X1 = 0.9769523!
        Me.Line28.X2 = 2.420521!
        Me.Line28.Y1 = 1.509186!
        Me.Line28.Y2 = 1.509186!
        '
        'Label209
        '
        Me.Label209.Border.BottomColor = System.Drawing.Color.Black
        Me.Label209.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.LeftColor = System.Drawing.Color.Black
        Me.Label209.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.RightColor = System.Drawing.Color.Black
        Me.Label209.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.TopColor = System.Drawing.Color.Black
        Me.Label209.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Height = 0.1968504!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 0.3937007!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "text-align: left; "
        Me.Label209.Text = "復索傾斜角"
        Me.Label209.Top = 2.559055!
        Me.Label209.Width = 1.44357!
        '
        'Label210
        '
        Me.Label210.Border.BottomColor = System.Drawing.Color.Black
        Me.Label210.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.LeftColor = System.Drawing.Color.Black
        Me.Label210.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.RightColor = System.Drawing.Color.Black
        Me.Label210.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.TopColor = System.Drawing.Color.Black
        Me.Label210.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Height = 0.3937008!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.5249344!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "text-align: left; "
        Me.Label210.Text = "φ   ="
        Me.Label210.Top = 2.821522!
        Me.Label210.Width = 0.5249344!
        '
        'Label211
        '
        Me.Label211.Border.BottomColor = System.Drawing.Color.Black
        Me.Label211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.LeftColor = System.Drawing.Color.Black
        Me.Label211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.RightColor = System.Drawing.Color.Black
        Me.Label211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.TopColor = System.Drawing.Color.Black
        Me.Label211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Height = 0.1968504!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 0.656168!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middle" & _
            "; "
        Me.Label211.Text = "f1"
        Me.Label211.Top = 2.952756!
        Me.Label211.Width = 0.1312336!
        '
        'Label212
        '
        Me.Label212.Border.BottomColor = System.Drawing.Color.Black
        Me.Label212.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.LeftColor = System.Drawing.Color.Black
        Me.Label212.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.RightColor = System.Drawing.Color.Black
        Me.Label212.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.TopColor = System.Drawing.Color.Black
        Me.Label212.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Height = 0.3937007!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 1.049869!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "text-align: left; "
        Me.Label212.Text = "tan"
        Me.Label212.Top = 2.821522!
        Me.Label212.Width = 0.328084!
        '
        'Label213
        '
        Me.Label213.Border.BottomColor = System.Drawing.Color.Black
        Me.Label213.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.LeftColor = System.Drawing.Color.Black
        Me.Label213.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.RightColor = System.Drawing.Color.Black
        Me.Label213.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.TopColor = System.Drawing.Color.Black
        Me.Label213.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Height = 0.1968504!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 1.246719!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; " & _
            ""
        Me.Label213.Text = "-1"
        Me.Label213.Top = 2.887139!
        Me.Label213.Width = 0.1312336!
        '
        'Label214
        '
        Me.Label214.Border.BottomColor = System.Drawing.Color.Black
        Me.Label214.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.LeftColor = System.Drawing.Color.Black
        Me.Label214.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.RightColor = System.Drawing.Color.Black
        Me.Label214.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.TopColor = System.Drawing.Color.Black
        Me.Label214.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Height = 0.3937006!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 1.377953!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label214.Text = "("
        Me.Label214.Top = 2.821522!
        Me.Label214.Width = 0.1312335!
        '
        'Label215
        '
        Me.Label215.Border.BottomColor = System.Drawing.Color.Black
        Me.Label215.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.LeftColor = System.Drawing.Color.Black
        Me.Label215.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.RightColor = System.Drawing.Color.Black
        Me.Label215.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.TopColor = System.Drawing.Color.Black
        Me.Label215.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Height = 0.1968503!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 1.509186!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "text-align: center; "
        Me.Label215.Text = "2Hf'"
        Me.Label215.Top = 3.018373!
        Me.Label215.Width = 1.246719!
        '
        'Label216
        '
        Me.Label216.Border.BottomColor = System.Drawing.Color.Black
        Me.Label216.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.LeftColor = System.Drawing.Color.Black
        Me.Label216.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.RightColor = System.Drawing.Color.Black
        Me.Label216.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.TopColor = System.Drawing.Color.Black
        Me.Label216.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Height = 0.1968503!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 1.509186!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "text-align: center; "
        Me.Label216.Text = "Pf ・ i  + S  ・ Wf"
        Me.Label216.Top = 2.821522!
        Me.Label216.Width = 1.246719!
        '
        'Label217
        '
        Me.Label217.Border.BottomColor = System.Drawing.Color.Black
        Me.Label217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.LeftColor = System.Drawing.Color.Black
        Me.Label217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.RightColor = System.Drawing.Color.Black
        Me.Label217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.TopColor = System.Drawing.Color.Black
        Me.Label217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Height = 0.1968505!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 1.968504!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label217.Text = "1"
        Me.Label217.Top = 2.821522!
        Me.Label217.Width = 0.06561688!
        '
        'Label218
        '
        Me.Label218.Border.BottomColor = System.Drawing.Color.Black
        Me.Label218.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.LeftColor = System.Drawing.Color.Black
        Me.Label218.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.RightColor = System.Drawing.Color.Black
        Me.Label218.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.TopColor = System.Drawing.Color.Black
        Me.Label218.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Height = 0.1968505!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 2.296588!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label218.Text = "1"
        Me.Label218.Top = 2.821522!
        Me.Label218.Width = 0.06561688!
        '
        'Label219
        '
        Me.Label219.Border.BottomColor = System.Drawing.Color.Black
        Me.Label219.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.LeftColor = System.Drawing.Color.Black
        Me.Label219.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.RightColor = System.Drawing.Color.Black
        Me.Label219.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.TopColor = System.Drawing.Color.Black
        Me.Label219.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Height = 0.3937007!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 3.215223!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label219.Text = "）"
        Me.Label219.Top = 2.821522!
        Me.Label219.Width = 0.1312337!
        '
        'Line24
        '
        Me.Line24.Border.BottomColor = System.Drawing.Color.Black
        Me.Line24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.LeftColor = System.Drawing.Color.Black
        Me.Line24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.RightColor = System.Drawing.Color.Black
        Me.Line24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.TopColor = System.Drawing.Color.Black
        Me.Line24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Height = 0!
        Me.Line24.Left = 1.509186!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 3.018373!
        Me.Line24.Width = 1.246719!
        Me.Line24.X1 = 1.509186!
        Me.Line24.X2 = 2.755905!
        Me.Line24.Y1 = 3.018373!
        Me.Line24.Y2 = 3.018373!
        '
        'Label220
        '
        Me.Label220.Border.BottomColor = System.Drawing.Color.Black
        Me.Label220.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.LeftColor = System.Drawing.Color.Black
        Me.Label220.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.RightColor = System.Drawing.Color.Black
        Me.Label220.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.TopColor = System.Drawing.Color.Black
        Me.Label220.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Height = 0.3937007!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 2.755905!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "text-align: center; "
        Me.Label220.Text = "+"
        Me.Label220.Top = 2.821522!
        Me.Label220.Width = 0.1968503!
        '
        'Label221
        '
        Me.Label221.Border.BottomColor = System.Drawing.Color.Black
        Me.Label221.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.LeftColor = System.Drawing.Color.Black
        Me.Label221.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.RightColor = System.Drawing.Color.Black
        Me.Label221.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.TopColor = System.Drawing.Color.Black
        Me.Label221.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Height = 0.1968505!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 3.083989!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label221.Text = "1"
        Me.Label221.Top = 2.821522!
        Me.Label221.Width = 0.06561688!
        '
        'Label222
        '
        Me.Label222.Border.BottomColor = System.Drawing.Color.Black
        Me.Label222.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.LeftColor = System.Drawing.Color.Black
        Me.Label222.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.RightColor = System.Drawing.Color.Black
        Me.Label222.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.TopColor = System.Drawing.Color.Black
        Me.Label222.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Height = 0.1968504!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 2.952756!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "text-align: left; "
        Me.Label222.Text = " h"
        Me.Label222.Top = 2.821522!
        Me.Label222.Width = 0.2624671!
        '
        'Label223
        '
        Me.Label223.Border.BottomColor = System.Drawing.Color.Black
        Me.Label223.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.LeftColor = System.Drawing.Color.Black
        Me.Label223.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.RightColor = System.Drawing.Color.Black
        Me.Label223.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.TopColor = System.Drawing.Color.Black
        Me.Label223.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Height = 0.1968505!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 3.083989!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label223.Text = "1"
        Me.Label223.Top = 3.018373!
        Me.Label223.Width = 0.06561688!
    End Sub

End Class
