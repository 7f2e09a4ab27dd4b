Partial Public Class Shityu_6_2_S_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label200.Text = "S2"
        Me.Label200.Top = 0.5145178!
        Me.Label200.Width = 0.1312336!
        Me.Label201.Border.BottomColor = System.Drawing.Color.Black
        Me.Label201.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.LeftColor = System.Drawing.Color.Black
        Me.Label201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.RightColor = System.Drawing.Color.Black
        Me.Label201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.TopColor = System.Drawing.Color.Black
        Me.Label201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Height = 0.1968504!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 2.547572!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label201.Text = "S1"
        Me.Label201.Top = 0.5145178!
        Me.Label201.Width = 0.1312336!
        Me.Label197.Border.BottomColor = System.Drawing.Color.Black
        Me.Label197.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.LeftColor = System.Drawing.Color.Black
        Me.Label197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.RightColor = System.Drawing.Color.Black
        Me.Label197.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.TopColor = System.Drawing.Color.Black
        Me.Label197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Height = 0.1968504!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0.3937007!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "text-align: left; "
        Me.Label197.Text = "     ="
        Me.Label197.Top = 0.7874015!
        Me.Label197.Width = 0.5249344!
        Me.Label202.Border.BottomColor = System.Drawing.Color.Black
        Me.Label202.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.LeftColor = System.Drawing.Color.Black
        Me.Label202.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.RightColor = System.Drawing.Color.Black
        Me.Label202.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.TopColor = System.Drawing.Color.Black
        Me.Label202.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Height = 0.1968504!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.2624672!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "text-align: left; "
        Me.Label202.Text = "復索"
        Me.Label202.Top = 1.115486!
        Me.Label202.Width = 0.7217848!
        Me.Label203.Border.BottomColor = System.Drawing.Color.Black
        Me.Label203.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.LeftColor = System.Drawing.Color.Black
        Me.Label203.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.RightColor = System.Drawing.Color.Black
        Me.Label203.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.TopColor = System.Drawing.Color.Black
        Me.Label203.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Height = 0.1968504!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 0.3937007!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "text-align: left; "
        Me.Label203.Text = "Hyf  ="
        Me.Label203.Top = 1.377953!
        Me.Label203.Width = 0.5249344!
        Me.Label204.Border.BottomColor = System.Drawing.Color.Black
        Me.Label204.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.LeftColor = System.Drawing.Color.Black
        Me.Label204.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.RightColor = System.Drawing.Color.Black
        Me.Label204.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.TopColor = System.Drawing.Color.Black
        Me.Label204.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Height = 0.1968504!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 0.3937007!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "text-align: left; "
        Me.Label204.Text = "     ="
        Me.Label204.Top = 1.64042!
        Me.Label204.Width = 0.5249344!
        Me.Label205.Border.BottomColor = System.Drawing.Color.Black
        Me.Label205.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.LeftColor = System.Drawing.Color.Black
        Me.Label205.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.RightColor = System.Drawing.Color.Black
        Me.Label205.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.TopColor = System.Drawing.Color.Black
        Me.Label205.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Height = 0.1968505!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 1.049869!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label205.Text = "1"
        Me.Label205.Top = 1.377953!
        Me.Label205.Width = 0.06561688!
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black
        Me.Label206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black
        Me.Label206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.RightColor = System.Drawing.Color.Black
        Me.Label206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.TopColor = System.Drawing.Color.Black
        Me.Label206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Height = 0.1968504!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.9186351!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "text-align: left; "
        Me.Label206.Text = "μ  ・ V   + Te ・ | cosφ   - cosφ  |"
        Me.Label206.Top = 1.377953!
        Me.Label206.Width = 2.887139!
        Me.Label210.Border.BottomColor = System.Drawing.Color.Black
        Me.Label210.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.LeftColor = System.Drawing.Color.Black
        Me.Label210.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.RightColor = System.Drawing.Color.Black
        Me.Label210.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.TopColor = System.Drawing.Color.Black
        Me.Label210.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Height = 0.1968504!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 1.44357!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label210.Text = "f1"
        Me.Label210.Top = 1.377953!
        Me.Label210.Width = 0.1312336!
        Me.Label211.Border.BottomColor = System.Drawing.Color.Black
        Me.Label211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.LeftColor = System.Drawing.Color.Black
        Me.Label211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.RightColor = System.Drawing.Color.Black
        Me.Label211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.TopColor = System.Drawing.Color.Black
        Me.Label211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Height = 0.1447671!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.148541!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label211.Text = "f2"
        Me.Label211.Top = 1.409203!
        Me.Label211.Width = 0.1312336!
        Me.Label212.Border.BottomColor = System.Drawing.Color.Black
        Me.Label212.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.LeftColor = System.Drawing.Color.Black
        Me.Label212.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.RightColor = System.Drawing.Color.Black
        Me.Label212.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.TopColor = System.Drawing.Color.Black
        Me.Label212.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Height = 0.1447671!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 2.537155!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label212.Text = "f1"
        Me.Label212.Top = 1.409203!
        Me.Label212.Width = 0.1312336!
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
        Me.Label213.Left = 0.9186351!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "text-align: left; "
        Me.Label213.Text = "0.2 ×"
        Me.Label213.Top = 0.7874015!
        Me.Label213.Width = 0.4593176!
        Me.Label214.Border.BottomColor = System.Drawing.Color.Black
        Me.Label214.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.LeftColor = System.Drawing.Color.Black
        Me.Label214.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.RightColor = System.Drawing.Color.Black
        Me.Label214.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.TopColor = System.Drawing.Color.Black
        Me.Label214.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.DataField = "SVS1"
        Me.Label214.Height = 0.1968504!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 1.377953!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "text-align: center; "
        Me.Label214.Text = "00000.00"
        Me.Label214.Top = 0.7874015!
        Me.Label214.Width = 0.5905511!
        Me.Label215.Border.BottomColor = System.Drawing.Color.Black
        Me.Label215.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.LeftColor = System.Drawing.Color.Black
        Me.Label215.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.RightColor = System.Drawing.Color.Black
        Me.Label215.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.TopColor = System.Drawing.Color.Black
        Me.Label215.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Height = 0.1968504!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0.9186351!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "text-align: left; "
        Me.Label215.Text = "0.2 ×"
        Me.Label215.Top = 1.64042!
        Me.Label215.Width = 0.4593176!
        Me.Label216.Border.BottomColor = System.Drawing.Color.Black
        Me.Label216.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.LeftColor = System.Drawing.Color.Black
        Me.Label216.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.RightColor = System.Drawing.Color.Black
        Me.Label216.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.TopColor = System.Drawing.Color.Black
        Me.Label216.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.DataField = "SVF1"
        Me.Label216.Height = 0.1968503!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 1.377953!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "text-align: center; "
        Me.Label216.Text = "00000.00"
        Me.Label216.Top = 1.64042!
        Me.Label216.Width = 0.5905511!
        Me.Label217.Border.BottomColor = System.Drawing.Color.Black
        Me.Label217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.LeftColor = System.Drawing.Color.Black
        Me.Label217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.RightColor = System.Drawing.Color.Black
        Me.Label217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.TopColor = System.Drawing.Color.Black
        Me.Label217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Height = 0.1968504!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 1.968504!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "text-align: center; "
        Me.Label217.Text = "+"
        Me.Label217.Top = 0.7874015!
        Me.Label217.Width = 0.1968503!
        Me.Label218.Border.BottomColor = System.Drawing.Color.Black
        Me.Label218.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.LeftColor = System.Drawing.Color.Black
        Me.Label218.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.RightColor = System.Drawing.Color.Black
        Me.Label218.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.TopColor = System.Drawing.Color.Black
        Me.Label218.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.DataField = "OTT"
        Me.Label218.Height = 0.1968504!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 2.165354!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "text-align: center; "
        Me.Label218.Text = "0000.00"
        Me.Label218.Top = 0.7874015!
        Me.Label218.Width = 0.5249344!
        Me.Label219.Border.BottomColor = System.Drawing.Color.Black
        Me.Label219.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.LeftColor = System.Drawing.Color.Black
        Me.Label219.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.RightColor = System.Drawing.Color.Black
        Me.Label219.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.TopColor = System.Drawing.Color.Black
        Me.Label219.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.DataField = "OTT"
        Me.Label219.Height = 0.1968503!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 2.165354!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "text-align: center; "
        Me.Label219.Text = "0000.00"
        Me.Label219.Top = 1.64042!
        Me.Label219.Width = 0.5249344!
        Me.Label220.Border.BottomColor = System.Drawing.Color.Black
        Me.Label220.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.LeftColor = System.Drawing.Color.Black
        Me.Label220.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.RightColor = System.Drawing.Color.Black
        Me.Label220.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.TopColor = System.Drawing.Color.Black
        Me.Label220.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Height = 0.1968504!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 1.968504!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "text-align: center; "
        Me.Label220.Text = "+"
        Me.Label220.Top = 1.64042!
        Me.Label220.Width = 0.1968503!
        Me.Label221.Border.BottomColor = System.Drawing.Color.Black
        Me.Label221.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.LeftColor = System.Drawing.Color.Black
        Me.Label221.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.RightColor = System.Drawing.Color.Black
        Me.Label221.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.TopColor = System.Drawing.Color.Black
        Me.Label221.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Height = 0.1968504!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 2.690289!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "text-align: left; "
        Me.Label221.Text = "× | cos("
        Me.Label221.Top = 0.7874015!
        Me.Label221.Width = 0.5967846!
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
        Me.Label222.Left = 2.690289!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "text-align: left; "
        Me.Label222.Text = "× | cos("
        Me.Label222.Top = 1.64042!
        Me.Label222.Width = 0.5967846!
        Me.Label223.Border.BottomColor = System.Drawing.Color.Black
        Me.Label223.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.LeftColor = System.Drawing.Color.Black
        Me.Label223.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.RightColor = System.Drawing.Color.Black
        Me.Label223.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.TopColor = System.Drawing.Color.Black
        Me.Label223.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.DataField = "SFaiS1"
        Me.Label223.Height = 0.1968504!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 3.287074!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "text-align: center; "
        Me.Label223.Text = "0000.0"
        Me.Label223.Top = 0.7874015!
        Me.Label223.Width = 0.4593175!
        Me.Label242.Border.BottomColor = System.Drawing.Color.Black
        Me.Label242.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.LeftColor = System.Drawing.Color.Black
        Me.Label242.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.RightColor = System.Drawing.Color.Black
        Me.Label242.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.TopColor = System.Drawing.Color.Black
        Me.Label242.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.DataField = "SFaiF1"
        Me.Label242.Height = 0.1968503!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 3.287074!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "text-align: center; "
        Me.Label242.Text = "0000.0"
        Me.Label242.Top = 1.64042!
        Me.Label242.Width = 0.4593175!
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
        Me.Label224.Left = 3.746391!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "text-align: left; "
        Me.Label224.Text = ") - cos("
        Me.Label224.Top = 0.7874015!
        Me.Label224.Width = 0.528051!
        Me.Label225.Border.BottomColor = System.Drawing.Color.Black
        Me.Label225.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.LeftColor = System.Drawing.Color.Black
        Me.Label225.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.RightColor = System.Drawing.Color.Black
        Me.Label225.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.TopColor = System.Drawing.Color.Black
        Me.Label225.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Height = 0.1968504!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 3.746391!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "text-align: left; "
        Me.Label225.Text = ") - cos("
        Me.Label225.Top = 1.64042!
        Me.Label225.Width = 0.528051!
        Me.Label226.Border.BottomColor = System.Drawing.Color.Black
        Me.Label226.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.LeftColor = System.Drawing.Color.Black
        Me.Label226.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.RightColor = System.Drawing.Color.Black
        Me.Label226.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.TopColor = System.Drawing.Color.Black
        Me.Label226.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.DataField = "SFaiS2"
        Me.Label226.Height = 0.1968504!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 4.274442!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "text-align: center; "
        Me.Label226.Text = "0000.0"
        Me.Label226.Top = 0.7874015!
        Me.Label226.Width = 0.4593174!
        Me.Label227.Border.BottomColor = System.Drawing.Color.Black
        Me.Label227.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.LeftColor = System.Drawing.Color.Black
        Me.Label227.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.RightColor = System.Drawing.Color.Black
        Me.Label227.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.TopColor = System.Drawing.Color.Black
        Me.Label227.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.DataField = "SFaiF2"
        Me.Label227.Height = 0.1968503!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 4.274442!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "text-align: center; "
        Me.Label227.Text = "0000.0"
        Me.Label227.Top = 1.64042!
        Me.Label227.Width = 0.4593174!
        Me.Label228.Border.BottomColor = System.Drawing.Color.Black
        Me.Label228.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.LeftColor = System.Drawing.Color.Black
        Me.Label228.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.RightColor = System.Drawing.Color.Black
        Me.Label228.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.TopColor = System.Drawing.Color.Black
        Me.Label228.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Height = 0.1968504!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 4.733759!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "text-align: left; "
        Me.Label228.Text = ") | ="
        Me.Label228.Top = 0.7874015!
        Me.Label228.Width = 0.4103507!
        Me.Label229.Border.BottomColor = System.Drawing.Color.Black
        Me.Label229.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.LeftColor = System.Drawing.Color.Black
        Me.Label229.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.RightColor = System.Drawing.Color.Black
        Me.Label229.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.TopColor = System.Drawing.Color.Black
        Me.Label229.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Height = 0.1968504!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 4.733759!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "text-align: left; "
        Me.Label229.Text = ") | ="
        Me.Label229.Top = 1.64042!
        Me.Label229.Width = 0.4103507!
        Me.Label230.Border.BottomColor = System.Drawing.Color.Black
        Me.Label230.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.LeftColor = System.Drawing.Color.Black
        Me.Label230.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.RightColor = System.Drawing.Color.Black
        Me.Label230.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.TopColor = System.Drawing.Color.Black
        Me.Label230.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Height = 0.1968504!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 5.800279!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "text-align: left; "
        Me.Label230.Text = "(kgf)"
        Me.Label230.Top = 0.7874015!
        Me.Label230.Width = 0.5249346!
        Me.Label232.Border.BottomColor = System.Drawing.Color.Black
        Me.Label232.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.LeftColor = System.Drawing.Color.Black
        Me.Label232.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.RightColor = System.Drawing.Color.Black
        Me.Label232.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.TopColor = System.Drawing.Color.Black
        Me.Label232.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.DataField = "SHYSC"
        Me.Label232.Height = 0.1968504!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 5.14411!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "text-align: left; "
        Me.Label232.Text = "00000.00"
        Me.Label232.Top = 0.7874015!
        Me.Label232.Width = 0.6561682!
        Me.Label233.Border.BottomColor = System.Drawing.Color.Black
        Me.Label233.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.LeftColor = System.Drawing.Color.Black
        Me.Label233.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.RightColor = System.Drawing.Color.Black
        Me.Label233.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.TopColor = System.Drawing.Color.Black
        Me.Label233.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.DataField = "SHYFC"
        Me.Label233.Height = 0.1968503!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 5.14411!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "text-align: left; "
        Me.Label233.Text = "00000.00"
        Me.Label233.Top = 1.64042!
        Me.Label233.Width = 0.6561682!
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
        Me.Label83.Left = 5.800279!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-align: left; "
        Me.Label83.Text = "(kgf)"
        Me.Label83.Top = 1.64042!
        Me.Label83.Width = 0.5249346!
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
        Me.Label85.Left = 0.9186351!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "text-align: left; "
        Me.Label85.Text = "( μ   =  0.2 )"
        Me.Label85.Top = 1.902887!
        Me.Label85.Width = 1.968504!
        Me.Label87.Border.BottomColor = System.Drawing.Color.Black
        Me.Label87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.LeftColor = System.Drawing.Color.Black
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.RightColor = System.Drawing.Color.Black
        Me.Label87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.TopColor = System.Drawing.Color.Black
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Height = 0.1968505!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 1.181102!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label87.Text = "1"
        Me.Label87.Top = 1.902887!
        Me.Label87.Width = 0.06561688!
        Me.GroupFooter3.Height = 0.01041667!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = false
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Ryoutan)
        Me.Sections.Add(Me.Tyuukan)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoratio" & _ 
                    "n: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; "& _ 
                    "ddo-char-set: 204; font-size: 9pt; text-align: center; vertica"& _ 
                    "l-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label209,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label132,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label133,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label139,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label140,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label141,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label142,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label143,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label144,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label207,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label165,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label208,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
