Partial Public Class Shityu_2_TALNENIX
    Inherits Base_ShityuTALNENIX

#Region "ActiveReport Designer で生成されたコード"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label190.Width = 0.1968505!
        Me.Label191.Border.BottomColor = System.Drawing.Color.Black
        Me.Label191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.LeftColor = System.Drawing.Color.Black
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.RightColor = System.Drawing.Color.Black
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.Black
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.DataField = "DeleB"
        Me.Label191.Height = 0.3937007!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 4.593176!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "text-align: left; "
        Me.Label191.Text = "00.00000"
        Me.Label191.Top = 6.692913!
        Me.Label191.Width = 0.5905512!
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
        Me.Label192.Height = 0.3937009!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 5.31496!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "text-align: left; "
        Me.Label192.Text = "  ="
        Me.Label192.Top = 6.692913!
        Me.Label192.Width = 0.328084!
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
        Me.Label193.DataField = "EEB"
        Me.Label193.Height = 0.3937008!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 5.643045!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "text-align: left; "
        Me.Label193.Text = "00.000"
        Me.Label193.Top = 6.692913!
        Me.Label193.Width = 1.091617!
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
        Me.Label203.Height = 0.1968504!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 2.427821!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "text-align: center; "
        Me.Label203.Text = "3"
        Me.Label203.Top = 6.692913!
        Me.Label203.Width = 1.83727!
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
        Me.Line22.Left = 2.427821!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 6.889764!
        Me.Line22.Width = 1.837271!
        Me.Line22.X1 = 2.427821!
        Me.Line22.X2 = 4.265092!
        Me.Line22.Y1 = 6.889764!
        Me.Line22.Y2 = 6.889764!
        '
        'Line44
        '
        Me.Line44.Border.BottomColor = System.Drawing.Color.Black
        Me.Line44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.LeftColor = System.Drawing.Color.Black
        Me.Line44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.RightColor = System.Drawing.Color.Black
        Me.Line44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.TopColor = System.Drawing.Color.Black
        Me.Line44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Height = 0.0!
        Me.Line44.Left = 1.771654!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 6.692914!
        Me.Line44.Width = 3.412073!
        Me.Line44.X1 = 1.771654!
        Me.Line44.X2 = 5.183727!
        Me.Line44.Y1 = 6.692914!
        Me.Line44.Y2 = 6.692914!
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
        Me.Label216.Height = 0.3937007!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 5.183727!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label216.Text = "}"
        Me.Label216.Top = 6.692913!
        Me.Label216.Width = 0.1312337!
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
        Me.Label105.Left = 0.2624672!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "text-align: left; "
        Me.Label105.Text = "d)暴風時の水平張力"
        Me.Label105.Top = 7.217848!
        Me.Label105.Width = 1.312336!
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
        Me.Label106.Left = 0.3937007!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "text-align: left; "
        Me.Label106.Text = "Hsb  ="
        Me.Label106.Top = 7.480315!
        Me.Label106.Width = 0.5249344!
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
        Me.Label107.Height = 0.1968502!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 0.9186351!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "text-align: center; "
        Me.Label107.Text = "8S ・ εe ・ cosα"
        Me.Label107.Top = 7.677166!
        Me.Label107.Width = 1.246719!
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
        Me.Label108.Height = 0.1968502!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 0.9186351!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "text-align: center; "
        Me.Label108.Text = "Wbs ・ ℓ"
        Me.Label108.Top = 7.480315!
        Me.Label108.Width = 1.246719!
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
        Me.Label109.Height = 0.1979167!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 1.771654!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label109.Text = "0"
        Me.Label109.Top = 7.480315!
        Me.Label109.Width = 0.07291666!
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
        Me.Label110.Height = 0.3937008!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 2.165354!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "text-align: left; "
        Me.Label110.Text = "  ="
        Me.Label110.Top = 7.480315!
        Me.Label110.Width = 0.328084!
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
        Me.Label111.Height = 0.1968502!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 2.493438!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "text-align: left; "
        Me.Label111.Text = "8 × "
        Me.Label111.Top = 7.677166!
        Me.Label111.Width = 0.3280841!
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
        Me.Label112.DataField = "S2"
        Me.Label112.Height = 0.1968503!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 2.821522!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "text-align: center; "
        Me.Label112.Text = "0.0000"
        Me.Label112.Top = 7.677166!
        Me.Label112.Width = 0.4593177!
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
        Me.Label113.Left = 3.28084!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "text-align: center; "
        Me.Label113.Text = "×"
        Me.Label113.Top = 7.677166!
        Me.Label113.Width = 0.1968505!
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
        Me.Label114.DataField = "EEB"
        Me.Label114.Height = 0.1968504!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 3.47769!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "text-align: center; "
        Me.Label114.Text = "00.000"
        Me.Label114.Top = 7.677166!
        Me.Label114.Width = 0.511811!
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
        Me.Label116.Height = 0.1968502!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 3.989501!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "text-align: center; "
        Me.Label116.Text = "× cos("
        Me.Label116.Top = 7.677166!
        Me.Label116.Width = 0.5249342!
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
        Me.Label117.DataField = "Arufa"
        Me.Label117.Height = 0.1968504!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 4.514435!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = ""
        Me.Label117.Text = "00.00"
        Me.Label117.Top = 7.677166!
        Me.Label117.Width = 0.3937009!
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
        Me.Label118.Height = 0.1968502!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 4.908136!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: left; "
        Me.Label118.Text = ")"
        Me.Label118.Top = 7.677166!
        Me.Label118.Width = 0.1312337!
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
        Me.Label119.DataField = "WBM"
        Me.Label119.Height = 0.1968503!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.237123!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "text-align: center; "
        Me.Label119.Text = "00.000"
        Me.Label119.Top = 7.480315!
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
        Me.Label120.DataField = "L3"
        Me.Label120.Height = 0.1968502!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 3.893291!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: center; "
        Me.Label120.Text = "000.0"
        Me.Label120.Top = 7.480315!
        Me.Label120.Width = 0.4593175!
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
        Me.Label121.Left = 3.69644!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "text-align: center; "
        Me.Label121.Text = "×"
        Me.Label121.Top = 7.480315!
        Me.Label121.Width = 0.1968505!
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
        Me.Line20.Left = 0.9186351!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 7.677166!
        Me.Line20.Width = 1.246719!
        Me.Line20.X1 = 0.9186351!
        Me.Line20.X2 = 2.165354!
        Me.Line20.Y1 = 7.677166!
        Me.Line20.Y2 = 7.677166!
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
        Me.Line23.Left = 2.493438!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 7.677166!
        Me.Line23.Width = 2.506562!
        Me.Line23.X1 = 2.493438!
        Me.Line23.X2 = 5.0!
        Me.Line23.Y1 = 7.677166!
        Me.Line23.Y2 = 7.677166!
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
        Me.Label122.Height = 0.3937009!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 5.040027!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: left; "
        Me.Label122.Text = "  ="
        Me.Label122.Top = 7.480315!
        Me.Label122.Width = 0.328084!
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
        Me.Label123.DataField = "HBB"
        Me.Label123.Height = 0.3937007!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 5.36811!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = ""
        Me.Label123.Text = "00000.00"
        Me.Label123.Top = 7.480315!
        Me.Label123.Width = 0.5905513!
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
        Me.Label124.Height = 0.3937008!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 6.024278!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "text-align: left; "
        Me.Label124.Text = "(kgf)"
        Me.Label124.Top = 7.480315!
        Me.Label124.Width = 0.5249341!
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
        Me.Label125.Height = 0.1968505!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.2624672!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "text-align: left; "
        Me.Label125.Text = "e)暴風時の高支持点張力"
        Me.Label125.Top = 8.005249!
        Me.Label125.Width = 1.64042!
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
        Me.Label126.Height = 0.1968507!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0.3937007!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: left; "
        Me.Label126.Text = "Tsb  ="
        Me.Label126.Top = 8.267716!
        Me.Label126.Width = 0.5249344!
        '
        'Label127
        '
        Me.Label127.Border.BottomColor = System.Drawing.Color.Black
        Me.Label127.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.LeftColor = System.Drawing.Color.Black
        Me.Label127.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.RightColor = System.Drawing.Color.Black
        Me.Label127.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.TopColor = System.Drawing.Color.Black
        Me.Label127.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Height = 0.1968507!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0.9186351!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "text-align: left; "
        Me.Label127.Text = "Hsb ・"
        Me.Label127.Top = 8.267716!
        Me.Label127.Width = 0.4593175!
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
        Me.Label128.Height = 0.1968507!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 1.509186!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: left; "
        Me.Label128.Text = "1 + ( 4 ・ S + tanα )"
        Me.Label128.Top = 8.267716!
        Me.Label128.Width = 1.44357!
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
        Me.Label129.Height = 0.1968501!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 0.3937007!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "text-align: left; "
        Me.Label129.Text = "     ="
        Me.Label129.Top = 8.530184!
        Me.Label129.Width = 0.5249344!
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
        Me.Label130.Height = 0.1968502!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.887139!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label130.Text = "2"
        Me.Label130.Top = 8.267716!
        Me.Label130.Width = 0.1312335!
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
        Me.Label131.DataField = "HBB"
        Me.Label131.Height = 0.1968501!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.9186351!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = ""
        Me.Label131.Text = "00000.00"
        Me.Label131.Top = 8.530184!
        Me.Label131.Width = 0.5905512!
        '
        'Label132
        '
        Me.Label132.Border.BottomColor = System.Drawing.Color.Black
        Me.Label132.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.LeftColor = System.Drawing.Color.Black
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.RightColor = System.Drawing.Color.Black
        Me.Label132.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.TopColor = System.Drawing.Color.Black
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Height = 0.1968507!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 1.83727!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "text-align: left; "
        Me.Label132.Text = "1 + ( 4 ×"
        Me.Label132.Top = 8.530184!
        Me.Label132.Width = 0.6561678!
        '
        'Label133
        '
        Me.Label133.Border.BottomColor = System.Drawing.Color.Black
        Me.Label133.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.LeftColor = System.Drawing.Color.Black
        Me.Label133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.RightColor = System.Drawing.Color.Black
        Me.Label133.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.TopColor = System.Drawing.Color.Black
        Me.Label133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.DataField = "S2"
        Me.Label133.Height = 0.1968503!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 2.493438!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "text-align: center; "
        Me.Label133.Text = "0.0000"
        Me.Label133.Top = 8.530184!
        Me.Label133.Width = 0.4593177!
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
        Me.Label134.Height = 0.1968507!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 2.952756!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: center; "
        Me.Label134.Text = "+ tan("
        Me.Label134.Top = 8.530184!
        Me.Label134.Width = 0.4593175!
        '
        'Label136
        '
        Me.Label136.Border.BottomColor = System.Drawing.Color.Black
        Me.Label136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.LeftColor = System.Drawing.Color.Black
        Me.Label136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.RightColor = System.Drawing.Color.Black
        Me.Label136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.TopColor = System.Drawing.Color.Black
        Me.Label136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.DataField = "Arufa"
        Me.Label136.Height = 0.1968504!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 3.346457!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = ""
        Me.Label136.Text = "00.00"
        Me.Label136.Top = 8.530184!
        Me.Label136.Width = 0.3937009!
        '
        'Label137
        '
        Me.Label137.Border.BottomColor = System.Drawing.Color.Black
        Me.Label137.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Border.LeftColor = System.Drawing.Color.Black
        Me.Label137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Border.RightColor = System.Drawing.Color.Black
        Me.Label137.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Border.TopColor = System.Drawing.Color.Black
        Me.Label137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Height = 0.1968501!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 3.740157!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "text-align: left; "
        Me.Label137.Text = "))"
        Me.Label137.Top = 8.530184!
        Me.Label137.Width = 0.1968503!
        '
        'Label138
        '
        Me.Label138.Border.BottomColor = System.Drawing.Color.Black
        Me.Label138.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.LeftColor = System.Drawing.Color.Black
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.RightColor = System.Drawing.Color.Black
        Me.Label138.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region
End Class
