Partial Public Class Shityu_6_1_S_TALNENIX
    Inherits Base_ShityuTALNENIX

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label125
        '
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.DataField = "SHO"
        Me.Label125.Height = 0.1968504!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.805774!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "text-align: center; "
        Me.Label125.Text = "0000.0"
        Me.Label125.Top = 4.790026!
        Me.Label125.Width = 0.4593174!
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
        Me.Label126.DataField = "SSO"
        Me.Label126.Height = 0.1968503!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 3.805774!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: center; "
        Me.Label126.Text = "000.0"
        Me.Label126.Top = 4.986876!
        Me.Label126.Width = 0.4593177!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0!
        Me.Line16.Left = 3.805774!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 4.986877!
        Me.Line16.Width = 0.4593179!
        Me.Line16.X1 = 3.805774!
        Me.Line16.X2 = 4.265092!
        Me.Line16.Y1 = 4.986877!
        Me.Line16.Y2 = 4.986877!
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
        Me.Label127.Height = 0.3937008!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.396326!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "text-align: left; "
        Me.Label127.Text = "  ="
        Me.Label127.Top = 4.790026!
        Me.Label127.Width = 0.328084!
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
        Me.Label128.Left = 4.265092!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label128.Text = "）"
        Me.Label128.Top = 4.790026!
        Me.Label128.Width = 0.1312337!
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
        Me.Label129.DataField = "SFaiS2"
        Me.Label129.Height = 0.3937008!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.72441!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "text-align: left; "
        Me.Label129.Text = "0000.0"
        Me.Label129.Top = 4.790026!
        Me.Label129.Width = 0.4593175!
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
        Me.Label130.Height = 0.3937008!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 5.249344!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: left; "
        Me.Label130.Text = "(°)"
        Me.Label130.Top = 4.790026!
        Me.Label130.Width = 0.328084!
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
        Me.Label131.Height = 0.1968504!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.3937007!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "text-align: left; "
        Me.Label131.Text = "曳索分"
        Me.Label131.Top = 5.31496!
        Me.Label131.Width = 1.44357!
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
        Me.Label132.Height = 0.1968505!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0.5249344!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "text-align: left; "
        Me.Label132.Text = "V    ="
        Me.Label132.Top = 5.577427!
        Me.Label132.Width = 0.5249344!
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
        Me.Label133.Height = 0.1968504!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 0.5905512!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label133.Text = "S2"
        Me.Label133.Top = 5.577427!
        Me.Label133.Width = 0.1312336!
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
        Me.Label134.Left = 1.049869!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: left; "
        Me.Label134.Text = "Te ・ ( sinφ   + sinφ   )  ="
        Me.Label134.Top = 5.577427!
        Me.Label134.Width = 2.034121!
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
        Me.Label136.Height = 0.1968504!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 1.83727!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label136.Text = "S1"
        Me.Label136.Top = 5.577427!
        Me.Label136.Width = 0.1312336!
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
        Me.Label137.Height = 0.1968504!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 2.493438!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label137.Text = "S2"
        Me.Label137.Top = 5.577427!
        Me.Label137.Width = 0.1312336!
        '
        'Label138
        '
        Me.Label138.Border.BottomColor = System.Drawing.Color.Black
        Me.Label138.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.LeftColor = System.Drawing.Color.Black
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.RightColor = System.Drawing.Color.Black
        Me.Label138.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.TopColor = System.Drawing.Color.Black
        Me.Label138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Height = 0.1968505!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 3.674541!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "text-align: left; "
        Me.Label138.Text = "× ( sin("
        Me.Label138.Top = 5.577427!
        Me.Label138.Width = 0.5905511!
        '
        'Label139
        '
        Me.Label139.Border.BottomColor = System.Drawing.Color.Black
        Me.Label139.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.LeftColor = System.Drawing.Color.Black
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.RightColor = System.Drawing.Color.Black
        Me.Label139.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.TopColor = System.Drawing.Color.Black
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.DataField = "OTT"
        Me.Label139.Height = 0.1968505!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 3.083989!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = "text-align: right; "
        Me.Label139.Text = "00000.00"
        Me.Label139.Top = 5.577427!
        Me.Label139.Width = 0.5905511!
        '
        'Label140
        '
        Me.Label140.Border.BottomColor = System.Drawing.Color.Black
        Me.Label140.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.LeftColor = System.Drawing.Color.Black
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.RightColor = System.Drawing.Color.Black
        Me.Label140.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.TopColor = System.Drawing.Color.Black
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.DataField = "SFaiS1"
        Me.Label140.Height = 0.1968505!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 4.265092!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = "text-align: center; "
        Me.Label140.Text = "0000.0"
        Me.Label140.Top = 5.577427!
        Me.Label140.Width = 0.4593177!
        '
        'Label141
        '
        Me.Label141.Border.BottomColor = System.Drawing.Color.Black
        Me.Label141.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.LeftColor = System.Drawing.Color.Black
        Me.Label141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.RightColor = System.Drawing.Color.Black
        Me.Label141.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.TopColor = System.Drawing.Color.Black
        Me.Label141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Height = 0.1968505!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 4.72441!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "text-align: left; "
        Me.Label141.Text = ") + sin("
        Me.Label141.Top = 5.577427!
        Me.Label141.Width = 0.5905511!
        '
        'Label142
        '
        Me.Label142.Border.BottomColor = System.Drawing.Color.Black
        Me.Label142.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.LeftColor = System.Drawing.Color.Black
        Me.Label142.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.RightColor = System.Drawing.Color.Black
        Me.Label142.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.TopColor = System.Drawing.Color.Black
        Me.Label142.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.DataField = "SFaiS2"
        Me.Label142.Height = 0.1968505!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 5.249344!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "text-align: center; "
        Me.Label142.Text = "0000.0"
        Me.Label142.Top = 5.577427!
        Me.Label142.Width = 0.4593177!
        '
        'Label143
        '
        Me.Label143.Border.BottomColor = System.Drawing.Color.Black
        Me.Label143.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.LeftColor = System.Drawing.Color.Black
        Me.Label143.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.RightColor = System.Drawing.Color.Black
        Me.Label143.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.TopColor = System.Drawing.Color.Black
        Me.Label143.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Height = 0.1968505!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 5.708662!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "text-align: left; "
        Me.Label143.Text = ")) ="
        Me.Label143.Top = 5.577427!
        Me.Label143.Width = 0.3937007!
        '
        'Label144
        '
        Me.Label144.Border.BottomColor = System.Drawing.Color.Black
        Me.Label144.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.LeftColor = System.Drawing.Color.Black
        Me.Label144.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.RightColor = System.Drawing.Color.Black
        Me.Label144.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.TopColor = System.Drawing.Color.Black
        Me.Label144.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.DataField = "SVS2"
        Me.Label144.Height = 0.1968505!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 6.102362!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = "text-align: left; "
        Me.Label144.Text = "00000.00"
        Me.Label144.Top = 5.577427!
        Me.Label144.Width = 0.5905509!
        '
        'Label145
        '
        Me.Label145.Border.BottomColor = System.Drawing.Color.Black
        Me.Label145.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.LeftColor = System.Drawing.Color.Black
        Me.Label145.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.RightColor = System.Drawing.Color.Black
        Me.Label145.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.TopColor = System.Drawing.Color.Black
        Me.Label145.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Height = 0.1968504!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 6.692913!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "text-align: left; "
        Me.Label145.Text = "(kgf)"
        Me.Label145.Top = 5.577427!
        Me.Label145.Width = 0.3937007!
        '
        'Label146
        '
        Me.Label146.Border.BottomColor = System.Drawing.Color.Black
        Me.Label146.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.LeftColor = System.Drawing.Color.Black
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.RightColor = System.Drawing.Color.Black
        Me.Label146.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.TopColor = System.Drawing.Color.Black
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Height = 0.1968504!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 0.3937007!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "text-align: left; "
        Me.Label146.Text = "主索側垂直荷重"
        Me.Label146.Top = 5.905512!
        Me.Label146.Width = 1.44357!
        '
        'Label147
        '
        Me.Label147.Border.BottomColor = System.Drawing.Color.Black
        Me.Label147.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.LeftColor = System.Drawing.Color.Black
        Me.Label147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.RightColor = System.Drawing.Color.Black
        Me.Label147.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.TopColor = System.Drawing.Color.Black
        Me.Label147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Height = 0.1968503!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 0.5249344!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "text-align: left; "
        Me.Label147.Text = "V    ="
        Me.Label147.Top = 6.167979!
        Me.Label147.Width = 0.4593176!
        '
        'Label148
        '
        Me.Label148.Border.BottomColor = System.Drawing.Color.Black
        Me.Label148.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.LeftColor = System.Drawing.Color.Black
        Me.Label148.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.RightColor = System.Drawing.Color.Black
        Me.Label148.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.TopColor = System.Drawing.Color.Black
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Height = 0.1968503!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 0.5905512!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label148.Text = "S"
        Me.Label148.Top = 6.167979!
        Me.Label148.Width = 0.06561679!
        '
        'Label149
        '
        Me.Label149.Border.BottomColor = System.Drawing.Color.Black
        Me.Label149.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.LeftColor = System.Drawing.Color.Black
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.RightColor = System.Drawing.Color.Black
        Me.Label149.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.TopColor = System.Drawing.Color.Black
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Height = 0.1968503!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 0.984252!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "text-align: left; "
        Me.Label149.Text = "V   + V    ="
        Me.Label149.Top = 6.167979!
        Me.Label149.Width = 0.9186351!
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
        Me.Label150.Left = 1.44357!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label150.Text = "S2"
        Me.Label150.Top = 6.167979!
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
        Me.Label151.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label151.Text = "S1"
        Me.Label151.Top = 6.167979!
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
        Me.Label152.Height = 0.1968503!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 1.902887!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "text-align: center; "
        Me.Label152.Text = "00000.00"
        Me.Label152.Top = 6.167979!
        Me.Label152.Width = 0.5905512!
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
        Me.Label153.Height = 0.1968503!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 2.755905!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "text-align: center; "
        Me.Label153.Text = "00000.00"
        Me.Label153.Top = 6.167979!
        Me.Label153.Width = 0.5905511!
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
        Me.Label154.Left = 2.559055!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "text-align: center; "
        Me.Label154.Text = "+"
        Me.Label154.Top = 6.167979!
        Me.Label154.Width = 0.1968504!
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
        Me.Label155.Height = 0.1968503!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 3.346457!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "text-align: left; "
        Me.Label155.Text = "  ="
        Me.Label155.Top = 6.167979!
        Me.Label155.Width = 0.3280841!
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
        Me.Label156.DataField = "SVS"
        Me.Label156.Height = 0.1968503!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 3.674541!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "text-align: left; "
        Me.Label156.Text = "000000.00"
        Me.Label156.Top = 6.167979!
        Me.Label156.Width = 0.6561681!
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
        Me.Label157.Height = 0.1968504!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 4.396326!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "text-align: left; "
        Me.Label157.Text = "(kgf)"
        Me.Label157.Top = 6.167979!
        Me.Label157.Width = 0.3937007!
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
        Me.Label158.Left = 0.3937007!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "text-align: left; "
        Me.Label158.Text = "復索分"
        Me.Label158.Top = 6.496063!
        Me.Label158.Width = 1.44357!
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
        Me.Label159.Height = 0.3937005!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0.5249344!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "text-align: left; "
        Me.Label159.Text = "V    ="
        Me.Label159.Top = 6.75853!
        Me.Label159.Width = 0.4593176!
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
        Me.Label160.Left = 0.5905512!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middl" & _
            "e; "
        Me.Label160.Text = "f1"
        Me.Label160.Top = 6.889763!
        Me.Label160.Width = 0.1312336!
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
        Me.Label161.Height = 0.1968503!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 0.984252!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "text-align: center; "
        Me.Label161.Text = "Pf ・ ( i  + i  )"
        Me.Label161.Top = 6.75853!
        Me.Label161.Width = 1.246719!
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
        Me.Label162.Height = 0.1968505!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 1.64042!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label162.Text = "1"
        Me.Label162.Top = 6.75853!
        Me.Label162.Width = 0.06561688!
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
        Me.Label163.Height = 0.1968505!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 1.968504!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label163.Text = "2"
        Me.Label163.Top = 6.75853!
        Me.Label163.Width = 0.06561688!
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
        Me.Label164.Height = 0.1968503!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 0.984252!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "text-align: center; "
        Me.Label164.Text = "2"
        Me.Label164.Top = 6.95538!
        Me.Label164.Width = 1.246719!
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
        Me.Label165.Height = 0.3937007!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 2.230971!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "text-align: center; "
        Me.Label165.Text = "+"
        Me.Label165.Top = 6.75853!
        Me.Label165.Width = 0.1968503!
        '
        'Label166
        '
        Me.Label166.Border.BottomColor = System.Drawing.Color.Black
    End Sub

End Class
