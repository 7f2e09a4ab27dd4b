Partial Public Class Shityu_6_1_S
    Inherits junkan.Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label194.Height = 0.1968504!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 4.396326!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label194.Text = "-3"
        Me.Label194.Top = 6.926182!
        Me.Label194.Width = 0.1312337!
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
        Me.Label195.Height = 0.1968504!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 4.068242!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "text-align: center; "
        Me.Label195.Text = "× 10"
        Me.Label195.Top = 6.926182!
        Me.Label195.Width = 0.3937007!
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
        Me.Label196.Height = 0.1968502!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 3.608924!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "text-align: center; "
        Me.Label196.Text = "000.00"
        Me.Label196.Top = 6.926182!
        Me.Label196.Width = 0.4593174!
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
        Me.Label197.Left = 4.72441!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label197.Text = "("
        Me.Label197.Top = 6.926182!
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
        Me.Label198.Left = 4.855642!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "text-align: center; "
        Me.Label198.Text = "000.0"
        Me.Label198.Top = 7.123032!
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
        Me.Label199.Left = 5.511811!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "text-align: center; "
        Me.Label199.Text = "000.0"
        Me.Label199.Top = 7.123032!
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
        Me.Label200.Left = 5.31496!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "text-align: center; "
        Me.Label200.Text = "+"
        Me.Label200.Top = 6.926182!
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
        Me.Label201.Left = 4.855642!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "text-align: center; "
        Me.Label201.Text = "0000.0"
        Me.Label201.Top = 6.926182!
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
        Me.Label202.Left = 5.511811!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "text-align: center; "
        Me.Label202.Text = "0000.0"
        Me.Label202.Top = 6.926182!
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
        Me.Label203.Left = 5.971128!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label203.Text = "）"
        Me.Label203.Top = 6.926182!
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
        Me.Label204.Left = 6.102362!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "text-align: center; "
        Me.Label204.Text = "×"
        Me.Label204.Top = 6.926182!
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
        Me.Line22.Height = 0.0!
        Me.Line22.Left = 4.855643!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 7.123032!
        Me.Line22.Width = 0.4593172!
        Me.Line22.X1 = 4.855643!
        Me.Line22.X2 = 5.31496!
        Me.Line22.Y1 = 7.123032!
        Me.Line22.Y2 = 7.123032!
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
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 5.511811!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 7.123032!
        Me.Line23.Width = 0.4593172!
        Me.Line23.X1 = 5.511811!
        Me.Line23.X2 = 5.971128!
        Me.Line23.Y1 = 7.123032!
        Me.Line23.Y2 = 7.123032!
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
        Me.Label205.DataField = "HTTmaxF"
        Me.Label205.Height = 0.3937007!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 6.299212!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "text-align: left; "
        Me.Label205.Text = "0000.00"
        Me.Label205.Top = 6.926182!
        Me.Label205.Width = 0.5249345!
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
        Me.Label206.Left = 0.5249345!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "text-align: left; "
        Me.Label206.Text = "     ="
        Me.Label206.Top = 7.385501!
        Me.Label206.Width = 0.5249344!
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
        Me.Label207.Height = 0.1968502!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 1.049869!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "text-align: left; "
        Me.Label207.Text = "0000.00"
        Me.Label207.Top = 7.385501!
        Me.Label207.Width = 0.5249344!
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
        Me.Label208.Left = 1.64042!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "text-align: left; "
        Me.Label208.Text = "(kN)"
        Me.Label208.Top = 7.385501!
        Me.Label208.Width = 0.5249344!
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
        Me.Label209.Top = 8.213583!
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
        Me.Label210.Left = 0.5249345!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "text-align: left; "
        Me.Label210.Text = "φ   ="
        Me.Label210.Top = 8.455216!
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
        Me.Label211.Left = 0.6561679!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middle" & _
            "; "
        Me.Label211.Text = "f1"
        Me.Label211.Top = 8.586452!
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
        Me.Label212.Top = 8.455216!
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
        Me.Label213.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label213.Text = "-1"
        Me.Label213.Top = 8.520834!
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
        Me.Label214.Top = 8.455216!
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
        Me.Label215.Text = "2Hf"
        Me.Label215.Top = 8.652065!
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
        Me.Label216.Text = "Pf ・ i  + S  ・Wf'"
        Me.Label216.Top = 8.455216!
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
        Me.Label217.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label217.Text = "1"
        Me.Label217.Top = 8.455216!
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
        Me.Label218.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label218.Text = "1"
        Me.Label218.Top = 8.455216!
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
        Me.Label219.Top = 8.455216!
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
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 1.509186!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 8.652068!
        Me.Line24.Width = 1.246719!
        Me.Line24.X1 = 1.509186!
        Me.Line24.X2 = 2.755905!
        Me.Line24.Y1 = 8.652068!
        Me.Line24.Y2 = 8.652068!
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
        Me.Label220.Top = 8.455216!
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
        Me.Label221.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label221.Text = "1"
        Me.Label221.Top = 8.455216!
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
        Me.Label222.Top = 8.455216!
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
        Me.Label223.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label223.Text = "1"
        Me.Label223.Top = 8.652065!
        Me.Label223.Width = 0.06561688!
        '
        'Label224
        '
        Me.Label224.Border.BottomColor = System.Drawing.Color.Black
        Me.Label224.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.LeftColor = System.Drawing.Color.Black
        Me.Label224.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.RightColor = System.Drawing.Color.Black
        Me.Label224.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.TopColor = System.Drawing.Color.Black
        Me.Label224.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Height = 0.1968504!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 2.952756!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "text-align: left; "
        Me.Label224.Text = " S"
        Me.Label224.Top = 8.652065!
        Me.Label224.Width = 0.2624671!
        '
        'Line25
        '
        Me.Line25.Border.BottomColor = System.Drawing.Color.Black
        Me.Line25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.LeftColor = System.Drawing.Color.Black
        Me.Line25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.RightColor = System.Drawing.Color.Black
        Me.Line25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.TopColor = System.Drawing.Color.Black
        Me.Line25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Height = 0.0!
        Me.Line25.Left = 2.952756!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 8.652068!
        Me.Line25.Width = 0.2624671!
        Me.Line25.X1 = 2.952756!
        Me.Line25.X2 = 3.215223!
        Me.Line25.Y1 = 8.652068!
        Me.Line25.Y2 = 8.652068!
        '
        'Label225
        '
        Me.Label225.Border.BottomColor = System.Drawing.Color.Black
        Me.Label225.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.LeftColor = System.Drawing.Color.Black
        Me.Label225.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.RightColor = System.Drawing.Color.Black
        Me.Label225.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.TopColor = System.Drawing.Color.Black
        Me.Label225.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Height = 0.3937008!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.5249345!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "text-align: left; "
        Me.Label225.Text = "     ="
        Me.Label225.Top = 8.852035!
        Me.Label225.Width = 0.5249344!
        '
        'Label226
        '
        Me.Label226.Border.BottomColor = System.Drawing.Color.Black
        Me.Label226.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.LeftColor = System.Drawing.Color.Black
        Me.Label226.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.RightColor = System.Drawing.Color.Black
        Me.Label226.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.TopColor = System.Drawing.Color.Black
        Me.Label226.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Height = 0.3937007!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 1.049869!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "text-align: left; "
        Me.Label226.Text = "tan"
        Me.Label226.Top = 8.852035!
        Me.Label226.Width = 0.328084!
        '
        'Label227
        '
        Me.Label227.Border.BottomColor = System.Drawing.Color.Black
        Me.Label227.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.LeftColor = System.Drawing.Color.Black
        Me.Label227.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.RightColor = System.Drawing.Color.Black
        Me.Label227.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.TopColor = System.Drawing.Color.Black
        Me.Label227.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Height = 0.1968504!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 1.246719!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label227.Text = "-1"
        Me.Label227.Top = 8.917652!
        Me.Label227.Width = 0.1312336!
        '
        'Label228
        '
        Me.Label228.Border.BottomColor = System.Drawing.Color.Black
        Me.Label228.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.LeftColor = System.Drawing.Color.Black
        Me.Label228.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.RightColor = System.Drawing.Color.Black
        Me.Label228.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.TopColor = System.Drawing.Color.Black
        Me.Label228.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Height = 0.3937006!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 1.377953!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label228.Text = "("
        Me.Label228.Top = 8.852035!
        Me.Label228.Width = 0.1312335!
        '
        'Label229
        '
        Me.Label229.Border.BottomColor = System.Drawing.Color.Black
        Me.Label229.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.LeftColor = System.Drawing.Color.Black
        Me.Label229.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.RightColor = System.Drawing.Color.Black
        Me.Label229.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.TopColor = System.Drawing.Color.Black
        Me.Label229.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.DataField = "HTTmaxF"
        Me.Label229.Height = 0.1968503!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 2.690289!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "text-align: left; "
        Me.Label229.Text = "0000.00"
        Me.Label229.Top = 9.048884!
        Me.Label229.Width = 0.5249344!
        '
        'Label230
        '
        Me.Label230.Border.BottomColor = System.Drawing.Color.Black
        Me.Label230.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.LeftColor = System.Drawing.Color.Black
        Me.Label230.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.RightColor = System.Drawing.Color.Black
        Me.Label230.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.TopColor = System.Drawing.Color.Black
        Me.Label230.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Height = 0.1968503!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 1.509186!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "text-align: right; "
        Me.Label230.Text = "2 ×"
        Me.Label230.Top = 9.048884!
        Me.Label230.Width = 1.181102!
        '
        'Label231
        '
        Me.Label231.Border.BottomColor = System.Drawing.Color.Black
        Me.Label231.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
