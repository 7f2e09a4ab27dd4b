Partial Public Class Wire_3_3_SI
    Inherits Base_WireSI

#Region "Windows フォーム デザイナによって生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Me.Label148.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.RightColor = System.Drawing.Color.Black
        Me.Label148.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.TopColor = System.Drawing.Color.Black
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.DataField = "WSSakuS"
        Me.Label148.Height = 0.1968504!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 2.427821!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "text-align: center; "
        Me.Label148.Text = "000.00"
        Me.Label148.Top = 6.036745!
        Me.Label148.Width = 0.5249344!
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
        Me.Label150.Height = 0.1968504!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 2.952756!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "text-align: center; "
        Me.Label150.Text = "+"
        Me.Label150.Top = 6.036745!
        Me.Label150.Width = 0.1968505!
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
        Me.Label151.DataField = "PSakuS"
        Me.Label151.Height = 0.1968504!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 3.149606!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "text-align: center; "
        Me.Label151.Text = " 000.00"
        Me.Label151.Top = 6.036745!
        Me.Label151.Width = 0.5249344!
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
        Me.Label152.Height = 0.1968506!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 3.674541!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "text-align: left; "
        Me.Label152.Text = ") ×"
        Me.Label152.Top = 6.036745!
        Me.Label152.Width = 0.3280841!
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
        Me.Label153.DataField = "MSakuS"
        Me.Label153.Height = 0.1968506!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 4.002625!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "text-align: center; "
        Me.Label153.Text = "00.00"
        Me.Label153.Top = 6.036745!
        Me.Label153.Width = 0.4593177!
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
        Me.Label154.Height = 0.1968504!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 4.461942!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "text-align: left; "
        Me.Label154.Text = "  ="
        Me.Label154.Top = 6.036745!
        Me.Label154.Width = 0.328084!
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
        Me.Label155.DataField = "Tmax1S"
        Me.Label155.Height = 0.1968506!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 4.790026!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "text-align: left; "
        Me.Label155.Text = "000.00"
        Me.Label155.Top = 6.036745!
        Me.Label155.Width = 0.4593177!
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
        Me.Label156.DataField = "As"
        Me.Label156.Height = 0.1968502!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 2.296588!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "text-align: center; "
        Me.Label156.Text = "0000.00"
        Me.Label156.Top = 7.020998!
        Me.Label156.Width = 0.5249345!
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
        Me.Label157.DataField = "Es"
        Me.Label157.Height = 0.1968502!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 3.018373!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "text-align: center; "
        Me.Label157.Text = "000.00"
        Me.Label157.Top = 7.020998!
        Me.Label157.Width = 0.4593175!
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
        Me.Label158.Height = 0.1968504!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 2.821522!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "text-align: center; "
        Me.Label158.Text = "×"
        Me.Label158.Top = 7.020998!
        Me.Label158.Width = 0.1968505!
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
        Me.Label159.DataField = "Tmax1S"
        Me.Label159.Height = 0.1968506!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 2.362205!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "text-align: center; "
        Me.Label159.Text = "000.00"
        Me.Label159.Top = 6.824147!
        Me.Label159.Width = 0.4593177!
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
        Me.Label160.Left = 2.821522!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "text-align: center; "
        Me.Label160.Text = "-"
        Me.Label160.Top = 6.824147!
        Me.Label160.Width = 0.1968505!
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
        Me.Label162.DataField = "TWSakuS"
        Me.Label162.Height = 0.1968504!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 3.018373!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "text-align: center; "
        Me.Label162.Text = "0000.00"
        Me.Label162.Top = 6.824147!
        Me.Label162.Width = 0.5249344!
        '
        'Line19
        '
        Me.Line19.Border.BottomColor = System.Drawing.Color.Black
        Me.Line19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.LeftColor = System.Drawing.Color.Black
        Me.Line19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.RightColor = System.Drawing.Color.Black
        Me.Line19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Border.TopColor = System.Drawing.Color.Black
        Me.Line19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 2.230971!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 7.020998!
        Me.Line19.Width = 1.312336!
        Me.Line19.X1 = 2.230971!
        Me.Line19.X2 = 3.543307!
        Me.Line19.Y1 = 7.020998!
        Me.Line19.Y2 = 7.020998!
        '
        'Label163
        '
        Me.Label163.Border.BottomColor = System.Drawing.Color.Black
        Me.Label163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.LeftColor = System.Drawing.Color.Black
        Me.Label163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.RightColor = System.Drawing.Color.Black
        Me.Label163.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.TopColor = System.Drawing.Color.Black
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Height = 0.3937009!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 3.543307!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "text-align: left; "
        Me.Label163.Text = "  ="
        Me.Label163.Top = 6.824147!
        Me.Label163.Width = 0.328084!
        '
        'Label164
        '
        Me.Label164.Border.BottomColor = System.Drawing.Color.Black
        Me.Label164.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.LeftColor = System.Drawing.Color.Black
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.RightColor = System.Drawing.Color.Black
        Me.Label164.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.TopColor = System.Drawing.Color.Black
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.DataField = "DeleS"
        Me.Label164.Height = 0.3937007!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 3.871391!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "text-align: left; "
        Me.Label164.Text = "00.00000"
        Me.Label164.Top = 6.824147!
        Me.Label164.Width = 0.5905512!
        '
        'Label165
        '
        Me.Label165.Border.BottomColor = System.Drawing.Color.Black
        Me.Label165.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.LeftColor = System.Drawing.Color.Black
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.RightColor = System.Drawing.Color.Black
        Me.Label165.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.TopColor = System.Drawing.Color.Black
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Height = 0.1968504!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 1.312336!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "text-align: center; "
        Me.Label165.Text = "1"
        Me.Label165.Top = 7.742782!
        Me.Label165.Width = 0.1312336!
        '
        'Label166
        '
        Me.Label166.Border.BottomColor = System.Drawing.Color.Black
        Me.Label166.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Border.LeftColor = System.Drawing.Color.Black
        Me.Label166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Border.RightColor = System.Drawing.Color.Black
        Me.Label166.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Border.TopColor = System.Drawing.Color.Black
        Me.Label166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Height = 0.1968504!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 1.312336!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "text-align: center; "
        Me.Label166.Text = "2"
        Me.Label166.Top = 7.939632!
        Me.Label166.Width = 0.1312336!
        '
        'Line20
        '
        Me.Line20.Border.BottomColor = System.Drawing.Color.Black
        Me.Line20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.LeftColor = System.Drawing.Color.Black
        Me.Line20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.RightColor = System.Drawing.Color.Black
        Me.Line20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.TopColor = System.Drawing.Color.Black
        Me.Line20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 1.312336!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 7.939632!
        Me.Line20.Width = 0.131234!
        Me.Line20.X1 = 1.312336!
        Me.Line20.X2 = 1.44357!
        Me.Line20.Y1 = 7.939632!
        Me.Line20.Y2 = 7.939632!
        '
        'Label167
        '
        Me.Label167.Border.BottomColor = System.Drawing.Color.Black
        Me.Label167.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.LeftColor = System.Drawing.Color.Black
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.RightColor = System.Drawing.Color.Black
        Me.Label167.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.TopColor = System.Drawing.Color.Black
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Height = 0.3937008!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 1.44357!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "text-align: center; "
        Me.Label167.Text = "×"
        Me.Label167.Top = 7.742782!
        Me.Label167.Width = 0.1968504!
        '
        'Label168
        '
        Me.Label168.Border.BottomColor = System.Drawing.Color.Black
        Me.Label168.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.LeftColor = System.Drawing.Color.Black
        Me.Label168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.RightColor = System.Drawing.Color.Black
        Me.Label168.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.TopColor = System.Drawing.Color.Black
        Me.Label168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Height = 0.3937007!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 1.771654!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "text-align: center; "
        Me.Label168.Text = "1 +"
        Me.Label168.Top = 7.742782!
        Me.Label168.Width = 0.2624672!
        '
        'Label169
        '
        Me.Label169.Border.BottomColor = System.Drawing.Color.Black
        Me.Label169.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.LeftColor = System.Drawing.Color.Black
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.RightColor = System.Drawing.Color.Black
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.TopColor = System.Drawing.Color.Black
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Height = 0.3937007!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 1.64042!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label169.Text = "{"
        Me.Label169.Top = 7.742782!
        Me.Label169.Width = 0.1312337!
        '
        'Label170
        '
        Me.Label170.Border.BottomColor = System.Drawing.Color.Black
        Me.Label170.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.LeftColor = System.Drawing.Color.Black
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.RightColor = System.Drawing.Color.Black
        Me.Label170.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.TopColor = System.Drawing.Color.Black
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Height = 0.3937007!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 2.165354!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "text-align: center; "
        Me.Label170.Text = "1 +"
        Me.Label170.Top = 7.742782!
        Me.Label170.Width = 0.2624672!
        '
        'Label171
        '
        Me.Label171.Border.BottomColor = System.Drawing.Color.Black
        Me.Label171.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.LeftColor = System.Drawing.Color.Black
        Me.Label171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.RightColor = System.Drawing.Color.Black
        Me.Label171.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.TopColor = System.Drawing.Color.Black
        Me.Label171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Height = 0.3937007!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 2.559055!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "text-align: center; "
        Me.Label171.Text = "1 +"
        Me.Label171.Top = 7.742782!
        Me.Label171.Width = 0.2624672!
        '
        'Label172
        '
        Me.Label172.Border.BottomColor = System.Drawing.Color.Black
        Me.Label172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.LeftColor = System.Drawing.Color.Black
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.RightColor = System.Drawing.Color.Black
        Me.Label172.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.TopColor = System.Drawing.Color.Black
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Height = 0.3937006!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 2.427821!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label172.Text = "("
        Me.Label172.Top = 7.742782!
        Me.Label172.Width = 0.1312335!
        '
        'Label178
        '
        Me.Label178.Border.BottomColor = System.Drawing.Color.Black
        Me.Label178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.LeftColor = System.Drawing.Color.Black
        Me.Label178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.RightColor = System.Drawing.Color.Black
        Me.Label178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.TopColor = System.Drawing.Color.Black
        Me.Label178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Height = 0.1968503!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 4.593176!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "text-align: left; "
        Me.Label178.Text = ")"
        Me.Label178.Top = 7.939632!
        Me.Label178.Width = 0.06561666!
        '
        'Label179
        '
        Me.Label179.Border.BottomColor = System.Drawing.Color.Black
        Me.Label179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.LeftColor = System.Drawing.Color.Black
        Me.Label179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.RightColor = System.Drawing.Color.Black
        Me.Label179.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.TopColor = System.Drawing.Color.Black
        Me.Label179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Height = 0.3937007!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 4.658792!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label179.Text = "）"
        Me.Label179.Top = 7.742782!
        Me.Label179.Width = 0.1312337!
        '
        'Label180
        '
        Me.Label180.Border.BottomColor = System.Drawing.Color.Black
        Me.Label180.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.LeftColor = System.Drawing.Color.Black
        Me.Label180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.RightColor = System.Drawing.Color.Black
        Me.Label180.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.TopColor = System.Drawing.Color.Black
        Me.Label180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Height = 0.3937008!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.790026!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "text-align: center; "
        Me.Label180.Text = "×"
        Me.Label180.Top = 7.742782!
        Me.Label180.Width = 0.1968505!
        '
        'Label182
        '
        Me.Label182.Border.BottomColor = System.Drawing.Color.Black
        Me.Label182.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.LeftColor = System.Drawing.Color.Black
        Me.Label182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.RightColor = System.Drawing.Color.Black
        Me.Label182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.TopColor = System.Drawing.Color.Black
        Me.Label182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.DataField = "DeleS"
        Me.Label182.Height = 0.3937007!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 4.986876!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: left; "
        Me.Label182.Text = "00.00000"
        Me.Label182.Top = 7.742782!
        Me.Label182.Width = 0.5905512!
        '
        'Label184
        '
        Me.Label184.Border.BottomColor = System.Drawing.Color.Black
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.LeftColor = System.Drawing.Color.Black
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.RightColor = System.Drawing.Color.Black
        Me.Label184.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.TopColor = System.Drawing.Color.Black
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Height = 0.3937009!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 5.708662!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "text-align: left; "
        Me.Label184.Text = "  ="
        Me.Label184.Top = 7.742782!
        Me.Label184.Width = 0.328084!
        '
        'Label185
        '
        Me.Label185.Border.BottomColor = System.Drawing.Color.Black
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.LeftColor = System.Drawing.Color.Black
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.RightColor = System.Drawing.Color.Black
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.TopColor = System.Drawing.Color.Black
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.DataField = "EeS"
        Me.Label185.Height = 0.3937008!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 6.036745!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: left; "
        Me.Label185.Text = "00.000"
        Me.Label185.Top = 7.742782!
        Me.Label185.Width = 0.6541173!
        '
        'Label186
        '
        Me.Label186.Border.BottomColor = System.Drawing.Color.Black
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.Black
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.RightColor = System.Drawing.Color.Black
        Me.Label186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.Black
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.DataField = "L3"
        Me.Label186.Height = 0.1968504!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 2.034121!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = ""
        Me.Label186.Text = "000.0"
        Me.Label186.Top = 8.727034!
        Me.Label186.Width = 0.3937007!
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
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 2.034121!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 8.727035!
        Me.Line21.Width = 0.3936999!
        Me.Line21.X1 = 2.034121!
        Me.Line21.X2 = 2.427821!
        Me.Line21.Y1 = 8.727035!
        Me.Line21.Y2 = 8.727035!
        '
        'Label188
        '
        Me.Label188.Border.BottomColor = System.Drawing.Color.Black
        Me.Label188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.LeftColor = System.Drawing.Color.Black
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.RightColor = System.Drawing.Color.Black
        Me.Label188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.Black
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Height = 0.3937009!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 2.427821!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "text-align: left; "
        Me.Label188.Text = "  ="
        Me.Label188.Top = 8.530184!
        Me.Label188.Width = 0.328084!
        '
        'Label190
        '
        Me.Label190.Border.BottomColor = System.Drawing.Color.Black
        Me.Label190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.LeftColor = System.Drawing.Color.Black
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.RightColor = System.Drawing.Color.Black
        Me.Label190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.TopColor = System.Drawing.Color.Black
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.DataField = "L6"
        Me.Label190.Height = 0.3937005!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 2.755905!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: left; "
        Me.Label190.Text = "0.00000"
        Me.Label190.Top = 8.530184!
        Me.Label190.Width = 0.6468176!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.Black
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.LeftColor = System.Drawing.Color.Black
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.RightColor = System.Drawing.Color.Black
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.TopColor = System.Drawing.Color.Black
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Height = 0.3937005!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 0.7874015!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "text-align: left; vertical-align: middle; "
        Me.Label192.Text = "     ="
        Me.Label192.Top = 9.84252!
        Me.Label192.Width = 0.5249344!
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
        Me.Line11.Left = 1.44357!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 9.383203!
        Me.Line11.Width = 1.902887!
        Me.Line11.X1 = 1.44357!
        Me.Line11.X2 = 3.346457!
        Me.Line11.Y1 = 9.383203!
        Me.Line11.Y2 = 9.383203!
        '
        'Label194
        '
        Me.Label194.Border.BottomColor = System.Drawing.Color.Black
        Me.Label194.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.LeftColor = System.Drawing.Color.Black
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.RightColor = System.Drawing.Color.Black
        Me.Label194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.TopColor = System.Drawing.Color.Black
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Height = 0.3937006!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 1.44357!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label194.Text = "("
        Me.Label194.Top = 9.645669!
        Me.Label194.Width = 0.1312335!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.Black
        Me.Label195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.LeftColor = System.Drawing.Color.Black
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.RightColor = System.Drawing.Color.Black
        Me.Label195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.TopColor = System.Drawing.Color.Black
        Me.Label195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Height = 0.3937007!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 1.574803!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "text-align: center; "
        Me.Label195.Text = "1 +"
        Me.Label195.Top = 9.645669!
        Me.Label195.Width = 0.2624672!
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
        Me.Label196.Height = 0.1968503!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 2.690289!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "text-align: left; "
        Me.Label196.Text = "× cos ( "
        Me.Label196.Top = 9.84252!
        Me.Label196.Width = 0.5905513!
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
        Me.Label197.DataField = "S2"
        Me.Label197.Height = 0.1968503!
    End Sub

#End Region
End Class
