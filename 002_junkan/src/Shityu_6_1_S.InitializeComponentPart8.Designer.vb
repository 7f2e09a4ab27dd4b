Partial Public Class Shityu_6_1_S
    Inherits junkan.Base_ShityuSI


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label231
        '
        Me.Label231.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.RightColor = System.Drawing.Color.Black
        Me.Label231.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.TopColor = System.Drawing.Color.Black
        Me.Label231.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.DataField = "PChuSF"
        Me.Label231.Height = 0.1968503!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 1.509186!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "text-align: right; "
        Me.Label231.Text = "0000.00"
        Me.Label231.Top = 8.852035!
        Me.Label231.Width = 0.5249344!
        '
        'Label232
        '
        Me.Label232.Border.BottomColor = System.Drawing.Color.Black
        Me.Label232.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.LeftColor = System.Drawing.Color.Black
        Me.Label232.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.RightColor = System.Drawing.Color.Black
        Me.Label232.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.TopColor = System.Drawing.Color.Black
        Me.Label232.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Height = 0.1968504!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 2.034121!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "text-align: center; "
        Me.Label232.Text = "× 0 +"
        Me.Label232.Top = 8.852035!
        Me.Label232.Width = 0.4593175!
        '
        'Label233
        '
        Me.Label233.Border.BottomColor = System.Drawing.Color.Black
        Me.Label233.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.LeftColor = System.Drawing.Color.Black
        Me.Label233.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.RightColor = System.Drawing.Color.Black
        Me.Label233.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.TopColor = System.Drawing.Color.Black
        Me.Label233.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.DataField = "SSW"
        Me.Label233.Height = 0.1968504!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 2.493438!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "text-align: center; "
        Me.Label233.Text = "000.0"
        Me.Label233.Top = 8.852035!
        Me.Label233.Width = 0.3937007!
        '
        'Label234
        '
        Me.Label234.Border.BottomColor = System.Drawing.Color.Black
        Me.Label234.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.LeftColor = System.Drawing.Color.Black
        Me.Label234.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.RightColor = System.Drawing.Color.Black
        Me.Label234.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.TopColor = System.Drawing.Color.Black
        Me.Label234.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Height = 0.1968504!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 2.887139!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "text-align: center; "
        Me.Label234.Text = "×"
        Me.Label234.Top = 8.852035!
        Me.Label234.Width = 0.1968504!
        '
        'Label235
        '
        Me.Label235.Border.BottomColor = System.Drawing.Color.Black
        Me.Label235.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.LeftColor = System.Drawing.Color.Black
        Me.Label235.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.RightColor = System.Drawing.Color.Black
        Me.Label235.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.TopColor = System.Drawing.Color.Black
        Me.Label235.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Height = 0.1968504!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 3.543307!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "text-align: center; "
        Me.Label235.Text = "× 10"
        Me.Label235.Top = 8.852035!
        Me.Label235.Width = 0.3937007!
        '
        'Label236
        '
        Me.Label236.Border.BottomColor = System.Drawing.Color.Black
        Me.Label236.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.LeftColor = System.Drawing.Color.Black
        Me.Label236.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.RightColor = System.Drawing.Color.Black
        Me.Label236.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.TopColor = System.Drawing.Color.Black
        Me.Label236.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Height = 0.1968504!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 3.871391!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label236.Text = "-3"
        Me.Label236.Top = 8.852035!
        Me.Label236.Width = 0.1312337!
        '
        'Label237
        '
        Me.Label237.Border.BottomColor = System.Drawing.Color.Black
        Me.Label237.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.LeftColor = System.Drawing.Color.Black
        Me.Label237.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.RightColor = System.Drawing.Color.Black
        Me.Label237.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.TopColor = System.Drawing.Color.Black
        Me.Label237.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.DataField = "W1MF"
        Me.Label237.Height = 0.1968507!
        Me.Label237.HyperLink = Nothing
        Me.Label237.Left = 3.083989!
        Me.Label237.Name = "Label237"
        Me.Label237.Style = "text-align: center; "
        Me.Label237.Text = "000.00"
        Me.Label237.Top = 8.852035!
        Me.Label237.Width = 0.4593175!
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
        Me.Line26.Left = 1.509186!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 9.048884!
        Me.Line26.Width = 2.493439!
        Me.Line26.X1 = 1.509186!
        Me.Line26.X2 = 4.002625!
        Me.Line26.Y1 = 9.048884!
        Me.Line26.Y2 = 9.048884!
        '
        'Label238
        '
        Me.Label238.Border.BottomColor = System.Drawing.Color.Black
        Me.Label238.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label238.Border.LeftColor = System.Drawing.Color.Black
        Me.Label238.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label238.Border.RightColor = System.Drawing.Color.Black
        Me.Label238.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label238.Border.TopColor = System.Drawing.Color.Black
        Me.Label238.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label238.Height = 0.3937007!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 4.658792!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label238.Text = "）"
        Me.Label238.Top = 8.852035!
        Me.Label238.Width = 0.1312337!
        '
        'Label239
        '
        Me.Label239.Border.BottomColor = System.Drawing.Color.Black
        Me.Label239.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.LeftColor = System.Drawing.Color.Black
        Me.Label239.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.RightColor = System.Drawing.Color.Black
        Me.Label239.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.TopColor = System.Drawing.Color.Black
        Me.Label239.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Height = 0.3937007!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 4.002625!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "text-align: center; "
        Me.Label239.Text = "+"
        Me.Label239.Top = 8.852035!
        Me.Label239.Width = 0.1968505!
        '
        'Label240
        '
        Me.Label240.Border.BottomColor = System.Drawing.Color.Black
        Me.Label240.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.LeftColor = System.Drawing.Color.Black
        Me.Label240.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.RightColor = System.Drawing.Color.Black
        Me.Label240.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.TopColor = System.Drawing.Color.Black
        Me.Label240.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.DataField = "SHW"
        Me.Label240.Height = 0.1968504!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 4.199475!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "text-align: center; "
        Me.Label240.Text = "0000.0"
        Me.Label240.Top = 8.852035!
        Me.Label240.Width = 0.4593177!
        '
        'Label241
        '
        Me.Label241.Border.BottomColor = System.Drawing.Color.Black
        Me.Label241.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label241.Border.LeftColor = System.Drawing.Color.Black
        Me.Label241.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label241.Border.RightColor = System.Drawing.Color.Black
        Me.Label241.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label241.Border.TopColor = System.Drawing.Color.Black
        Me.Label241.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label241.DataField = "SSW"
        Me.Label241.Height = 0.1968503!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 4.199475!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = "text-align: center; "
        Me.Label241.Text = "000.0"
        Me.Label241.Top = 9.048884!
        Me.Label241.Width = 0.4593177!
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
        Me.Line27.Left = 4.199475!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 9.048884!
        Me.Line27.Width = 0.4593172!
        Me.Line27.X1 = 4.199475!
        Me.Line27.X2 = 4.658792!
        Me.Line27.Y1 = 9.048884!
        Me.Line27.Y2 = 9.048884!
        '
        'Label242
        '
        Me.Label242.Border.BottomColor = System.Drawing.Color.Black
        Me.Label242.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.LeftColor = System.Drawing.Color.Black
        Me.Label242.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.RightColor = System.Drawing.Color.Black
        Me.Label242.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.TopColor = System.Drawing.Color.Black
        Me.Label242.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.DataField = "SFaiF1"
        Me.Label242.Height = 0.3937008!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 5.11811!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "text-align: left; "
        Me.Label242.Text = "0000.0"
        Me.Label242.Top = 8.852035!
        Me.Label242.Width = 0.4593175!
        '
        'Label243
        '
        Me.Label243.Border.BottomColor = System.Drawing.Color.Black
        Me.Label243.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.LeftColor = System.Drawing.Color.Black
        Me.Label243.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.RightColor = System.Drawing.Color.Black
        Me.Label243.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.TopColor = System.Drawing.Color.Black
        Me.Label243.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Height = 0.3937008!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 4.790026!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "text-align: left; "
        Me.Label243.Text = "  ="
        Me.Label243.Top = 8.852035!
        Me.Label243.Width = 0.328084!
        '
        'Label244
        '
        Me.Label244.Border.BottomColor = System.Drawing.Color.Black
        Me.Label244.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.LeftColor = System.Drawing.Color.Black
        Me.Label244.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.RightColor = System.Drawing.Color.Black
        Me.Label244.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.TopColor = System.Drawing.Color.Black
        Me.Label244.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Height = 0.3937008!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 5.643045!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = "text-align: left; "
        Me.Label244.Text = "(°)"
        Me.Label244.Top = 8.852035!
        Me.Label244.Width = 0.328084!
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
        Me.Line28.Left = 1.049869!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 7.123032!
        Me.Line28.Width = 0.9842521!
        Me.Line28.X1 = 1.049869!
        Me.Line28.X2 = 2.034121!
        Me.Line28.Y1 = 7.123032!
        Me.Line28.Y2 = 7.123032!
        '
        'Label245
        '
        Me.Label245.Border.BottomColor = System.Drawing.Color.Black
        Me.Label245.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Border.LeftColor = System.Drawing.Color.Black
        Me.Label245.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Border.RightColor = System.Drawing.Color.Black
        Me.Label245.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Border.TopColor = System.Drawing.Color.Black
        Me.Label245.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label245.Height = 0.3937008!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 0.5249345!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "text-align: left; "
        Me.Label245.Text = "φ   ="
        Me.Label245.Top = 9.259269!
        Me.Label245.Width = 0.5249344!
        '
        'Label246
        '
        Me.Label246.Border.BottomColor = System.Drawing.Color.Black
        Me.Label246.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.LeftColor = System.Drawing.Color.Black
        Me.Label246.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.RightColor = System.Drawing.Color.Black
        Me.Label246.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.TopColor = System.Drawing.Color.Black
        Me.Label246.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Height = 0.1968504!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 0.6561679!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: middle"& _ 
            "; "
        Me.Label246.Text = "f2"
        Me.Label246.Top = 9.390501!
        Me.Label246.Width = 0.1312336!
        '
        'Label247
        '
        Me.Label247.Border.BottomColor = System.Drawing.Color.Black
        Me.Label247.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.LeftColor = System.Drawing.Color.Black
        Me.Label247.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.RightColor = System.Drawing.Color.Black
        Me.Label247.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.TopColor = System.Drawing.Color.Black
        Me.Label247.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Height = 0.3937007!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 1.049869!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "text-align: left; "
        Me.Label247.Text = "tan"
        Me.Label247.Top = 9.259269!
        Me.Label247.Width = 0.328084!
        '
        'Label248
        '
        Me.Label248.Border.BottomColor = System.Drawing.Color.Black
        Me.Label248.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.LeftColor = System.Drawing.Color.Black
        Me.Label248.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.RightColor = System.Drawing.Color.Black
        Me.Label248.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.TopColor = System.Drawing.Color.Black
        Me.Label248.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Height = 0.1968504!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 1.246719!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label248.Text = "-1"
        Me.Label248.Top = 9.324885!
        Me.Label248.Width = 0.1312336!
        '
        'Label249
        '
        Me.Label249.Border.BottomColor = System.Drawing.Color.Black
        Me.Label249.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.LeftColor = System.Drawing.Color.Black
        Me.Label249.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.RightColor = System.Drawing.Color.Black
        Me.Label249.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.TopColor = System.Drawing.Color.Black
        Me.Label249.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Height = 0.1968503!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 1.509186!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "text-align: center; "
        Me.Label249.Text = "Pf ・ i  + S  ・Wf'"
        Me.Label249.Top = 9.259269!
        Me.Label249.Width = 1.246719!
        '
        'Label250
        '
        Me.Label250.Border.BottomColor = System.Drawing.Color.Black
        Me.Label250.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Border.LeftColor = System.Drawing.Color.Black
        Me.Label250.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Border.RightColor = System.Drawing.Color.Black
        Me.Label250.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Border.TopColor = System.Drawing.Color.Black
        Me.Label250.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label250.Height = 0.1968503!
        Me.Label250.HyperLink = Nothing
        Me.Label250.Left = 1.509186!
        Me.Label250.Name = "Label250"
        Me.Label250.Style = "text-align: center; "
        Me.Label250.Text = "2Hf"
        Me.Label250.Top = 9.456119!
        Me.Label250.Width = 1.246719!
        '
        'Label251
        '
        Me.Label251.Border.BottomColor = System.Drawing.Color.Black
        Me.Label251.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.LeftColor = System.Drawing.Color.Black
        Me.Label251.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.RightColor = System.Drawing.Color.Black
        Me.Label251.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.TopColor = System.Drawing.Color.Black
        Me.Label251.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Height = 0.3937006!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 1.377953!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label251.Text = "("
        Me.Label251.Top = 9.259269!
        Me.Label251.Width = 0.1312335!
        '
        'Label252
        '
        Me.Label252.Border.BottomColor = System.Drawing.Color.Black
        Me.Label252.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.LeftColor = System.Drawing.Color.Black
        Me.Label252.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.RightColor = System.Drawing.Color.Black
        Me.Label252.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.TopColor = System.Drawing.Color.Black
        Me.Label252.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Height = 0.1968505!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 1.968504!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label252.Text = "2"
        Me.Label252.Top = 9.259269!
        Me.Label252.Width = 0.06561688!
        '
        'Label253
        '
        Me.Label253.Border.BottomColor = System.Drawing.Color.Black
        Me.Label253.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.LeftColor = System.Drawing.Color.Black
        Me.Label253.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.RightColor = System.Drawing.Color.Black
        Me.Label253.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.TopColor = System.Drawing.Color.Black
        Me.Label253.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Height = 0.1968505!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 2.296588!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label253.Text = "2"
        Me.Label253.Top = 9.259269!
        Me.Label253.Width = 0.06561688!
        '
        'Label254
        '
        Me.Label254.Border.BottomColor = System.Drawing.Color.Black
        Me.Label254.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.LeftColor = System.Drawing.Color.Black
        Me.Label254.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.RightColor = System.Drawing.Color.Black
        Me.Label254.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.TopColor = System.Drawing.Color.Black
        Me.Label254.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Height = 0.3937007!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 3.215223!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label254.Text = "）"
        Me.Label254.Top = 9.259269!
        Me.Label254.Width = 0.1312337!
        '
        'Line29
        '
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black
        Me.Line29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black
        Me.Line29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.RightColor = System.Drawing.Color.Black
        Me.Line29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.TopColor = System.Drawing.Color.Black
        Me.Line29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Height = 0!
        Me.Line29.Left = 1.509186!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 9.45612!
        Me.Line29.Width = 1.246719!
        Me.Line29.X1 = 1.509186!
        Me.Line29.X2 = 2.755905!
        Me.Line29.Y1 = 9.45612!
        Me.Line29.Y2 = 9.45612!
        '
        'Label255
        '
        Me.Label255.Border.BottomColor = System.Drawing.Color.Black
        Me.Label255.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.LeftColor = System.Drawing.Color.Black
        Me.Label255.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.RightColor = System.Drawing.Color.Black
        Me.Label255.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Border.TopColor = System.Drawing.Color.Black
        Me.Label255.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label255.Height = 0.3937007!
        Me.Label255.HyperLink = Nothing
        Me.Label255.Left = 2.755905!
        Me.Label255.Name = "Label255"
        Me.Label255.Style = "text-align: center; "
        Me.Label255.Text = "+"
        Me.Label255.Top = 9.259269!
        Me.Label255.Width = 0.1968503!
        '
        'Label256
        '
        Me.Label256.Border.BottomColor = System.Drawing.Color.Black
        Me.Label256.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.LeftColor = System.Drawing.Color.Black
        Me.Label256.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.RightColor = System.Drawing.Color.Black
        Me.Label256.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Border.TopColor = System.Drawing.Color.Black
        Me.Label256.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label256.Height = 0.1968505!
        Me.Label256.HyperLink = Nothing
        Me.Label256.Left = 3.083989!
        Me.Label256.Name = "Label256"
        Me.Label256.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label256.Text = "2"
        Me.Label256.Top = 9.259269!
        Me.Label256.Width = 0.06561688!
        '
        'Label257
        '
        Me.Label257.Border.BottomColor = System.Drawing.Color.Black
        Me.Label257.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.LeftColor = System.Drawing.Color.Black
        Me.Label257.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.RightColor = System.Drawing.Color.Black
        Me.Label257.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.TopColor = System.Drawing.Color.Black
        Me.Label257.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Height = 0.1968504!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 2.952756!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "text-align: left; "
        Me.Label257.Text = " h"
        Me.Label257.Top = 9.259269!
        Me.Label257.Width = 0.2624671!
        '
        'Label258
        '
        Me.Label258.Border.BottomColor = System.Drawing.Color.Black
        Me.Label258.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.LeftColor = System.Drawing.Color.Black
        Me.Label258.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.RightColor = System.Drawing.Color.Black
        Me.Label258.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.TopColor = System.Drawing.Color.Black
        Me.Label258.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Height = 0.1968505!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 3.083989!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label258.Text = "2"
        Me.Label258.Top = 9.456119!
        Me.Label258.Width = 0.06561688!
        '
        'Label259
        '
        Me.Label259.Border.BottomColor = System.Drawing.Color.Black
        Me.Label259.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.LeftColor = System.Drawing.Color.Black
        Me.Label259.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.RightColor = System.Drawing.Color.Black
        Me.Label259.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.TopColor = System.Drawing.Color.Black
        Me.Label259.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Height = 0.1968504!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 2.952756!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "text-align: left; "
        Me.Label259.Text = " S"
        Me.Label259.Top = 9.456119!
        Me.Label259.Width = 0.2624671!
        '
        'Line30
        '
        Me.Line30.Border.BottomColor = System.Drawing.Color.Black
        Me.Line30.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.LeftColor = System.Drawing.Color.Black
        Me.Line30.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.RightColor = System.Drawing.Color.Black
        Me.Line30.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Border.TopColor = System.Drawing.Color.Black
        Me.Line30.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line30.Height = 0!
        Me.Line30.Left = 2.952756!
        Me.Line30.LineWeight = 1.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Top = 9.45612!
        Me.Line30.Width = 0.2624671!
        Me.Line30.X1 = 2.952756!
        Me.Line30.X2 = 3.215223!
        Me.Line30.Y1 = 9.45612!
        Me.Line30.Y2 = 9.45612!
        '
        'Label260
        '
        Me.Label260.Border.BottomColor = System.Drawing.Color.Black
        Me.Label260.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.LeftColor = System.Drawing.Color.Black
        Me.Label260.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.RightColor = System.Drawing.Color.Black
        Me.Label260.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.TopColor = System.Drawing.Color.Black
        Me.Label260.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Height = 0.3937008!
        Me.Label260.HyperLink = Nothing
        Me.Label260.Left = 0.5249344!
        Me.Label260.Name = "Label260"
        Me.Label260.Style = "text-align: left; "
        Me.Label260.Text = "     ="
        Me.Label260.Top = 9.645669!
        Me.Label260.Width = 0.5249344!
        '
        'Label261
        '
        Me.Label261.Border.BottomColor = System.Drawing.Color.Black
        Me.Label261.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.LeftColor = System.Drawing.Color.Black
        Me.Label261.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.RightColor = System.Drawing.Color.Black
        Me.Label261.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Border.TopColor = System.Drawing.Color.Black
        Me.Label261.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label261.Height = 0.3937007!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 1.049869!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "text-align: left; "
        Me.Label261.Text = "tan"
        Me.Label261.Top = 9.645669!
        Me.Label261.Width = 0.328084!
        '
        'Label262
        '
        Me.Label262.Border.BottomColor = System.Drawing.Color.Black
        Me.Label262.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.LeftColor = System.Drawing.Color.Black
        Me.Label262.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.RightColor = System.Drawing.Color.Black
        Me.Label262.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.TopColor = System.Drawing.Color.Black
        Me.Label262.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Height = 0.1968504!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 1.246719!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label262.Text = "-1"
        Me.Label262.Top = 9.711286!
        Me.Label262.Width = 0.1312336!
        '
        'Label263
        '
        Me.Label263.Border.BottomColor = System.Drawing.Color.Black
        Me.Label263.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.LeftColor = System.Drawing.Color.Black
        Me.Label263.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.RightColor = System.Drawing.Color.Black
        Me.Label263.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.TopColor = System.Drawing.Color.Black
        Me.Label263.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Height = 0.3937006!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 1.377953!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label263.Text = "("
        Me.Label263.Top = 9.645669!
        Me.Label263.Width = 0.1312335!
        '
        'Label264
        '
        Me.Label264.Border.BottomColor = System.Drawing.Color.Black
        Me.Label264.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.LeftColor = System.Drawing.Color.Black
        Me.Label264.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.RightColor = System.Drawing.Color.Black
        Me.Label264.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.TopColor = System.Drawing.Color.Black
        Me.Label264.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Height = 0.1968503!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 1.509186!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "text-align: right; "
        Me.Label264.Text = "2 ×"
        Me.Label264.Top = 9.84252!
        Me.Label264.Width = 1.181102!
        '
        'Label265
        '
        Me.Label265.Border.BottomColor = System.Drawing.Color.Black
        Me.Label265.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.LeftColor = System.Drawing.Color.Black
        Me.Label265.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.RightColor = System.Drawing.Color.Black
        Me.Label265.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.TopColor = System.Drawing.Color.Black
        Me.Label265.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.DataField = "HTTmaxF"
        Me.Label265.Height = 0.1968503!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 2.690289!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "text-align: left; "
        Me.Label265.Text = "0000.00"
        Me.Label265.Top = 9.84252!
        Me.Label265.Width = 0.5249344!
        '
        'Label266
        '
        Me.Label266.Border.BottomColor = System.Drawing.Color.Black
        Me.Label266.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.LeftColor = System.Drawing.Color.Black
        Me.Label266.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.RightColor = System.Drawing.Color.Black
        Me.Label266.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.TopColor = System.Drawing.Color.Black
        Me.Label266.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.DataField = "PChuSF"
        Me.Label266.Height = 0.1968503!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 1.509186!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "text-align: right; "
        Me.Label266.Text = "0000.00"

End Sub


End Class
