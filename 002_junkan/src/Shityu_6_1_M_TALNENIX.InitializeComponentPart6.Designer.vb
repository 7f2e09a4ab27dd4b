Partial Public Class Shityu_6_1_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.LeftColor = System.Drawing.Color.Black
        Me.Label163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.RightColor = System.Drawing.Color.Black
        Me.Label163.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.TopColor = System.Drawing.Color.Black
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Height = 0.3937008!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 0.5249344!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "text-align: left; "
        Me.Label163.Text = "     ="
        Me.Label163.Top = 8.989501!
        Me.Label163.Width = 0.5249344!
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
        Me.Label164.Height = 0.3937007!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 1.049869!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "text-align: left; "
        Me.Label164.Text = "tan"
        Me.Label164.Top = 8.989501!
        Me.Label164.Width = 0.328084!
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
        Me.Label165.Left = 1.246719!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label165.Text = "-1"
        Me.Label165.Top = 9.055118!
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
        Me.Label166.Height = 0.3937006!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 1.377953!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label166.Text = "("
        Me.Label166.Top = 8.989501!
        Me.Label166.Width = 0.1312335!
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
        Me.Label167.Height = 0.1968501!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 1.509186!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "text-align: right; "
        Me.Label167.Text = "2 ×"
        Me.Label167.Top = 9.186352!
        Me.Label167.Width = 0.984252!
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
        Me.Label168.DataField = "HTMmax"
        Me.Label168.Height = 0.1968501!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 2.493438!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "text-align: left; "
        Me.Label168.Text = "0  000.00"
        Me.Label168.Top = 9.186352!
        Me.Label168.Width = 0.7217849!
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
        Me.Label169.DataField = "PChuMS"
        Me.Label169.Height = 0.1968503!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 1.509186!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "text-align: right; "
        Me.Label169.Text = "0000.00"
        Me.Label169.Top = 8.989501!
        Me.Label169.Width = 0.5249344!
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
        Me.Label171.DataField = "SSO"
        Me.Label171.Height = 0.1968503!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 2.624672!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "text-align: left; "
        Me.Label171.Text = "000.0"
        Me.Label171.Top = 8.989501!
        Me.Label171.Width = 0.3937007!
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
        Me.Label172.Height = 0.1968504!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 3.018373!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "text-align: center; "
        Me.Label172.Text = "×"
        Me.Label172.Top = 8.989501!
        Me.Label172.Width = 0.1968504!
        '
        'Label173
        '
        Me.Label173.Border.BottomColor = System.Drawing.Color.Black
        Me.Label173.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.LeftColor = System.Drawing.Color.Black
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.RightColor = System.Drawing.Color.Black
        Me.Label173.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.TopColor = System.Drawing.Color.Black
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.DataField = "W1MS"
        Me.Label173.Height = 0.1968502!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 3.215223!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "text-align: center; "
        Me.Label173.Text = "00.0000"
        Me.Label173.Top = 8.989501!
        Me.Label173.Width = 0.5905512!
        '
        'Label176
        '
        Me.Label176.Border.BottomColor = System.Drawing.Color.Black
        Me.Label176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.LeftColor = System.Drawing.Color.Black
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.RightColor = System.Drawing.Color.Black
        Me.Label176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.TopColor = System.Drawing.Color.Black
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Height = 0.3937007!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 3.805774!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "text-align: center; "
        Me.Label176.Text = "+"
        Me.Label176.Top = 8.989501!
        Me.Label176.Width = 0.1968505!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.Black
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.LeftColor = System.Drawing.Color.Black
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.RightColor = System.Drawing.Color.Black
        Me.Label177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.TopColor = System.Drawing.Color.Black
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.DataField = "SHO"
        Me.Label177.Height = 0.1968504!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 4.002625!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "text-align: center; "
        Me.Label177.Text = "0000.0"
        Me.Label177.Top = 8.989501!
        Me.Label177.Width = 0.4593174!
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
        Me.Label178.DataField = "SSO"
        Me.Label178.Height = 0.1968503!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 4.002625!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "text-align: center; "
        Me.Label178.Text = "000.0"
        Me.Label178.Top = 9.186352!
        Me.Label178.Width = 0.4593177!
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
        Me.Line20.Left = 4.002625!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 9.186352!
        Me.Line20.Width = 0.4593172!
        Me.Line20.X1 = 4.002625!
        Me.Line20.X2 = 4.461942!
        Me.Line20.Y1 = 9.186352!
        Me.Line20.Y2 = 9.186352!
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
        Me.Label179.Height = 0.3937008!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 4.593176!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "text-align: left; "
        Me.Label179.Text = "  ="
        Me.Label179.Top = 8.989501!
        Me.Label179.Width = 0.328084!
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
        Me.Label180.Height = 0.3937007!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.461942!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label180.Text = "）"
        Me.Label180.Top = 8.989501!
        Me.Label180.Width = 0.1312337!
        '
        'Label181
        '
        Me.Label181.Border.BottomColor = System.Drawing.Color.Black
        Me.Label181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.LeftColor = System.Drawing.Color.Black
        Me.Label181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.RightColor = System.Drawing.Color.Black
        Me.Label181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.TopColor = System.Drawing.Color.Black
        Me.Label181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.DataField = "SFaiS2"
        Me.Label181.Height = 0.3937008!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 4.92126!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: left; "
        Me.Label181.Text = "0000.0"
        Me.Label181.Top = 8.989501!
        Me.Label181.Width = 0.4593175!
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
        Me.Label182.Height = 0.3937008!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 5.446194!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: left; "
        Me.Label182.Text = "(°)"
        Me.Label182.Top = 8.989501!
        Me.Label182.Width = 0.328084!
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
        Me.Label170.Height = 0.1968503!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 2.034121!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "text-align: center; "
        Me.Label170.Text = "×"
        Me.Label170.Top = 8.989501!
        Me.Label170.Width = 0.1968505!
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
        Me.Label184.DataField = "SI2"
        Me.Label184.Height = 0.1968502!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 2.230971!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "text-align: left; "
        Me.Label184.Text = "00"
        Me.Label184.Top = 8.989501!
        Me.Label184.Width = 0.1968504!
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
        Me.Label185.Height = 0.1968503!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 2.427821!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: center; "
        Me.Label185.Text = "＋"
        Me.Label185.Top = 8.989501!
        Me.Label185.Width = 0.1968505!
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
        Me.Line19.Left = 1.509186!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 9.186352!
        Me.Line19.Width = 2.296588!
        Me.Line19.X1 = 1.509186!
        Me.Line19.X2 = 3.805774!
        Me.Line19.Y1 = 9.186352!
        Me.Line19.Y2 = 9.186352!
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black
        Me.Label183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black
        Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.RightColor = System.Drawing.Color.Black
        Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.TopColor = System.Drawing.Color.Black
        Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Height = 0.1968504!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.3937007!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "text-align: left; "
        Me.Label183.Text = "曳索分"
        Me.Label183.Top = 9.514436!
        Me.Label183.Width = 1.44357!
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
        Me.Label186.Height = 0.1968505!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 0.5249344!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: left; "
        Me.Label186.Text = "V    ="
        Me.Label186.Top = 9.776902!
        Me.Label186.Width = 0.5249344!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.Black
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.Black
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.RightColor = System.Drawing.Color.Black
        Me.Label187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.Black
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Height = 0.1968504!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.5905512!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label187.Text = "S2"
        Me.Label187.Top = 9.776902!
        Me.Label187.Width = 0.1312336!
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
        Me.Label188.Height = 0.1968502!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 1.049869!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "text-align: left; "
        Me.Label188.Text = "Te' ・ ( sinφ   + sinφ   )  ="
        Me.Label188.Top = 9.776902!
        Me.Label188.Width = 2.099737!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.Black
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.Black
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.RightColor = System.Drawing.Color.Black
        Me.Label189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.Black
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Height = 0.1968504!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.902887!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label189.Text = "S1"
        Me.Label189.Top = 9.776902!
        Me.Label189.Width = 0.1312336!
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
        Me.Label190.Height = 0.1968504!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 2.559055!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label190.Text = "S2"
        Me.Label190.Top = 9.776902!
        Me.Label190.Width = 0.1312336!
        '
        'Label191
        '
        Me.Label191.Border.BottomColor = System.Drawing.Color.Black
        Me.Label191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.LeftColor = System.Drawing.Color.Black
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.RightColor = System.Drawing.Color.Black
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.Black
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Height = 0.1968505!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 3.805774!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "text-align: left; "
        Me.Label191.Text = "× ( sin("
        Me.Label191.Top = 9.776902!
        Me.Label191.Width = 0.5905511!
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
        Me.Label192.DataField = "OTTM"
        Me.Label192.Height = 0.1968505!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 3.149606!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "text-align: right; "
        Me.Label192.Text = "00000.00"
        Me.Label192.Top = 9.776902!
        Me.Label192.Width = 0.5905513!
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
        Me.Label193.DataField = "SFaiS1"
        Me.Label193.Height = 0.1968505!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 4.396326!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "text-align: center; "
        Me.Label193.Text = "0000.0"
        Me.Label193.Top = 9.776902!
        Me.Label193.Width = 0.4593177!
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
        Me.Label194.Height = 0.1968505!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.855643!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "text-align: left; "
        Me.Label194.Text = ") + sin("
        Me.Label194.Top = 9.776902!
        Me.Label194.Width = 0.5905511!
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
        Me.Label195.DataField = "SFaiS2"
        Me.Label195.Height = 0.1968505!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 5.380577!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "text-align: center; "
        Me.Label195.Text = "0000.0"
        Me.Label195.Top = 9.776902!
        Me.Label195.Width = 0.4593177!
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
        Me.Label196.Height = 0.1968505!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 5.839895!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "text-align: left; "
        Me.Label196.Text = ")) "
        Me.Label196.Top = 9.776902!
        Me.Label196.Width = 0.4593177!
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
        Me.Label197.DataField = "SVS2"
        Me.Label197.Height = 0.1968505!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 1.049869!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "text-align: left; "
        Me.Label197.Text = "00000.00"
        Me.Label197.Top = 10.03937!
        Me.Label197.Width = 0.5905515!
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
        Me.Label198.Height = 0.1968505!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 1.706037!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "text-align: left; "
        Me.Label198.Text = "(kgf)"
        Me.Label198.Top = 10.03937!
        Me.Label198.Width = 0.3937009!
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
        Me.Line21.Left = 3.412073!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 1.902887!
        Me.Line21.Width = 1.548557!
        Me.Line21.X1 = 3.412073!
        Me.Line21.X2 = 4.96063!
        Me.Line21.Y1 = 1.902887!
        Me.Line21.Y2 = 1.902887!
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
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 3.412073!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 2.427822!
        Me.Line22.Width = 1.548557!
        Me.Line22.X1 = 3.412073!
        Me.Line22.X2 = 4.96063!
        Me.Line22.Y1 = 2.427822!
        Me.Line22.Y2 = 2.427822!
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
        Me.Label199.Height = 0.1968504!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 2.690289!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label199.Text = "1"
        Me.Label199.Top = 5.643045!
        Me.Label199.Width = 0.06561672!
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
        Me.Label200.Height = 0.1968504!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 3.018373!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label200.Text = "2"
        Me.Label200.Top = 5.643045!
        Me.Label200.Width = 0.06561672!
        '
        'Line6
        '
        Me.Line6.Border.BottomColor = System.Drawing.Color.Black
        Me.Line6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.LeftColor = System.Drawing.Color.Black
        Me.Line6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line6.Border.RightColor = System.Drawing.Color.Black
        Me.Line6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub


End Class
