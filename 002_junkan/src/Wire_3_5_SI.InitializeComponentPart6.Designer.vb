Partial Public Class Wire_3_5_SI
    Inherits junkan.Base_WireSI
    
	'''<summary>
	'''初期化用のメソッド。
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart6()
		Me.Label113.Border.BottomColor = System.Drawing.Color.Black
		Me.Label113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label113.Border.LeftColor = System.Drawing.Color.Black
		Me.Label113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label113.Border.RightColor = System.Drawing.Color.Black
		Me.Label113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label113.Border.TopColor = System.Drawing.Color.Black
		Me.Label113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label113.Height = 0.1968507!
		Me.Label113.HyperLink = Nothing
		Me.Label113.Left = 1.509186!
		Me.Label113.Name = "Label113"
		Me.Label113.Style = "text-align: center; "
		Me.Label113.Text = "( 1 - ⊿d )"
		Me.Label113.Top = 7.349081!
		Me.Label113.Width = 1.83727!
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
		Me.Label204.Height = 0.1968504!
		Me.Label204.HyperLink = Nothing
		Me.Label204.Left = 1.902887!
		Me.Label204.Name = "Label204"
		Me.Label204.Style = "text-align: center; "
		Me.Label204.Text = "3"
		Me.Label204.Top = 7.611548!
		Me.Label204.Width = 1.83727!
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
		Me.Label114.DataField = "DL1"
		Me.Label114.Height = 0.1968501!
		Me.Label114.HyperLink = Nothing
		Me.Label114.Left = 2.034121!
		Me.Label114.Name = "Label114"
		Me.Label114.Style = "text-align: center; "
		Me.Label114.Text = "0.00"
		Me.Label114.Top = 6.496063!
		Me.Label114.Width = 0.3937007!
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
		Me.Label186.Top = 6.692913!
		Me.Label186.Width = 0.3937007!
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
		Me.Line24.Left = 2.034121!
		Me.Line24.LineWeight = 1.0!
		Me.Line24.Name = "Line24"
		Me.Line24.Top = 6.692914!
		Me.Line24.Width = 0.3936999!
		Me.Line24.X1 = 2.034121!
		Me.Line24.X2 = 2.427821!
		Me.Line24.Y1 = 6.692914!
		Me.Line24.Y2 = 6.692914!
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
		Me.Label188.Top = 6.496063!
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
		Me.Label190.Top = 6.496063!
		Me.Label190.Width = 0.6051509!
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
		Me.Label192.Top = 7.808399!
		Me.Label192.Width = 0.5249344!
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
		Me.Line25.Height = 0!
		Me.Line25.Left = 1.509186!
		Me.Line25.LineWeight = 1.0!
		Me.Line25.Name = "Line25"
		Me.Line25.Top = 7.349082!
		Me.Line25.Width = 1.837271!
		Me.Line25.X1 = 1.509186!
		Me.Line25.X2 = 3.346457!
		Me.Line25.Y1 = 7.349082!
		Me.Line25.Y2 = 7.349082!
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
		Me.Label194.Left = 1.509186!
		Me.Label194.Name = "Label194"
		Me.Label194.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
		Me.Label194.Text = "("
		Me.Label194.Top = 7.611548!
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
		Me.Label195.Left = 1.64042!
		Me.Label195.Name = "Label195"
		Me.Label195.Style = "text-align: center; "
		Me.Label195.Text = "1 +"
		Me.Label195.Top = 7.611548!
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
		Me.Label196.Left = 2.755905!
		Me.Label196.Name = "Label196"
		Me.Label196.Style = "text-align: left; "
		Me.Label196.Text = "× cos ( "
		Me.Label196.Top = 7.808399!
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
		Me.Label197.HyperLink = Nothing
		Me.Label197.Left = 2.230971!
		Me.Label197.Name = "Label197"
		Me.Label197.Style = "text-align: center; "
		Me.Label197.Text = "0.0000"
		Me.Label197.Top = 7.808399!
		Me.Label197.Width = 0.4593177!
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
		Me.Label198.Height = 0.1968504!
		Me.Label198.HyperLink = Nothing
		Me.Label198.Left = 2.690289!
		Me.Label198.Name = "Label198"
		Me.Label198.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
		Me.Label198.Text = "2"
		Me.Label198.Top = 7.808399!
		Me.Label198.Width = 0.06561681!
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
		Me.Label199.DataField = "Arufa"
		Me.Label199.Height = 0.1968504!
		Me.Label199.HyperLink = Nothing
		Me.Label199.Left = 3.28084!
		Me.Label199.Name = "Label199"
		Me.Label199.Style = ""
		Me.Label199.Text = "00.00"
		Me.Label199.Top = 7.808399!
		Me.Label199.Width = 0.3937009!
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
		Me.Label200.Left = 3.149606!
		Me.Label200.Name = "Label200"
		Me.Label200.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
		Me.Label200.Text = "4"
		Me.Label200.Top = 7.808399!
		Me.Label200.Width = 0.06561681!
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
		Me.Label201.Height = 0.1968502!
		Me.Label201.HyperLink = Nothing
		Me.Label201.Left = 1.902887!
		Me.Label201.Name = "Label201"
		Me.Label201.Style = "text-align: left; "
		Me.Label201.Text = "8 × "
		Me.Label201.Top = 7.808399!
		Me.Label201.Width = 0.3280841!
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
		Me.Label202.Height = 0.1968503!
		Me.Label202.HyperLink = Nothing
		Me.Label202.Left = 3.674541!
		Me.Label202.Name = "Label202"
		Me.Label202.Style = "text-align: left; "
		Me.Label202.Text = ")"
		Me.Label202.Top = 7.808399!
		Me.Label202.Width = 0.06561666!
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
		Me.Line26.Left = 1.902887!
		Me.Line26.LineWeight = 1.0!
		Me.Line26.Name = "Line26"
		Me.Line26.Top = 7.808399!
		Me.Line26.Width = 1.83727!
		Me.Line26.X1 = 1.902887!
		Me.Line26.X2 = 3.740157!
		Me.Line26.Y1 = 7.808399!
		Me.Line26.Y2 = 7.808399!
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
		Me.Label205.Height = 0.3937007!
		Me.Label205.HyperLink = Nothing
		Me.Label205.Left = 4.458826!
		Me.Label205.Name = "Label205"
		Me.Label205.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
		Me.Label205.Text = "）"
		Me.Label205.Top = 7.611548!
		Me.Label205.Width = 0.1312337!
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
		Me.Label207.Height = 0.3937011!
		Me.Label207.HyperLink = Nothing
		Me.Label207.Left = 3.740157!
		Me.Label207.Name = "Label207"
		Me.Label207.Style = "text-align: center; "
		Me.Label207.Text = "×"
		Me.Label207.Top = 7.611548!
		Me.Label207.Width = 0.1968503!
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
		Me.Label209.DataField = "L6"
		Me.Label209.Height = 0.3937008!
		Me.Label209.HyperLink = Nothing
		Me.Label209.Left = 3.937008!
		Me.Label209.Name = "Label209"
		Me.Label209.Style = "text-align: left; "
		Me.Label209.Text = "0.00000"
		Me.Label209.Top = 7.611548!
		Me.Label209.Width = 0.511811!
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
		Me.Label193.Height = 0.1968504!
		Me.Label193.HyperLink = Nothing
		Me.Label193.Left = 2.493438!
		Me.Label193.Name = "Label193"
		Me.Label193.Style = "text-align: left; "
		Me.Label193.Text = "( 1 -"
		Me.Label193.Top = 8.005249!
		Me.Label193.Width = 0.3937009!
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
		Me.Label208.DataField = "L6"
		Me.Label208.Height = 0.1968504!
		Me.Label208.HyperLink = Nothing
		Me.Label208.Left = 2.887139!
		Me.Label208.Name = "Label208"
		Me.Label208.Style = "text-align: center; "
		Me.Label208.Text = "0.00000"
		Me.Label208.Top = 8.005249!
		Me.Label208.Width = 0.511811!
		'
		'Line27
		'
		Me.Line27.Border.BottomColor = System.Drawing.Color.Black
		Me.Line27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line27.Border.LeftColor = System.Drawing.Color.Black
		Me.Line27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line27.Border.RightColor = System.Drawing.Color.Black
		Me.Line27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line27.Border.TopColor = System.Drawing.Color.Black
		Me.Line27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line27.Height = 0!
		Me.Line27.Left = 1.509186!
		Me.Line27.LineWeight = 1.0!
		Me.Line27.Name = "Line27"
		Me.Line27.Top = 7.611549!
		Me.Line27.Width = 3.018373!
		Me.Line27.X1 = 1.509186!
		Me.Line27.X2 = 4.527559!
		Me.Line27.Y1 = 7.611549!
		Me.Line27.Y2 = 7.611549!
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
		Me.Label161.Height = 0.1968504!
		Me.Label161.HyperLink = Nothing
		Me.Label161.Left = 3.39854!
		Me.Label161.Name = "Label161"
		Me.Label161.Style = "text-align: left; "
		Me.Label161.Text = ")"
		Me.Label161.Top = 8.005249!
		Me.Label161.Width = 0.3937009!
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
		Me.Line28.Left = 1.509186!
		Me.Line28.LineWeight = 1.0!
		Me.Line28.Name = "Line28"
		Me.Line28.Top = 8.00525!
		Me.Line28.Width = 3.018373!
		Me.Line28.X1 = 1.509186!
		Me.Line28.X2 = 4.527559!
		Me.Line28.Y1 = 8.00525!
		Me.Line28.Y2 = 8.00525!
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
		Me.Label217.Height = 0.3937009!
		Me.Label217.HyperLink = Nothing
		Me.Label217.Left = 4.593176!
		Me.Label217.Name = "Label217"
		Me.Label217.Style = "text-align: left; "
		Me.Label217.Text = "  ="
		Me.Label217.Top = 7.808399!
		Me.Label217.Width = 0.328084!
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
		Me.Label218.DataField = "Ed"
		Me.Label218.Height = 0.3937008!
		Me.Label218.HyperLink = Nothing
		Me.Label218.Left = 4.92126!
		Me.Label218.Name = "Label218"
		Me.Label218.Style = "text-align: left; "
		Me.Label218.Text = "00.000"
		Me.Label218.Top = 7.808399!
		Me.Label218.Width = 0.5812006!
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
		Me.Line17.LineWeight = 1.0!
		Me.Line17.Name = "Line17"
		Me.Line17.Top = 6.955381!
		Me.Line17.Width = 1.837271!
		Me.Line17.X1 = 1.509186!
		Me.Line17.X2 = 3.346457!
		Me.Line17.Y1 = 6.955381!
		Me.Line17.Y2 = 6.955381!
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
		Me.Label115.Height = 0.1968504!
		Me.Label115.HyperLink = Nothing
		Me.Label115.Left = 0.656168!
		Me.Label115.Name = "Label115"
		Me.Label115.Style = "text-align: left; "
		Me.Label115.Text = "ⅲ)温度変化による補正係数算出"
		Me.Label115.Top = 8.39895!
		Me.Label115.Width = 2.559055!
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
		Me.Label116.Height = 0.3937005!
		Me.Label116.HyperLink = Nothing
		Me.Label116.Left = 0.7874015!
		Me.Label116.Name = "Label116"
		Me.Label116.Style = "text-align: left; vertical-align: middle; "
		Me.Label116.Text = "εt  ="
		Me.Label116.Top = 8.661417!
		Me.Label116.Width = 0.5249344!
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
		Me.Label117.Height = 0.3937007!
		Me.Label117.HyperLink = Nothing
		Me.Label117.Left = 1.312336!
		Me.Label117.Name = "Label117"
		Me.Label117.Style = "text-align: center; "
		Me.Label117.Text = "1 +"
		Me.Label117.Top = 8.661417!
		Me.Label117.Width = 0.2624672!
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
		Me.Label118.Height = 0.1968504!
		Me.Label118.HyperLink = Nothing
		Me.Label118.Left = 1.574803!
		Me.Label118.Name = "Label118"
		Me.Label118.Style = "text-align: center; "
		Me.Label118.Text = "16S  ・ cos α"
		Me.Label118.Top = 8.858268!
		Me.Label118.Width = 0.9186352!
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
		Me.Label120.Height = 0.1968504!
		Me.Label120.HyperLink = Nothing
		Me.Label120.Left = 1.771654!
		Me.Label120.Name = "Label120"
		Me.Label120.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
		Me.Label120.Text = "2"
		Me.Label120.Top = 8.858268!
		Me.Label120.Width = 0.06561672!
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
		Me.Label121.Height = 0.1968504!
		Me.Label121.HyperLink = Nothing
		Me.Label121.Left = 2.296588!
		Me.Label121.Name = "Label121"
		Me.Label121.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
		Me.Label121.Text = "4"
		Me.Label121.Top = 8.858268!
		Me.Label121.Width = 0.06561672!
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
		Me.Label122.Height = 0.1968504!
		Me.Label122.HyperLink = Nothing
		Me.Label122.Left = 1.574803!
		Me.Label122.Name = "Label122"
		Me.Label122.Style = "text-align: center; "
		Me.Label122.Text = "3"
		Me.Label122.Top = 8.661417!
		Me.Label122.Width = 0.9186352!
		'
		'Label123
		'
		Me.Label123.Border.BottomColor = System.Drawing.Color.Black
		Me.Label123.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label123.Border.LeftColor = System.Drawing.Color.Black
		Me.Label123.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label123.Border.RightColor = System.Drawing.Color.Black
		Me.Label123.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label123.Border.TopColor = System.Drawing.Color.Black
		Me.Label123.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label123.Height = 0.3937007!
		Me.Label123.HyperLink = Nothing
		Me.Label123.Left = 2.493438!
		Me.Label123.Name = "Label123"
		Me.Label123.Style = "text-align: center; "
		Me.Label123.Text = "・ ω ・ t"
		Me.Label123.Top = 8.661417!
		Me.Label123.Width = 0.656168!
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
		Me.Label124.Height = 0.3937009!
		Me.Label124.HyperLink = Nothing
		Me.Label124.Left = 4.956693!
		Me.Label124.Name = "Label124"
		Me.Label124.Style = "text-align: left; "
		Me.Label124.Text = "  ="
		Me.Label124.Top = 9.055118!
		Me.Label124.Width = 0.328084!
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
		Me.Label125.Height = 0.3937005!
		Me.Label125.HyperLink = Nothing
		Me.Label125.Left = 0.7874015!
		Me.Label125.Name = "Label125"
		Me.Label125.Style = "text-align: left; vertical-align: middle; "
		Me.Label125.Text = "     ="
		Me.Label125.Top = 9.055118!
		Me.Label125.Width = 0.5249344!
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
	End Sub
End Class
