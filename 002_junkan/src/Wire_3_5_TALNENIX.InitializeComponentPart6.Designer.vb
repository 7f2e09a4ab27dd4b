Partial Public Class Wire_3_5_TALNENIX
    Inherits junkan.Base_WireTALNENIX

    '注釈：次のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label113.HyperLink = Nothing
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Name = "Label113"
        Me.Label113.Style = "text-align: center; "
        Me.Label113.Text = "( 1 - ⊿d )"
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Top = 7.349081!
        CType(Me.Label113, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        '
        'Label204
        '
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label204.HyperLink = Nothing
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Name = "Label204"
        Me.Label204.Style = "text-align: center; "
        Me.Label204.Text = "3"
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Top = 7.611548!
        CType(Me.Label204, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        '
        'Label114
        '
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.DataField = "DL1"
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Height = 0.1968501!
        Me.Label114.HyperLink = Nothing
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Name = "Label114"
        Me.Label114.Style = "text-align: center; "
        Me.Label114.Text = "0.00"
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label114, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label186
        '
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.DataField = "L3"
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label186.HyperLink = Nothing
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Name = "Label186"
        Me.Label186.Style = ""
        Me.Label186.Text = "000.0"
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Top = 6.692913!
        CType(Me.Label186, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Line24
        '
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        Me.Line24.LineWeight = 1.0!
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Name = "Line24"
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Top = 6.692914!
        CType(Me.Line24, DataDynamics.ActiveReports.ARControl).Width = 0.3936999!
        Me.Line24.X1 = 2.034121!
        Me.Line24.X2 = 2.427821!
        Me.Line24.Y1 = 6.692914!
        Me.Line24.Y2 = 6.692914!
        '
        'Label188
        '
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label188.HyperLink = Nothing
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Left = 2.427821!
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Name = "Label188"
        Me.Label188.Style = "text-align: left; "
        Me.Label188.Text = "  ="
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label188, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label190
        '
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.DataField = "L6"
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label190.HyperLink = Nothing
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Left = 2.755905!
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Name = "Label190"
        Me.Label190.Style = "text-align: left; "
        Me.Label190.Text = "0.00000"
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label190, DataDynamics.ActiveReports.ARControl).Width = 0.6780676!
        '
        'Label192
        '
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label192.HyperLink = Nothing
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Name = "Label192"
        Me.Label192.Style = "text-align: left; vertical-align: middle; "
        Me.Label192.Text = "     ="
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label192, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Line25
        '
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        Me.Line25.LineWeight = 1.0!
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Name = "Line25"
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Top = 7.349082!
        CType(Me.Line25, DataDynamics.ActiveReports.ARControl).Width = 1.837271!
        Me.Line25.X1 = 1.509186!
        Me.Line25.X2 = 3.346457!
        Me.Line25.Y1 = 7.349082!
        Me.Line25.Y2 = 7.349082!
        '
        'Label194
        '
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Height = 0.3937006!
        Me.Label194.HyperLink = Nothing
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Name = "Label194"
        Me.Label194.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label194.Text = "("
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Top = 7.611548!
        CType(Me.Label194, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        '
        'Label195
        '
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label195.HyperLink = Nothing
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Left = 1.64042!
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Name = "Label195"
        Me.Label195.Style = "text-align: center; "
        Me.Label195.Text = "1 +"
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Top = 7.611548!
        CType(Me.Label195, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label196
        '
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label196.HyperLink = Nothing
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Left = 2.755905!
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Name = "Label196"
        Me.Label196.Style = "text-align: left; "
        Me.Label196.Text = "× cos ( "
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label196, DataDynamics.ActiveReports.ARControl).Width = 0.5905513!
        '
        'Label197
        '
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.DataField = "S2"
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label197.HyperLink = Nothing
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Name = "Label197"
        Me.Label197.Style = "text-align: center; "
        Me.Label197.Text = "0.0000"
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label197, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label198
        '
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label198.HyperLink = Nothing
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Left = 2.690289!
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Name = "Label198"
        Me.Label198.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label198.Text = "2"
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label198, DataDynamics.ActiveReports.ARControl).Width = 0.06561681!
        '
        'Label199
        '
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.DataField = "Arufa"
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label199.HyperLink = Nothing
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Left = 3.28084!
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Name = "Label199"
        Me.Label199.Style = ""
        Me.Label199.Text = "00.00"
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label199, DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        '
        'Label200
        '
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label200.HyperLink = Nothing
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Left = 3.149606!
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Name = "Label200"
        Me.Label200.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label200.Text = "4"
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label200, DataDynamics.ActiveReports.ARControl).Width = 0.06561681!
        '
        'Label201
        '
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label201.HyperLink = Nothing
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Name = "Label201"
        Me.Label201.Style = "text-align: left; "
        Me.Label201.Text = "8 × "
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label201, DataDynamics.ActiveReports.ARControl).Width = 0.3280841!
        '
        'Label202
        '
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label202.HyperLink = Nothing
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Name = "Label202"
        Me.Label202.Style = "text-align: left; "
        Me.Label202.Text = ")"
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label202, DataDynamics.ActiveReports.ARControl).Width = 0.06561666!
        '
        'Line26
        '
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        Me.Line26.LineWeight = 1.0!
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Name = "Line26"
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Line26, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        Me.Line26.X1 = 1.902887!
        Me.Line26.X2 = 3.740157!
        Me.Line26.Y1 = 7.808399!
        Me.Line26.Y2 = 7.808399!
        '
        'Label205
        '
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label205.HyperLink = Nothing
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Left = 4.44841!
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Name = "Label205"
        Me.Label205.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label205.Text = "）"
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Top = 7.611548!
        CType(Me.Label205, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label207
        '
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Height = 0.3937011!
        Me.Label207.HyperLink = Nothing
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Left = 3.740157!
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Name = "Label207"
        Me.Label207.Style = "text-align: center; "
        Me.Label207.Text = "×"
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Top = 7.611548!
        CType(Me.Label207, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label209
        '
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.DataField = "L6"
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label209.HyperLink = Nothing
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Left = 3.937008!
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Name = "Label209"
        Me.Label209.Style = "text-align: left; "
        Me.Label209.Text = "0.00000"
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Top = 7.611548!
        CType(Me.Label209, DataDynamics.ActiveReports.ARControl).Width = 0.511811!
        '
        'Label193
        '
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label193.HyperLink = Nothing
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Left = 2.493438!
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Name = "Label193"
        Me.Label193.Style = "text-align: left; "
        Me.Label193.Text = "( 1 -"
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Top = 8.005249!
        CType(Me.Label193, DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        '
        'Label208
        '
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.DataField = "L6"
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label208.HyperLink = Nothing
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Left = 2.887139!
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Name = "Label208"
        Me.Label208.Style = "text-align: left; "
        Me.Label208.Text = "0.00000"
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Top = 8.005249!
        CType(Me.Label208, DataDynamics.ActiveReports.ARControl).Width = 0.511811!
        '
        'Line27
        '
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        Me.Line27.LineWeight = 1.0!
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Name = "Line27"
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Top = 7.611549!
        CType(Me.Line27, DataDynamics.ActiveReports.ARControl).Width = 3.018373!
        Me.Line27.X1 = 1.509186!
        Me.Line27.X2 = 4.527559!
        Me.Line27.Y1 = 7.611549!
        Me.Line27.Y2 = 7.611549!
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
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label161.HyperLink = Nothing
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Left = 3.39854!
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Name = "Label161"
        Me.Label161.Style = "text-align: left; "
        Me.Label161.Text = ")"
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Top = 8.005249!
        CType(Me.Label161, DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        '
        'Line28
        '
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        Me.Line28.LineWeight = 1.0!
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Name = "Line28"
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Top = 8.00525!
        CType(Me.Line28, DataDynamics.ActiveReports.ARControl).Width = 3.018373!
        Me.Line28.X1 = 1.509186!
        Me.Line28.X2 = 4.527559!
        Me.Line28.Y1 = 8.00525!
        Me.Line28.Y2 = 8.00525!
        '
        'Label217
        '
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label217.HyperLink = Nothing
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Left = 4.593176!
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Name = "Label217"
        Me.Label217.Style = "text-align: left; "
        Me.Label217.Text = "  ="
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label217, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label218
        '
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.DataField = "Ed"
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label218.HyperLink = Nothing
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Left = 4.92126!
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Name = "Label218"
        Me.Label218.Style = "text-align: left; "
        Me.Label218.Text = "00.000"
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Top = 7.808399!
        CType(Me.Label218, DataDynamics.ActiveReports.ARControl).Width = 0.7999506!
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
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        Me.Line17.LineWeight = 1.0!
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Name = "Line17"
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Top = 6.955381!
        CType(Me.Line17, DataDynamics.ActiveReports.ARControl).Width = 1.837271!
        Me.Line17.X1 = 1.509186!
        Me.Line17.X2 = 3.346457!
        Me.Line17.Y1 = 6.955381!
        Me.Line17.Y2 = 6.955381!
        '
        'Label115
        '
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label115.HyperLink = Nothing
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Name = "Label115"
        Me.Label115.Style = "text-align: left; "
        Me.Label115.Text = "ⅲ)温度変化による補正係数算出"
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Top = 8.39895!
        CType(Me.Label115, DataDynamics.ActiveReports.ARControl).Width = 2.559055!
        '
        'Label116
        '
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label116.HyperLink = Nothing
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Name = "Label116"
        Me.Label116.Style = "text-align: left; vertical-align: middle; "
        Me.Label116.Text = "εt  ="
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Top = 8.661417!
        CType(Me.Label116, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label117
        '
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label117.HyperLink = Nothing
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Name = "Label117"
        Me.Label117.Style = "text-align: center; "
        Me.Label117.Text = "1 +"
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Top = 8.661417!
        CType(Me.Label117, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label118
        '
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label118.HyperLink = Nothing
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Left = 1.574803!
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Name = "Label118"
        Me.Label118.Style = "text-align: center; "
        Me.Label118.Text = "16S  ・ cos α"
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Top = 8.858268!
        CType(Me.Label118, DataDynamics.ActiveReports.ARControl).Width = 0.9186352!
        '
        'Label120
        '
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label120.HyperLink = Nothing
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Left = 1.771654!
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Name = "Label120"
        Me.Label120.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label120.Text = "2"
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Top = 8.858268!
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Label121
        '
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label121.HyperLink = Nothing
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Left = 2.296588!
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Name = "Label121"
        Me.Label121.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label121.Text = "4"
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Top = 8.858268!
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Label122
        '
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label122.HyperLink = Nothing
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Left = 1.574803!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Name = "Label122"
        Me.Label122.Style = "text-align: center; "
        Me.Label122.Text = "3"
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Top = 8.661417!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Width = 0.9186352!
        '
        'Label123
        '
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label123.HyperLink = Nothing
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Left = 2.493438!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Name = "Label123"
        Me.Label123.Style = "text-align: center; "
        Me.Label123.Text = "・ ω ・ t"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Top = 8.661417!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Width = 0.656168!
        '
        'Label124
        '
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label124.HyperLink = Nothing
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Left = 4.883776!
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Name = "Label124"
        Me.Label124.Style = "text-align: left; "
        Me.Label124.Text = "  ="
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Top = 9.055118!
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label125
        '
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label125.HyperLink = Nothing
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Name = "Label125"
        Me.Label125.Style = "text-align: left; vertical-align: middle; "
        Me.Label125.Text = "     ="
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Top = 9.055118!
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label126
        '
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!

    End Sub

End Class
