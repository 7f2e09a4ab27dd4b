Imports DataDynamics.ActiveReports
Partial Public Class Shityu_2_TALNENIX
    Inherits Base_ShityuTALNENIX

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.RightColor = System.Drawing.Color.Black
        Me.Label167.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.TopColor = System.Drawing.Color.Black
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.DataField = "As"
        Me.Label167.Height = 0.1968502!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 1.968504!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "text-align: center; "
        Me.Label167.Text = "0000.00"
        Me.Label167.Top = 5.971128!
        Me.Label167.Width = 0.5249345!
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
        Me.Line17.Left = 1.902887!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 5.971128!
        Me.Line17.Width = 1.312336!
        Me.Line17.X1 = 1.902887!
        Me.Line17.X2 = 3.215223!
        Me.Line17.Y1 = 5.971128!
        Me.Line17.Y2 = 5.971128!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.Black
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.LeftColor = System.Drawing.Color.Black
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.RightColor = System.Drawing.Color.Black
        Me.Label95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.TopColor = System.Drawing.Color.Black
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Height = 0.3937008!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 3.346457!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "text-align: left; "
        Me.Label95.Text = "  ="
        Me.Label95.Top = 5.774278!
        Me.Label95.Width = 0.328084!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.Black
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.LeftColor = System.Drawing.Color.Black
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.RightColor = System.Drawing.Color.Black
        Me.Label96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.TopColor = System.Drawing.Color.Black
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.DataField = "DeleB"
        Me.Label96.Height = 0.3937008!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 3.674541!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = ""
        Me.Label96.Text = "00.00000"
        Me.Label96.Top = 5.774278!
        Me.Label96.Width = 0.5905513!
        '
        'Label97
        '
        Me.Label97.Border.BottomColor = System.Drawing.Color.Black
        Me.Label97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.LeftColor = System.Drawing.Color.Black
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.RightColor = System.Drawing.Color.Black
        Me.Label97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.TopColor = System.Drawing.Color.Black
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Height = 0.1968503!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 2.362205!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "text-align: center; "
        Me.Label97.Text = "8S  ・ cos α"
        Me.Label97.Top = 6.430446!
        Me.Label97.Width = 0.8530183!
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
        Me.Label176.DataField = "Arufa"
        Me.Label176.Height = 0.1968504!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 3.805774!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = ""
        Me.Label176.Text = "00.00"
        Me.Label176.Top = 6.889763!
        Me.Label176.Width = 0.3937009!
        '
        'Label174
        '
        Me.Label174.Border.BottomColor = System.Drawing.Color.Black
        Me.Label174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.LeftColor = System.Drawing.Color.Black
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.RightColor = System.Drawing.Color.Black
        Me.Label174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.TopColor = System.Drawing.Color.Black
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Height = 0.1968504!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 3.215223!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label174.Text = "2"
        Me.Label174.Top = 6.889763!
        Me.Label174.Width = 0.06561681!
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
        Me.Label173.DataField = "S2"
        Me.Label173.Height = 0.1968503!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 2.755905!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "text-align: center; "
        Me.Label173.Text = "0.0000"
        Me.Label173.Top = 6.889763!
        Me.Label173.Width = 0.4593177!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.Black
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.LeftColor = System.Drawing.Color.Black
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.RightColor = System.Drawing.Color.Black
        Me.Label98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.TopColor = System.Drawing.Color.Black
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Height = 0.1968502!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 2.427821!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "text-align: left; "
        Me.Label98.Text = "8 × "
        Me.Label98.Top = 6.889763!
        Me.Label98.Width = 0.3280841!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.Black
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.LeftColor = System.Drawing.Color.Black
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.RightColor = System.Drawing.Color.Black
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.TopColor = System.Drawing.Color.Black
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Height = 0.1968503!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 2.493438!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label99.Text = "2"
        Me.Label99.Top = 6.430446!
        Me.Label99.Width = 0.1312336!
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
        Me.Label177.Height = 0.1968504!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 3.674541!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label177.Text = "4"
        Me.Label177.Top = 6.889763!
        Me.Label177.Width = 0.06561681!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.Black
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.LeftColor = System.Drawing.Color.Black
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.RightColor = System.Drawing.Color.Black
        Me.Label100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.TopColor = System.Drawing.Color.Black
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Height = 0.1968503!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 2.362205!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "text-align: center; "
        Me.Label100.Text = "3"
        Me.Label100.Top = 6.233595!
        Me.Label100.Width = 0.8530183!
        '
        'Label101
        '
        Me.Label101.Border.BottomColor = System.Drawing.Color.Black
        Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.LeftColor = System.Drawing.Color.Black
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.RightColor = System.Drawing.Color.Black
        Me.Label101.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.TopColor = System.Drawing.Color.Black
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Height = 0.1968504!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 3.018373!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label101.Text = "4"
        Me.Label101.Top = 6.430446!
        Me.Label101.Width = 0.06561681!
        '
        'Label175
        '
        Me.Label175.Border.BottomColor = System.Drawing.Color.Black
        Me.Label175.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.LeftColor = System.Drawing.Color.Black
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.RightColor = System.Drawing.Color.Black
        Me.Label175.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.TopColor = System.Drawing.Color.Black
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Height = 0.1968503!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 3.28084!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "text-align: left; "
        Me.Label175.Text = "× cos ( "
        Me.Label175.Top = 6.889763!
        Me.Label175.Width = 0.5905513!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.Black
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.LeftColor = System.Drawing.Color.Black
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.RightColor = System.Drawing.Color.Black
        Me.Label103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.TopColor = System.Drawing.Color.Black
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Height = 0.3937007!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 0.3937007!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "text-align: left; "
        Me.Label103.Text = "εe  ="
        Me.Label103.Top = 6.233595!
        Me.Label103.Width = 0.5249344!
        '
        'Label104
        '
        Me.Label104.Border.BottomColor = System.Drawing.Color.Black
        Me.Label104.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.LeftColor = System.Drawing.Color.Black
        Me.Label104.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.RightColor = System.Drawing.Color.Black
        Me.Label104.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Border.TopColor = System.Drawing.Color.Black
        Me.Label104.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label104.Height = 0.1968504!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0.9186351!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "text-align: center; "
        Me.Label104.Text = "1"
        Me.Label104.Top = 6.233595!
        Me.Label104.Width = 0.1312336!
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
        Me.Label156.Height = 0.1968504!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 0.9186351!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "text-align: center; "
        Me.Label156.Text = "2"
        Me.Label156.Top = 6.430446!
        Me.Label156.Width = 0.1312336!
        '
        'Line18
        '
        Me.Line18.Border.BottomColor = System.Drawing.Color.Black
        Me.Line18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.LeftColor = System.Drawing.Color.Black
        Me.Line18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.RightColor = System.Drawing.Color.Black
        Me.Line18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Border.TopColor = System.Drawing.Color.Black
        Me.Line18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line18.Height = 0!
        Me.Line18.Left = 0.9186351!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 6.430446!
        Me.Line18.Width = 0.1312339!
        Me.Line18.X1 = 0.9186351!
        Me.Line18.X2 = 1.049869!
        Me.Line18.Y1 = 6.430446!
        Me.Line18.Y2 = 6.430446!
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
        Me.Label157.Height = 0.3937007!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 1.049869!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "text-align: center; "
        Me.Label157.Text = "・"
        Me.Label157.Top = 6.233595!
        Me.Label157.Width = 0.1312336!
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
        Me.Label158.Height = 0.3937007!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 1.181102!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label158.Text = "{"
        Me.Label158.Top = 6.233595!
        Me.Label158.Width = 0.1312337!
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
        Me.Label159.Height = 0.3937007!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 1.312336!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "text-align: center; "
        Me.Label159.Text = "1 +"
        Me.Label159.Top = 6.233595!
        Me.Label159.Width = 0.2624672!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.Black
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.LeftColor = System.Drawing.Color.Black
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.RightColor = System.Drawing.Color.Black
        Me.Label102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.TopColor = System.Drawing.Color.Black
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Height = 0.3937007!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 2.099737!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "text-align: center; "
        Me.Label102.Text = "1 +"
        Me.Label102.Top = 6.233595!
        Me.Label102.Width = 0.2624672!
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
        Me.Label161.Height = 0.3937006!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 1.968504!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label161.Text = "("
        Me.Label161.Top = 6.233595!
        Me.Label161.Width = 0.1312335!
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
        Me.Line19.Height = 0!
        Me.Line19.Left = 2.362205!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 6.430446!
        Me.Line19.Width = 0.853018!
        Me.Line19.X1 = 2.362205!
        Me.Line19.X2 = 3.215223!
        Me.Line19.Y1 = 6.430446!
        Me.Line19.Y2 = 6.430446!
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
        Me.Label162.Height = 0.3937007!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 3.215223!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label162.Text = "）"
        Me.Label162.Top = 6.233595!
        Me.Label162.Width = 0.1312337!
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
        Me.Label163.Height = 0.3937007!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 3.346457!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "text-align: left; "
        Me.Label163.Text = "・ ⊿e"
        Me.Label163.Top = 6.233595!
        Me.Label163.Width = 0.4593177!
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
        Me.Label164.Left = 3.805774!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label164.Text = "}"
        Me.Label164.Top = 6.233595!
        Me.Label164.Width = 0.1312337!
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
        Me.Label165.Left = 0.3937007!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "text-align: left; "
        Me.Label165.Text = "     ="
        Me.Label165.Top = 6.692913!
        Me.Label165.Width = 0.5249344!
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
        Me.Label166.Height = 0.3937007!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 1.706037!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "text-align: center; "
        Me.Label166.Text = "1 +"
        Me.Label166.Top = 6.233595!
        Me.Label166.Width = 0.2624672!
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
        Me.Label180.Height = 0.1968504!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 0.9186351!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "text-align: center; "
        Me.Label180.Text = "1"
        Me.Label180.Top = 6.692913!
        Me.Label180.Width = 0.1312336!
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
        Me.Label181.Height = 0.1968504!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 0.9186351!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: center; "
        Me.Label181.Text = "2"
        Me.Label181.Top = 6.889763!
        Me.Label181.Width = 0.1312336!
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
        Me.Line21.Left = 0.9186351!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 6.889764!
        Me.Line21.Width = 0.1312339!
        Me.Line21.X1 = 0.9186351!
        Me.Line21.X2 = 1.049869!
        Me.Line21.Y1 = 6.889764!
        Me.Line21.Y2 = 6.889764!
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
        Me.Label182.Left = 1.049869!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: center; "
        Me.Label182.Text = "×"
        Me.Label182.Top = 6.692913!
        Me.Label182.Width = 0.1968504!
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
        Me.Label183.Height = 0.3937007!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 1.377953!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "text-align: center; "
        Me.Label183.Text = "1 +"
        Me.Label183.Top = 6.692913!
        Me.Label183.Width = 0.2624672!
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
        Me.Label184.Height = 0.3937007!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 1.246719!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label184.Text = "{"
        Me.Label184.Top = 6.692913!
        Me.Label184.Width = 0.1312337!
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
        Me.Label185.Height = 0.3937007!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 1.771654!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: center; "
        Me.Label185.Text = "1 +"
        Me.Label185.Top = 6.692913!
        Me.Label185.Width = 0.2624672!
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
        Me.Label186.Height = 0.3937007!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 2.165354!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: center; "
        Me.Label186.Text = "1 +"
        Me.Label186.Top = 6.692913!
        Me.Label186.Width = 0.2624672!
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
        Me.Label187.Height = 0.3937006!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 2.034121!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label187.Text = "("
        Me.Label187.Top = 6.692913!
        Me.Label187.Width = 0.1312335!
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
        Me.Label188.Height = 0.1968503!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 4.199475!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "text-align: left; "
        Me.Label188.Text = ")"
        Me.Label188.Top = 6.889763!
        Me.Label188.Width = 0.06561666!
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
        Me.Label189.Height = 0.3937007!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.265092!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label189.Text = "）"
        Me.Label189.Top = 6.692913!
        Me.Label189.Width = 0.1312337!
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
        Me.Label190.Height = 0.3937008!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.396326!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: center; "
        Me.Label190.Text = "×"
        Me.Label190.Top = 6.692913!
    End Sub

End Class
