Partial Public Class Shityu_6_1_S
    Inherits junkan.Base_ShityuSI

    '''<summary>
    '''InitializeComponent() の設定を行います。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label266.Top = 9.645669!
        Me.Label266.Width = 0.5249344!
        Me.Label267.Border.BottomColor = System.Drawing.Color.Black
        Me.Label267.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label267.Border.LeftColor = System.Drawing.Color.Black
        Me.Label267.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label267.Border.RightColor = System.Drawing.Color.Black
        Me.Label267.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label267.Border.TopColor = System.Drawing.Color.Black
        Me.Label267.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label267.Height = 0.1968504!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 2.034121!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "text-align: center; "
        Me.Label267.Text = "× 1 +"
        Me.Label267.Top = 9.645669!
        Me.Label267.Width = 0.4593175!
        '
        'Label268
        '
        Me.Label268.Border.BottomColor = System.Drawing.Color.Black
        Me.Label268.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label268.Border.LeftColor = System.Drawing.Color.Black
        Me.Label268.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label268.Border.RightColor = System.Drawing.Color.Black
        Me.Label268.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label268.Border.TopColor = System.Drawing.Color.Black
        Me.Label268.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label268.DataField = "SSO"
        Me.Label268.Height = 0.1968503!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 2.493438!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "text-align: left; "
        Me.Label268.Text = "000.0"
        Me.Label268.Top = 9.645669!
        Me.Label268.Width = 0.3937007!
        '
        'Label269
        '
        Me.Label269.Border.BottomColor = System.Drawing.Color.Black
        Me.Label269.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label269.Border.LeftColor = System.Drawing.Color.Black
        Me.Label269.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label269.Border.RightColor = System.Drawing.Color.Black
        Me.Label269.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label269.Border.TopColor = System.Drawing.Color.Black
        Me.Label269.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label269.Height = 0.1968504!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 2.887139!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "text-align: center; "
        Me.Label269.Text = "×"
        Me.Label269.Top = 9.645669!
        Me.Label269.Width = 0.1968504!
        '
        'Label270
        '
        Me.Label270.Border.BottomColor = System.Drawing.Color.Black
        Me.Label270.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label270.Border.LeftColor = System.Drawing.Color.Black
        Me.Label270.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label270.Border.RightColor = System.Drawing.Color.Black
        Me.Label270.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label270.Border.TopColor = System.Drawing.Color.Black
        Me.Label270.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label270.DataField = "W1MF"
        Me.Label270.Height = 0.1968502!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 3.083989!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "text-align: center; "
        Me.Label270.Text = "000.00"
        Me.Label270.Top = 9.645669!
        Me.Label270.Width = 0.4593175!
        '
        'Label271
        '
        Me.Label271.Border.BottomColor = System.Drawing.Color.Black
        Me.Label271.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label271.Border.LeftColor = System.Drawing.Color.Black
        Me.Label271.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label271.Border.RightColor = System.Drawing.Color.Black
        Me.Label271.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label271.Border.TopColor = System.Drawing.Color.Black
        Me.Label271.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label271.Height = 0.1968504!
        Me.Label271.HyperLink = Nothing
        Me.Label271.Left = 3.543307!
        Me.Label271.Name = "Label271"
        Me.Label271.Style = "text-align: center; "
        Me.Label271.Text = "× 10"
        Me.Label271.Top = 9.645669!
        Me.Label271.Width = 0.3937007!
        '
        'Label272
        '
        Me.Label272.Border.BottomColor = System.Drawing.Color.Black
        Me.Label272.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label272.Border.LeftColor = System.Drawing.Color.Black
        Me.Label272.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label272.Border.RightColor = System.Drawing.Color.Black
        Me.Label272.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label272.Border.TopColor = System.Drawing.Color.Black
        Me.Label272.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label272.Height = 0.1968504!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 3.871391!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label272.Text = "-3"
        Me.Label272.Top = 9.645669!
        Me.Label272.Width = 0.1312337!
        '
        'Line31
        '
        Me.Line31.Border.BottomColor = System.Drawing.Color.Black
        Me.Line31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line31.Border.LeftColor = System.Drawing.Color.Black
        Me.Line31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line31.Border.RightColor = System.Drawing.Color.Black
        Me.Line31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line31.Border.TopColor = System.Drawing.Color.Black
        Me.Line31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line31.Height = 0!
        Me.Line31.Left = 1.509186!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 9.84252!
        Me.Line31.Width = 2.493439!
        Me.Line31.X1 = 1.509186!
        Me.Line31.X2 = 4.002625!
        Me.Line31.Y1 = 9.84252!
        Me.Line31.Y2 = 9.84252!
        '
        'Label273
        '
        Me.Label273.Border.BottomColor = System.Drawing.Color.Black
        Me.Label273.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label273.Border.LeftColor = System.Drawing.Color.Black
        Me.Label273.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label273.Border.RightColor = System.Drawing.Color.Black
        Me.Label273.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label273.Border.TopColor = System.Drawing.Color.Black
        Me.Label273.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label273.Height = 0.3937007!
        Me.Label273.HyperLink = Nothing
        Me.Label273.Left = 4.002625!
        Me.Label273.Name = "Label273"
        Me.Label273.Style = "text-align: center; "
        Me.Label273.Text = "+"
        Me.Label273.Top = 9.645669!
        Me.Label273.Width = 0.1968505!
        '
        'Label274
        '
        Me.Label274.Border.BottomColor = System.Drawing.Color.Black
        Me.Label274.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label274.Border.LeftColor = System.Drawing.Color.Black
        Me.Label274.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label274.Border.RightColor = System.Drawing.Color.Black
        Me.Label274.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label274.Border.TopColor = System.Drawing.Color.Black
        Me.Label274.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label274.DataField = "SHO"
        Me.Label274.Height = 0.1968504!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 4.199475!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "text-align: center; "
        Me.Label274.Text = "0000.0"
        Me.Label274.Top = 9.645669!
        Me.Label274.Width = 0.4593174!
        '
        'Label275
        '
        Me.Label275.Border.BottomColor = System.Drawing.Color.Black
        Me.Label275.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label275.Border.LeftColor = System.Drawing.Color.Black
        Me.Label275.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label275.Border.RightColor = System.Drawing.Color.Black
        Me.Label275.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label275.Border.TopColor = System.Drawing.Color.Black
        Me.Label275.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label275.DataField = "SSO"
        Me.Label275.Height = 0.1968503!
        Me.Label275.HyperLink = Nothing
        Me.Label275.Left = 4.199475!
        Me.Label275.Name = "Label275"
        Me.Label275.Style = "text-align: center; "
        Me.Label275.Text = "000.0"
        Me.Label275.Top = 9.84252!
        Me.Label275.Width = 0.4593177!
        '
        'Line32
        '
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line32.Height = 0!
        Me.Line32.Left = 4.199475!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 9.84252!
        Me.Line32.Width = 0.4593172!
        Me.Line32.X1 = 4.199475!
        Me.Line32.X2 = 4.658792!
        Me.Line32.Y1 = 9.84252!
        Me.Line32.Y2 = 9.84252!
        '
        'Label276
        '
        Me.Label276.Border.BottomColor = System.Drawing.Color.Black
        Me.Label276.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label276.Border.LeftColor = System.Drawing.Color.Black
        Me.Label276.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label276.Border.RightColor = System.Drawing.Color.Black
        Me.Label276.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label276.Border.TopColor = System.Drawing.Color.Black
        Me.Label276.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label276.Height = 0.3937008!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 4.790026!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "text-align: left; "
        Me.Label276.Text = "  ="
        Me.Label276.Top = 9.645669!
        Me.Label276.Width = 0.328084!
        '
        'Label277
        '
        Me.Label277.Border.BottomColor = System.Drawing.Color.Black
        Me.Label277.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label277.Border.LeftColor = System.Drawing.Color.Black
        Me.Label277.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label277.Border.RightColor = System.Drawing.Color.Black
        Me.Label277.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label277.Border.TopColor = System.Drawing.Color.Black
        Me.Label277.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label277.Height = 0.3937007!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 4.658792!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label277.Text = "）"
        Me.Label277.Top = 9.645669!
        Me.Label277.Width = 0.1312337!
        '
        'Label278
        '
        Me.Label278.Border.BottomColor = System.Drawing.Color.Black
        Me.Label278.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label278.Border.LeftColor = System.Drawing.Color.Black
        Me.Label278.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label278.Border.RightColor = System.Drawing.Color.Black
        Me.Label278.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label278.Border.TopColor = System.Drawing.Color.Black
        Me.Label278.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label278.DataField = "SFaiF2"
        Me.Label278.Height = 0.3937008!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 5.11811!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "text-align: left; "
        Me.Label278.Text = "0000.0"
        Me.Label278.Top = 9.645669!
        Me.Label278.Width = 0.4593175!
        '
        'Label279
        '
        Me.Label279.Border.BottomColor = System.Drawing.Color.Black
        Me.Label279.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label279.Border.LeftColor = System.Drawing.Color.Black
        Me.Label279.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label279.Border.RightColor = System.Drawing.Color.Black
        Me.Label279.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label279.Border.TopColor = System.Drawing.Color.Black
        Me.Label279.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label279.Height = 0.3937008!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 5.643045!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "text-align: left; "
        Me.Label279.Text = "(°)"
        Me.Label279.Top = 9.645669!
        Me.Label279.Width = 0.328084!
        '
        'Label280
        '
        Me.Label280.Border.BottomColor = System.Drawing.Color.Black
        Me.Label280.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label280.Border.LeftColor = System.Drawing.Color.Black
        Me.Label280.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label280.Border.RightColor = System.Drawing.Color.Black
        Me.Label280.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label280.Border.TopColor = System.Drawing.Color.Black
        Me.Label280.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label280.Height = 0.1968502!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 2.230971!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "text-align: left; "
        Me.Label280.Text = "("
        Me.Label280.Top = 6.926182!
        Me.Label280.Width = 0.1312335!
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line21.Height = 0!
        Me.Line21.Left = 2.230971!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 7.123032!
        Me.Line21.Width = 2.296588!
        Me.Line21.X1 = 2.230971!
        Me.Line21.X2 = 4.527559!
        Me.Line21.Y1 = 7.123032!
        Me.Line21.Y2 = 7.123032!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.Black
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label2.Border.LeftColor = System.Drawing.Color.Black
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label2.Border.RightColor = System.Drawing.Color.Black
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label2.Border.TopColor = System.Drawing.Color.Black
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.3978839!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: left; "
        Me.Label2.Text = "i 、i  ：荷重係数(単荷重運搬の場合 i  = 0、i  = 1 とする)"
        Me.Label2.Top = 0.9290034!
        Me.Label2.Width = 5.910482!
        '
        'Label281
        '
        Me.Label281.Border.BottomColor = System.Drawing.Color.Black
        Me.Label281.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label281.Border.LeftColor = System.Drawing.Color.Black
        Me.Label281.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label281.Border.RightColor = System.Drawing.Color.Black
        Me.Label281.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label281.Border.TopColor = System.Drawing.Color.Black
        Me.Label281.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label281.Height = 0.1239338!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 0.4712739!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label281.Text = "1"
        Me.Label281.Top = 0.9836917!
        Me.Label281.Width = 0.06561688!
        '
        'Label282
        '
        Me.Label282.Border.BottomColor = System.Drawing.Color.Black
        Me.Label282.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label282.Border.LeftColor = System.Drawing.Color.Black
        Me.Label282.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label282.Border.RightColor = System.Drawing.Color.Black
        Me.Label282.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label282.Border.TopColor = System.Drawing.Color.Black
        Me.Label282.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label282.Height = 0.1239338!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 0.726441!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label282.Text = "2"
        Me.Label282.Top = 0.9836917!
        Me.Label282.Width = 0.06561688!
        '
        'Label283
        '
        Me.Label283.Border.BottomColor = System.Drawing.Color.Black
        Me.Label283.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label283.Border.LeftColor = System.Drawing.Color.Black
        Me.Label283.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label283.Border.RightColor = System.Drawing.Color.Black
        Me.Label283.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label283.Border.TopColor = System.Drawing.Color.Black
        Me.Label283.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label283.Height = 0.1239338!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 2.659999!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label283.Text = "1"
        Me.Label283.Top = 0.9836917!
        Me.Label283.Width = 0.06561688!
        '
        'Label284
        '
        Me.Label284.Border.BottomColor = System.Drawing.Color.Black
        Me.Label284.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label284.Border.LeftColor = System.Drawing.Color.Black
        Me.Label284.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label284.Border.RightColor = System.Drawing.Color.Black
        Me.Label284.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label284.Border.TopColor = System.Drawing.Color.Black
        Me.Label284.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label284.Height = 0.1239338!
        Me.Label284.HyperLink = Nothing
        Me.Label284.Left = 3.15475!
        Me.Label284.Name = "Label284"
        Me.Label284.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label284.Text = "2"
        Me.Label284.Top = 0.9836917!
        Me.Label284.Width = 0.06561688!
        '
        'Label52
        '
        Me.Label52.Border.BottomColor = System.Drawing.Color.Black
        Me.Label52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label52.Border.LeftColor = System.Drawing.Color.Black
        Me.Label52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label52.Border.RightColor = System.Drawing.Color.Black
        Me.Label52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label52.Border.TopColor = System.Drawing.Color.Black
        Me.Label52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label52.Height = 0.1968504!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 1.647884!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "text-align: left; "
        Me.Label52.Text = "Ws' = g・Ws = 9.81 × "
        Me.Label52.Top = 2.50192!
        Me.Label52.Width = 1.357786!
        '
        'Label53
        '
        Me.Label53.Border.BottomColor = System.Drawing.Color.Black
        Me.Label53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label53.Border.LeftColor = System.Drawing.Color.Black
        Me.Label53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label53.Border.RightColor = System.Drawing.Color.Black
        Me.Label53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label53.Border.TopColor = System.Drawing.Color.Black
        Me.Label53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label53.DataField = "Ws"
        Me.Label53.Height = 0.1968504!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 3.00567!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "text-align: center; "
        Me.Label53.Text = "@@.@@@@"
        Me.Label53.Top = 2.50192!
        Me.Label53.Width = 0.4919772!
        '
        'Label54
        '
        Me.Label54.Border.BottomColor = System.Drawing.Color.Black
        Me.Label54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label54.Border.LeftColor = System.Drawing.Color.Black
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label54.Border.RightColor = System.Drawing.Color.Black
        Me.Label54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label54.Border.TopColor = System.Drawing.Color.Black
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label54.Height = 0.1968504!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 3.497647!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "text-align: left; "
        Me.Label54.Text = "× 10  ="
        Me.Label54.Top = 2.50192!
        Me.Label54.Width = 0.5753105!
        '
        'Label285
        '
        Me.Label285.Border.BottomColor = System.Drawing.Color.Black
        Me.Label285.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label285.Border.LeftColor = System.Drawing.Color.Black
        Me.Label285.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label285.Border.RightColor = System.Drawing.Color.Black
        Me.Label285.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label285.Border.TopColor = System.Drawing.Color.Black
        Me.Label285.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label285.Height = 0.1031004!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 3.828311!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label285.Text = "-3"
        Me.Label285.Top = 2.495975!
        Me.Label285.Width = 0.1312337!
        '
        'Label286
        '
        Me.Label286.Border.BottomColor = System.Drawing.Color.Black
        Me.Label286.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label286.Border.LeftColor = System.Drawing.Color.Black
        Me.Label286.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label286.Border.RightColor = System.Drawing.Color.Black
        Me.Label286.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label286.Border.TopColor = System.Drawing.Color.Black
        Me.Label286.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label286.DataField = "W1MS"
        Me.Label286.Height = 0.1968504!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 4.072958!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "text-align: center; "
        Me.Label286.Text = "@@@@.@@"
        Me.Label286.Top = 2.50192!
        Me.Label286.Width = 0.4919772!
        '
        'Label287
        '
        Me.Label287.Border.BottomColor = System.Drawing.Color.Black
        Me.Label287.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label287.Border.LeftColor = System.Drawing.Color.Black
        Me.Label287.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label287.Border.RightColor = System.Drawing.Color.Black
        Me.Label287.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label287.Border.TopColor = System.Drawing.Color.Black
        Me.Label287.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label287.Height = 0.1968504!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 4.564935!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "text-align: left; "
        Me.Label287.Text = "× 10  (kN/m)"
        Me.Label287.Top = 2.50192!
        Me.Label287.Width = 0.9607264!
        '
        'Label288
        '
        Me.Label288.Border.BottomColor = System.Drawing.Color.Black
        Me.Label288.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label288.Border.LeftColor = System.Drawing.Color.Black
        Me.Label288.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label288.Border.RightColor = System.Drawing.Color.Black
        Me.Label288.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label288.Border.TopColor = System.Drawing.Color.Black
        Me.Label288.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label288.Height = 0.1031004!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.891424!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label288.Text = "-3"
        Me.Label288.Top = 2.495975!
        Me.Label288.Width = 0.1312337!
        '
        'Label289
        '
        Me.Label289.Border.BottomColor = System.Drawing.Color.Black
        Me.Label289.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label289.Border.LeftColor = System.Drawing.Color.Black
        Me.Label289.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label289.Border.RightColor = System.Drawing.Color.Black
        Me.Label289.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label289.Border.TopColor = System.Drawing.Color.Black
        Me.Label289.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label289.Height = 0.1968504!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 1.647884!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "text-align: left; "
        Me.Label289.Text = "      (主索1m当りの重量)"
        Me.Label289.Top = 2.69877!
        Me.Label289.Width = 3.863913!
        '
        'Line33
        '
        Me.Line33.Border.BottomColor = System.Drawing.Color.Black
        Me.Line33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line33.Border.LeftColor = System.Drawing.Color.Black
        Me.Line33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line33.Border.RightColor = System.Drawing.Color.Black
        Me.Line33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line33.Border.TopColor = System.Drawing.Color.Black
        Me.Line33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line33.Height = 0.3958333!
        Me.Line33.Left = 1.614583!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 2.5!
        Me.Line33.Width = 0!
        Me.Line33.X1 = 1.614583!
        Me.Line33.X2 = 1.614583!
        Me.Line33.Y1 = 2.5!
        Me.Line33.Y2 = 2.895833!
        '
        'Line34
        '
        Me.Line34.Border.BottomColor = System.Drawing.Color.Black
        Me.Line34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line34.Border.LeftColor = System.Drawing.Color.Black
        Me.Line34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line34.Border.RightColor = System.Drawing.Color.Black
        Me.Line34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line34.Border.TopColor = System.Drawing.Color.Black
        Me.Line34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line34.Height = 0.03033781!
        Me.Line34.Left = 1.614173!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 2.473425!
        Me.Line34.Width = 0.01968503!
        Me.Line34.X1 = 1.633858!
        Me.Line34.X2 = 1.614173!
        Me.Line34.Y1 = 2.473425!
        Me.Line34.Y2 = 2.503763!
        '
        'Line35
        '
        Me.Line35.Border.BottomColor = System.Drawing.Color.Black
        Me.Line35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line35.Border.LeftColor = System.Drawing.Color.Black
        Me.Line35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line35.Border.RightColor = System.Drawing.Color.Black
        Me.Line35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line35.Border.TopColor = System.Drawing.Color.Black
        Me.Line35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Line35.Height = 0.03149605!
        Me.Line35.Left = 1.614173!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 2.894685!
        Me.Line35.Width = 0.01968503!
        Me.Line35.X1 = 1.633858!
        Me.Line35.X2 = 1.614173!
        Me.Line35.Y1 = 2.926181!
        Me.Line35.Y2 = 2.894685!
        '
        'Label290
        '
        Me.Label290.Border.BottomColor = System.Drawing.Color.Black
        Me.Label290.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label290.Border.LeftColor = System.Drawing.Color.Black
        Me.Label290.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label290.Border.RightColor = System.Drawing.Color.Black
        Me.Label290.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label290.Border.TopColor = System.Drawing.Color.Black
        Me.Label290.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label290.Height = 0.1968504!
        Me.Label290.HyperLink = Nothing
        Me.Label290.Left = 1.648294!
        Me.Label290.Name = "Label290"
        Me.Label290.Style = "text-align: left; "
        Me.Label290.Text = "Wf' = g・Wf = 9.81 × "
        Me.Label290.Top = 7.657659!
        Me.Label290.Width = 1.357786!
        '
        'Label291
        '
        Me.Label291.Border.BottomColor = System.Drawing.Color.Black
        Me.Label291.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label291.Border.LeftColor = System.Drawing.Color.Black
        Me.Label291.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label291.Border.RightColor = System.Drawing.Color.Black
        Me.Label291.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label291.Border.TopColor = System.Drawing.Color.Black
        Me.Label291.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label291.DataField = "Wf"
        Me.Label291.Height = 0.1968504!
        Me.Label291.HyperLink = Nothing
        Me.Label291.Left = 3.00608!
        Me.Label291.Name = "Label291"
        Me.Label291.Style = "text-align: center; "
        Me.Label291.Text = "@@.@@@@"
        Me.Label291.Top = 7.657659!
        Me.Label291.Width = 0.4919772!
        '
        'Label292
        '
        Me.Label292.Border.BottomColor = System.Drawing.Color.Black
        Me.Label292.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label292.Border.LeftColor = System.Drawing.Color.Black
        Me.Label292.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label292.Border.RightColor = System.Drawing.Color.Black
        Me.Label292.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label292.Border.TopColor = System.Drawing.Color.Black
        Me.Label292.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label292.Height = 0.1968504!
        Me.Label292.HyperLink = Nothing
        Me.Label292.Left = 3.498057!
        Me.Label292.Name = "Label292"
        Me.Label292.Style = "text-align: left; "
        Me.Label292.Text = "× 10  ="
        Me.Label292.Top = 7.657659!
        Me.Label292.Width = 0.5753105!
        '
        'Label293
        '
        Me.Label293.Border.BottomColor = System.Drawing.Color.Black
        Me.Label293.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label293.Border.LeftColor = System.Drawing.Color.Black
        Me.Label293.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label293.Border.RightColor = System.Drawing.Color.Black
        Me.Label293.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label293.Border.TopColor = System.Drawing.Color.Black
        Me.Label293.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label293.Height = 0.1031004!
        Me.Label293.HyperLink = Nothing
        Me.Label293.Left = 3.828721!
        Me.Label293.Name = "Label293"
        Me.Label293.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label293.Text = "-3"
        Me.Label293.Top = 7.651715!
        Me.Label293.Width = 0.1312337!
        '
        'Label294
        '
        Me.Label294.Border.BottomColor = System.Drawing.Color.Black
        Me.Label294.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label294.Border.LeftColor = System.Drawing.Color.Black
        Me.Label294.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label294.Border.RightColor = System.Drawing.Color.Black
        Me.Label294.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label294.Border.TopColor = System.Drawing.Color.Black
        Me.Label294.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label294.DataField = "W1MF"
        Me.Label294.Height = 0.1968504!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.073368!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "text-align: center; "
        Me.Label294.Text = "@@@@.@@"
        Me.Label294.Top = 7.657659!
        Me.Label294.Width = 0.4919772!
        '
        'Label295
        '
        Me.Label295.Border.BottomColor = System.Drawing.Color.Black
        Me.Label295.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label295.Border.LeftColor = System.Drawing.Color.Black
        Me.Label295.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label295.Border.RightColor = System.Drawing.Color.Black
        Me.Label295.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label295.Border.TopColor = System.Drawing.Color.Black
        Me.Label295.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label295.Height = 0.1968504!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 4.565345!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "text-align: left; "
        Me.Label295.Text = "× 10  (kN/m)"
        Me.Label295.Top = 7.657659!
        Me.Label295.Width = 0.9607264!
        '
        'Label296
        '
        Me.Label296.Border.BottomColor = System.Drawing.Color.Black
        Me.Label296.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label296.Border.LeftColor = System.Drawing.Color.Black
        Me.Label296.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label296.Border.RightColor = System.Drawing.Color.Black
        Me.Label296.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label296.Border.TopColor = System.Drawing.Color.Black
        Me.Label296.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label296.Height = 0.1031004!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 4.891834!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label296.Text = "-3"
        Me.Label296.Top = 7.651715!
        Me.Label296.Width = 0.1312337!
        '
        'Label297
        '
        Me.Label297.Border.BottomColor = System.Drawing.Color.Black
        Me.Label297.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label297.Border.LeftColor = System.Drawing.Color.Black
        Me.Label297.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label297.Border.RightColor = System.Drawing.Color.Black
        Me.Label297.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.ddLSNone
        Me.Label297.Border.TopColor = System.Drawing.Color.Black
    End Sub

End Class
