Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports
Partial Public Class Shityu_2_TALNENIX
    Inherits Base_ShityuTALNENIX
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label90.Border.RightColor = System.Drawing.Color.Black
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.TopColor = System.Drawing.Color.Black
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Height = 0.1968505!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.9186351!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "text-align: left; "
        Me.Label90.Text = "Pw ：風圧荷重 240 (kgf/m )"
        Me.Label90.Top = 4.330709!
        Me.Label90.Width = 1.706037!
        '
        'Label91
        '
        Me.Label91.Border.BottomColor = System.Drawing.Color.Black
        Me.Label91.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.LeftColor = System.Drawing.Color.Black
        Me.Label91.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.RightColor = System.Drawing.Color.Black
        Me.Label91.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Border.TopColor = System.Drawing.Color.Black
        Me.Label91.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label91.Height = 0.1968505!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 0.9186351!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "text-align: left; "
        Me.Label91.Text = "Ds ：主索直径 (mm)"
        Me.Label91.Top = 4.527559!
        Me.Label91.Width = 1.706037!
        '
        'Line8
        '
        Me.Line8.Border.BottomColor = System.Drawing.Color.Black
        Me.Line8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.LeftColor = System.Drawing.Color.Black
        Me.Line8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.RightColor = System.Drawing.Color.Black
        Me.Line8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Border.TopColor = System.Drawing.Color.Black
        Me.Line8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line8.Height = 0.5905519!
        Me.Line8.Left = 0.8530183!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.133858!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 0.8530183!
        Me.Line8.X2 = 0.8530183!
        Me.Line8.Y1 = 4.133858!
        Me.Line8.Y2 = 4.72441!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0.06561613!
        Me.Line9.Left = 0.8530183!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.068242!
        Me.Line9.Width = 0.06561679!
        Me.Line9.X1 = 0.8530183!
        Me.Line9.X2 = 0.9186351!
        Me.Line9.Y1 = 4.133858!
        Me.Line9.Y2 = 4.068242!
        '
        'Line10
        '
        Me.Line10.Border.BottomColor = System.Drawing.Color.Black
        Me.Line10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.LeftColor = System.Drawing.Color.Black
        Me.Line10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.RightColor = System.Drawing.Color.Black
        Me.Line10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Border.TopColor = System.Drawing.Color.Black
        Me.Line10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line10.Height = 0.06561613!
        Me.Line10.Left = 0.8530183!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 4.72441!
        Me.Line10.Width = 0.06561679!
        Me.Line10.X1 = 0.8530183!
        Me.Line10.X2 = 0.9186351!
        Me.Line10.Y1 = 4.72441!
        Me.Line10.Y2 = 4.790026!
        '
        'Label51
        '
        Me.Label51.Border.BottomColor = System.Drawing.Color.Black
        Me.Label51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.LeftColor = System.Drawing.Color.Black
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.RightColor = System.Drawing.Color.Black
        Me.Label51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.TopColor = System.Drawing.Color.Black
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Height = 0.1968503!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 2.427821!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label51.Text = "2."
        Me.Label51.Top = 4.330709!
        Me.Label51.Width = 0.06561678!
        '
        'Label53
        '
        Me.Label53.Border.BottomColor = System.Drawing.Color.Black
        Me.Label53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Border.LeftColor = System.Drawing.Color.Black
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Border.RightColor = System.Drawing.Color.Black
        Me.Label53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Border.TopColor = System.Drawing.Color.Black
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label53.Height = 0.1979167!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.5218176!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: middle; " & _
            ""
        Me.Label53.Text = "1"
        Me.Label53.Top = 4.986876!
        Me.Label53.Width = 0.07291666!
        '
        'Label54
        '
        Me.Label54.Border.BottomColor = System.Drawing.Color.Black
        Me.Label54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.LeftColor = System.Drawing.Color.Black
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.RightColor = System.Drawing.Color.Black
        Me.Label54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.TopColor = System.Drawing.Color.Black
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.DataField = "WBM"
        Me.Label54.Height = 0.1968504!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 1.181102!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: center; "
        Me.Label54.Text = "00.000"
        Me.Label54.Top = 5.31496!
        Me.Label54.Width = 0.4593176!
        '
        'Label55
        '
        Me.Label55.Border.BottomColor = System.Drawing.Color.Black
        Me.Label55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.LeftColor = System.Drawing.Color.Black
        Me.Label55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.RightColor = System.Drawing.Color.Black
        Me.Label55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.TopColor = System.Drawing.Color.Black
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.DataField = "L3"
        Me.Label55.Height = 0.1968502!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 1.83727!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = ""
        Me.Label55.Text = "000.0"
        Me.Label55.Top = 5.31496!
        Me.Label55.Width = 0.4593175!
        '
        'Label58
        '
        Me.Label58.Border.BottomColor = System.Drawing.Color.Black
        Me.Label58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.LeftColor = System.Drawing.Color.Black
        Me.Label58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.RightColor = System.Drawing.Color.Black
        Me.Label58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.TopColor = System.Drawing.Color.Black
        Me.Label58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.DataField = "S2"
        Me.Label58.Height = 0.1968503!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 1.181102!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "text-align: center; "
        Me.Label58.Text = "0.0000"
        Me.Label58.Top = 5.511811!
        Me.Label58.Width = 0.4593177!
        '
        'Label56
        '
        Me.Label56.Border.BottomColor = System.Drawing.Color.Black
        Me.Label56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Border.LeftColor = System.Drawing.Color.Black
        Me.Label56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Border.RightColor = System.Drawing.Color.Black
        Me.Label56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.Border.TopColor = System.Drawing.Color.Black
        Me.Label56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label56.DataField = "Arufa"
        Me.Label56.Height = 0.1968504!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 2.099737!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = ""
        Me.Label56.Text = "00.00"
        Me.Label56.Top = 5.511811!
        Me.Label56.Width = 0.3937009!
        '
        'Label57
        '
        Me.Label57.Border.BottomColor = System.Drawing.Color.Black
        Me.Label57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Border.LeftColor = System.Drawing.Color.Black
        Me.Label57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Border.RightColor = System.Drawing.Color.Black
        Me.Label57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Border.TopColor = System.Drawing.Color.Black
        Me.Label57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label57.Height = 0.1968505!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 0.8530183!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "text-align: center; "
        Me.Label57.Text = "8S ・ cosα"
        Me.Label57.Top = 5.052494!
        Me.Label57.Width = 0.7874015!
        '
        'Label59
        '
        Me.Label59.Border.BottomColor = System.Drawing.Color.Black
        Me.Label59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.LeftColor = System.Drawing.Color.Black
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.RightColor = System.Drawing.Color.Black
        Me.Label59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.TopColor = System.Drawing.Color.Black
        Me.Label59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Height = 0.1968502!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.8530183!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "text-align: center; "
        Me.Label59.Text = "Wbs ・ ℓ"
        Me.Label59.Top = 4.855643!
        Me.Label59.Width = 0.6561679!
        '
        'Label60
        '
        Me.Label60.Border.BottomColor = System.Drawing.Color.Black
        Me.Label60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.LeftColor = System.Drawing.Color.Black
        Me.Label60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.RightColor = System.Drawing.Color.Black
        Me.Label60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Border.TopColor = System.Drawing.Color.Black
        Me.Label60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label60.Height = 0.1979167!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.44357!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label60.Text = "0"
        Me.Label60.Top = 4.855643!
        Me.Label60.Width = 0.07291666!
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
        Me.Line11.Left = 0.8530183!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 5.052494!
        Me.Line11.Width = 0.7874017!
        Me.Line11.X1 = 0.8530183!
        Me.Line11.X2 = 1.64042!
        Me.Line11.Y1 = 5.052494!
        Me.Line11.Y2 = 5.052494!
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
        Me.Label63.Left = 1.64042!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "text-align: center; "
        Me.Label63.Text = "×"
        Me.Label63.Top = 5.31496!
        Me.Label63.Width = 0.1968505!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.Black
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.LeftColor = System.Drawing.Color.Black
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.RightColor = System.Drawing.Color.Black
        Me.Label64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.TopColor = System.Drawing.Color.Black
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Height = 0.1968503!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.8530183!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "text-align: center; "
        Me.Label64.Text = "8 ×"
        Me.Label64.Top = 5.511811!
        Me.Label64.Width = 0.328084!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.Black
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.LeftColor = System.Drawing.Color.Black
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.RightColor = System.Drawing.Color.Black
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.TopColor = System.Drawing.Color.Black
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Height = 0.1968503!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 1.64042!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "text-align: center; "
        Me.Label65.Text = "× cos("
        Me.Label65.Top = 5.511811!
        Me.Label65.Width = 0.5249344!
        '
        'Label66
        '
        Me.Label66.Border.BottomColor = System.Drawing.Color.Black
        Me.Label66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.LeftColor = System.Drawing.Color.Black
        Me.Label66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.RightColor = System.Drawing.Color.Black
        Me.Label66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.TopColor = System.Drawing.Color.Black
        Me.Label66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Height = 0.1968505!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.493438!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "text-align: left; "
        Me.Label66.Text = ")"
        Me.Label66.Top = 5.511811!
        Me.Label66.Width = 0.1312333!
        '
        'Line13
        '
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.8530183!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 5.511811!
        Me.Line13.Width = 1.771654!
        Me.Line13.X1 = 0.8530183!
        Me.Line13.X2 = 2.624672!
        Me.Line13.Y1 = 5.511811!
        Me.Line13.Y2 = 5.511811!
        '
        'Label67
        '
        Me.Label67.Border.BottomColor = System.Drawing.Color.Black
        Me.Label67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.LeftColor = System.Drawing.Color.Black
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.RightColor = System.Drawing.Color.Black
        Me.Label67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.TopColor = System.Drawing.Color.Black
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Height = 0.3937008!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.3937007!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "text-align: left; "
        Me.Label67.Text = "     ="
        Me.Label67.Top = 5.31496!
        Me.Label67.Width = 0.4593176!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.Black
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.LeftColor = System.Drawing.Color.Black
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.RightColor = System.Drawing.Color.Black
        Me.Label69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.TopColor = System.Drawing.Color.Black
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Height = 0.3280842!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.952756!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "text-align: center; "
        Me.Label69.Text = "1 + ( 4 ×"
        Me.Label69.Top = 5.380577!
        Me.Label69.Width = 0.656168!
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
        Me.Label71.DataField = "S2"
        Me.Label71.Height = 0.3280842!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 3.608924!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "text-align: center; "
        Me.Label71.Text = "0.0000"
        Me.Label71.Top = 5.380577!
        Me.Label71.Width = 0.4593176!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.Black
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.LeftColor = System.Drawing.Color.Black
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.RightColor = System.Drawing.Color.Black
        Me.Label72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.Black
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.3280842!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 4.068242!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "text-align: left; "
        Me.Label72.Text = " + tan("
        Me.Label72.Top = 5.380577!
        Me.Label72.Width = 0.5249345!
        '
        'Label74
        '
        Me.Label74.Border.BottomColor = System.Drawing.Color.Black
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.LeftColor = System.Drawing.Color.Black
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.RightColor = System.Drawing.Color.Black
        Me.Label74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.TopColor = System.Drawing.Color.Black
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Height = 0.3280842!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 4.92126!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "text-align: justify; "
        Me.Label74.Text = ")) "
        Me.Label74.Top = 5.380577!
        Me.Label74.Width = 0.2624671!
        '
        'Label75
        '
        Me.Label75.Border.BottomColor = System.Drawing.Color.Black
        Me.Label75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.LeftColor = System.Drawing.Color.Black
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.RightColor = System.Drawing.Color.Black
        Me.Label75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.TopColor = System.Drawing.Color.Black
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Height = 0.3937008!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 5.183727!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "text-align: left; "
        Me.Label75.Text = "  ="
        Me.Label75.Top = 5.31496!
        Me.Label75.Width = 0.328084!
        '
        'Label76
        '
        Me.Label76.Border.BottomColor = System.Drawing.Color.Black
        Me.Label76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.LeftColor = System.Drawing.Color.Black
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.RightColor = System.Drawing.Color.Black
        Me.Label76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.TopColor = System.Drawing.Color.Black
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Height = 0.3937008!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 6.167979!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "text-align: left; "
        Me.Label76.Text = "(kgf)"
        Me.Label76.Top = 5.31496!
        Me.Label76.Width = 0.5249341!
        '
        'Label77
        '
        Me.Label77.Border.BottomColor = System.Drawing.Color.Black
        Me.Label77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.LeftColor = System.Drawing.Color.Black
        Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.RightColor = System.Drawing.Color.Black
        Me.Label77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.Border.TopColor = System.Drawing.Color.Black
        Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label77.DataField = "TB1"
        Me.Label77.Height = 0.3937008!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.511811!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = ""
        Me.Label77.Text = "00000.00"
        Me.Label77.Top = 5.31496!
        Me.Label77.Width = 0.5905511!
        '
        'Label78
        '
        Me.Label78.Border.BottomColor = System.Drawing.Color.Black
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.LeftColor = System.Drawing.Color.Black
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.RightColor = System.Drawing.Color.Black
        Me.Label78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.TopColor = System.Drawing.Color.Black
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Height = 0.3937007!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0.3937007!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "text-align: left; "
        Me.Label78.Text = "⊿e  ="
        Me.Label78.Top = 5.774278!
        Me.Label78.Width = 0.5249344!
        '
        'Label52
        '
        Me.Label52.Border.BottomColor = System.Drawing.Color.Black
        Me.Label52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Border.LeftColor = System.Drawing.Color.Black
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Border.RightColor = System.Drawing.Color.Black
        Me.Label52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Border.TopColor = System.Drawing.Color.Black
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label52.Height = 0.3937007!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0.3937007!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: left; "
        Me.Label52.Text = " T   ="
        Me.Label52.Top = 4.855643!
        Me.Label52.Width = 0.4593176!
        '
        'Label79
        '
        Me.Label79.Border.BottomColor = System.Drawing.Color.Black
        Me.Label79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.LeftColor = System.Drawing.Color.Black
        Me.Label79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.RightColor = System.Drawing.Color.Black
        Me.Label79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Border.TopColor = System.Drawing.Color.Black
        Me.Label79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label79.Height = 0.1968504!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 0.9186351!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "text-align: center; "
        Me.Label79.Text = "As ・ Es"
        Me.Label79.Top = 5.971128!
        Me.Label79.Width = 0.6561679!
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
        Me.Label80.Height = 0.1968504!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 0.9186351!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "text-align: left; "
        Me.Label80.Text = " T  - T"
        Me.Label80.Top = 5.774278!
        Me.Label80.Width = 0.6561679!
        '
        'Label81
        '
        Me.Label81.Border.BottomColor = System.Drawing.Color.Black
        Me.Label81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.LeftColor = System.Drawing.Color.Black
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.RightColor = System.Drawing.Color.Black
        Me.Label81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.TopColor = System.Drawing.Color.Black
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Height = 0.1979167!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 1.377953!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label81.Text = "0"
        Me.Label81.Top = 5.774278!
        Me.Label81.Width = 0.07291666!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.Black
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.LeftColor = System.Drawing.Color.Black
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.RightColor = System.Drawing.Color.Black
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.TopColor = System.Drawing.Color.Black
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Height = 0.1979167!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 1.049869!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label82.Text = "1"
        Me.Label82.Top = 5.774278!
        Me.Label82.Width = 0.07291666!
        '
        'Label83
        '
        Me.Label83.Border.BottomColor = System.Drawing.Color.Black
        Me.Label83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.LeftColor = System.Drawing.Color.Black
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.RightColor = System.Drawing.Color.Black
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.TopColor = System.Drawing.Color.Black
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Height = 0.3937008!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 1.574803!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "text-align: left; "
        Me.Label83.Text = "  ="
        Me.Label83.Top = 5.774278!
        Me.Label83.Width = 0.328084!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.9186351!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 5.971128!
        Me.Line15.Width = 0.6561679!
        Me.Line15.X1 = 0.9186351!
        Me.Line15.X2 = 1.574803!
        Me.Line15.Y1 = 5.971128!
        Me.Line15.Y2 = 5.971128!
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
        Me.Label115.DataField = "Tmax0_s"
        Me.Label115.Height = 0.1968505!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 2.690289!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "text-align: center; "
        Me.Label115.Text = "0000.00"
        Me.Label115.Top = 5.774278!
        Me.Label115.Width = 0.5249345!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.Black
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.LeftColor = System.Drawing.Color.Black
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.RightColor = System.Drawing.Color.Black
        Me.Label94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.TopColor = System.Drawing.Color.Black
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Height = 0.1968505!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 2.493438!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "text-align: center; "
        Me.Label94.Text = "-"
        Me.Label94.Top = 5.774278!
        Me.Label94.Width = 0.1968504!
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
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 1.902887!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 5.971128!
        Me.Line16.Width = 1.181102!
        Me.Line16.X1 = 1.902887!
        Me.Line16.X2 = 3.083989!
        Me.Line16.Y1 = 5.971128!
        Me.Line16.Y2 = 5.971128!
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
        Me.Label169.Height = 0.1968504!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 2.493438!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "text-align: center; "
        Me.Label169.Text = "×"
        Me.Label169.Top = 5.971128!
        Me.Label169.Width = 0.1968505!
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
        Me.Label168.DataField = "Es"
        Me.Label168.Height = 0.1968502!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 2.690289!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "text-align: center; "
        Me.Label168.Text = "000.00"
        Me.Label168.Top = 5.971128!
        Me.Label168.Width = 0.4593175!
        '
        'Label167
        '
        Me.Label167.Border.BottomColor = System.Drawing.Color.Black
        Me.Label167.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
