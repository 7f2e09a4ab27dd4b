Partial Public Class Shityu_6_2_M
    Inherits junkan.Base_ShityuSI

    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.TopColor = System.Drawing.Color.Black
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.DataField = "HBBE"
        Me.Label125.Height = 0.3937008!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 3.608924!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = ""
        Me.Label125.Text = "000.00"
        Me.Label125.Top = 8.994672!
        Me.Label125.Width = 0.4593175!
        Me.Label126.Border.BottomColor = System.Drawing.Color.Black
        Me.Label126.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.LeftColor = System.Drawing.Color.Black
        Me.Label126.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.RightColor = System.Drawing.Color.Black
        Me.Label126.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.TopColor = System.Drawing.Color.Black
        Me.Label126.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Height = 0.3937007!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 2.821522!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: left; "
        Me.Label126.Text = "("
        Me.Label126.Top = 8.994672!
        Me.Label126.Width = 0.1312337!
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
        Me.Label128.Left = 3.412073!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: center; "
        Me.Label128.Text = "+"
        Me.Label128.Top = 8.994672!
        Me.Label128.Width = 0.1968502!
        Me.Label129.Border.BottomColor = System.Drawing.Color.Black
        Me.Label129.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.LeftColor = System.Drawing.Color.Black
        Me.Label129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.RightColor = System.Drawing.Color.Black
        Me.Label129.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.TopColor = System.Drawing.Color.Black
        Me.Label129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Height = 0.3937007!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 4.068242!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "text-align: left; "
        Me.Label129.Text = "）"
        Me.Label129.Top = 8.994672!
        Me.Label129.Width = 0.1312337!
        Me.Label130.Border.BottomColor = System.Drawing.Color.Black
        Me.Label130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.LeftColor = System.Drawing.Color.Black
        Me.Label130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.RightColor = System.Drawing.Color.Black
        Me.Label130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.TopColor = System.Drawing.Color.Black
        Me.Label130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Height = 0.1968503!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 0.5249345!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: left; "
        Me.Label130.Text = "     ="
        Me.Label130.Top = 9.42274!
        Me.Label130.Width = 0.5249344!
        Me.Label131.Border.BottomColor = System.Drawing.Color.Black
        Me.Label131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.LeftColor = System.Drawing.Color.Black
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.RightColor = System.Drawing.Color.Black
        Me.Label131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.TopColor = System.Drawing.Color.Black
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.DataField = "SVFB"
        Me.Label131.Height = 0.1968504!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 1.049869!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = ""
        Me.Label131.Text = "0000.00"
        Me.Label131.Top = 9.42274!
        Me.Label131.Width = 0.5249344!
        Me.Label134.Border.BottomColor = System.Drawing.Color.Black
        Me.Label134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.LeftColor = System.Drawing.Color.Black
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.RightColor = System.Drawing.Color.Black
        Me.Label134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.TopColor = System.Drawing.Color.Black
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Height = 0.1968504!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 1.64042!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: left; "
        Me.Label134.Text = "(kN)"
        Me.Label134.Top = 9.42274!
        Me.Label134.Width = 0.3280842!
        Me.Line26.Border.BottomColor = System.Drawing.Color.Black
        Me.Line26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.LeftColor = System.Drawing.Color.Black
        Me.Line26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.RightColor = System.Drawing.Color.Black
        Me.Line26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.TopColor = System.Drawing.Color.Black
        Me.Line26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 1.509186!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 3.581857!
        Me.Line26.Width = 2.624672!
        Me.Line26.X1 = 1.509186!
        Me.Line26.X2 = 4.133858!
        Me.Line26.Y1 = 3.581857!
        Me.Line26.Y2 = 3.581857!
        Me.Label135.Border.BottomColor = System.Drawing.Color.Black
        Me.Label135.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.LeftColor = System.Drawing.Color.Black
        Me.Label135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.RightColor = System.Drawing.Color.Black
        Me.Label135.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.TopColor = System.Drawing.Color.Black
        Me.Label135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Height = 0.1968504!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 1.593915!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "text-align: left; "
        Me.Label135.Text = "Wf' = g・Wf = 9.81 × "
        Me.Label135.Top = 2.21882!
        Me.Label135.Width = 1.357786!
        Me.Label136.Border.BottomColor = System.Drawing.Color.Black
        Me.Label136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.LeftColor = System.Drawing.Color.Black
        Me.Label136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.RightColor = System.Drawing.Color.Black
        Me.Label136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.TopColor = System.Drawing.Color.Black
        Me.Label136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.DataField = "Wf"
        Me.Label136.Height = 0.1968504!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 2.951701!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "text-align: center; "
        Me.Label136.Text = "@@.@@@@"
        Me.Label136.Top = 2.21882!
        Me.Label136.Width = 0.4919772!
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
        Me.Label137.Left = 3.443678!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "text-align: left; "
        Me.Label137.Text = "× 10  ="
        Me.Label137.Top = 2.21882!
        Me.Label137.Width = 0.5753105!
        Me.Label285.Border.BottomColor = System.Drawing.Color.Black
        Me.Label285.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Border.LeftColor = System.Drawing.Color.Black
        Me.Label285.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Border.RightColor = System.Drawing.Color.Black
        Me.Label285.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Border.TopColor = System.Drawing.Color.Black
        Me.Label285.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label285.Height = 0.1031004!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 3.774343!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label285.Text = "-3"
        Me.Label285.Top = 2.212875!
        Me.Label285.Width = 0.1312337!
        Me.Label286.Border.BottomColor = System.Drawing.Color.Black
        Me.Label286.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Border.LeftColor = System.Drawing.Color.Black
        Me.Label286.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Border.RightColor = System.Drawing.Color.Black
        Me.Label286.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.Border.TopColor = System.Drawing.Color.Black
        Me.Label286.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label286.DataField = "W1MF"
        Me.Label286.Height = 0.1968504!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 4.018989!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "text-align: center; "
        Me.Label286.Text = "@@@@.@@"
        Me.Label286.Top = 2.21882!
        Me.Label286.Width = 0.4919772!
        Me.Label287.Border.BottomColor = System.Drawing.Color.Black
        Me.Label287.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Border.LeftColor = System.Drawing.Color.Black
        Me.Label287.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Border.RightColor = System.Drawing.Color.Black
        Me.Label287.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Border.TopColor = System.Drawing.Color.Black
        Me.Label287.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label287.Height = 0.1968504!
        Me.Label287.HyperLink = Nothing
        Me.Label287.Left = 4.510966!
        Me.Label287.Name = "Label287"
        Me.Label287.Style = "text-align: left; "
        Me.Label287.Text = "× 10  (kN/m)"
        Me.Label287.Top = 2.21882!
        Me.Label287.Width = 0.9607264!
        Me.Label288.Border.BottomColor = System.Drawing.Color.Black
        Me.Label288.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Border.LeftColor = System.Drawing.Color.Black
        Me.Label288.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Border.RightColor = System.Drawing.Color.Black
        Me.Label288.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Border.TopColor = System.Drawing.Color.Black
        Me.Label288.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label288.Height = 0.1031004!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 4.837455!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label288.Text = "-3"
        Me.Label288.Top = 2.212875!
        Me.Label288.Width = 0.1312337!
        Me.Label289.Border.BottomColor = System.Drawing.Color.Black
        Me.Label289.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Border.LeftColor = System.Drawing.Color.Black
        Me.Label289.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Border.RightColor = System.Drawing.Color.Black
        Me.Label289.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Border.TopColor = System.Drawing.Color.Black
        Me.Label289.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label289.Height = 0.1968504!
        Me.Label289.HyperLink = Nothing
        Me.Label289.Left = 1.593915!
        Me.Label289.Name = "Label289"
        Me.Label289.Style = "text-align: left; "
        Me.Label289.Text = "      (復索1m当りの重量)"
        Me.Label289.Top = 2.415669!
        Me.Label289.Width = 3.863913!
        Me.Line37.Border.BottomColor = System.Drawing.Color.Black
        Me.Line37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.LeftColor = System.Drawing.Color.Black
        Me.Line37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.RightColor = System.Drawing.Color.Black
        Me.Line37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.TopColor = System.Drawing.Color.Black
        Me.Line37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Height = 0.3958328!
        Me.Line37.Left = 1.560614!
        Me.Line37.LineWeight = 1.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 2.216899!
        Me.Line37.Width = 0.0!
        Me.Line37.X1 = 1.560614!
        Me.Line37.X2 = 1.560614!
        Me.Line37.Y1 = 2.216899!
        Me.Line37.Y2 = 2.612732!
        Me.Line38.Border.BottomColor = System.Drawing.Color.Black
        Me.Line38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.LeftColor = System.Drawing.Color.Black
        Me.Line38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.RightColor = System.Drawing.Color.Black
        Me.Line38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.TopColor = System.Drawing.Color.Black
        Me.Line38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Height = 0.03033733!
        Me.Line38.Left = 1.560204!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 2.190324!
        Me.Line38.Width = 0.01968503!
        Me.Line38.X1 = 1.579889!
        Me.Line38.X2 = 1.560204!
        Me.Line38.Y1 = 2.190324!
        Me.Line38.Y2 = 2.220661!
        Me.Line47.Border.BottomColor = System.Drawing.Color.Black
        Me.Line47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.LeftColor = System.Drawing.Color.Black
        Me.Line47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.RightColor = System.Drawing.Color.Black
        Me.Line47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.TopColor = System.Drawing.Color.Black
        Me.Line47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Height = 0.03149605!
        Me.Line47.Left = 1.560204!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 2.611584!
        Me.Line47.Width = 0.01968503!
        Me.Line47.X1 = 1.579889!
        Me.Line47.X2 = 1.560204!
        Me.Line47.Y1 = 2.64308!
        Me.Line47.Y2 = 2.611584!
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
        Me.Label145.Left = 1.674131!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "text-align: left; "
        Me.Label145.Text = "We' = g・We = 9.81 × "
        Me.Label145.Top = 9.702252!
        Me.Label145.Width = 1.357786!
        Me.Label146.Border.BottomColor = System.Drawing.Color.Black
        Me.Label146.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.LeftColor = System.Drawing.Color.Black
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.RightColor = System.Drawing.Color.Black
        Me.Label146.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.TopColor = System.Drawing.Color.Black
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.DataField = "We"
        Me.Label146.Height = 0.1968504!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 3.031917!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "text-align: center; "
        Me.Label146.Text = "@@.@@@@"
        Me.Label146.Top = 9.702252!
        Me.Label146.Width = 0.4919772!
        Me.Label186.Border.BottomColor = System.Drawing.Color.Black
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.Black
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.RightColor = System.Drawing.Color.Black
        Me.Label186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.Black
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Height = 0.1968504!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 3.523894!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: left; "
        Me.Label186.Text = "× 10  ="
        Me.Label186.Top = 9.702252!
        Me.Label186.Width = 0.5753105!
        Me.Label232.Border.BottomColor = System.Drawing.Color.Black
        Me.Label232.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.LeftColor = System.Drawing.Color.Black
        Me.Label232.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.RightColor = System.Drawing.Color.Black
        Me.Label232.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.TopColor = System.Drawing.Color.Black
        Me.Label232.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Height = 0.1031004!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 3.854559!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label232.Text = "-3"
        Me.Label232.Top = 9.696309!
        Me.Label232.Width = 0.1312337!
        Me.Label267.Border.BottomColor = System.Drawing.Color.Black
        Me.Label267.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.LeftColor = System.Drawing.Color.Black
        Me.Label267.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.RightColor = System.Drawing.Color.Black
        Me.Label267.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.TopColor = System.Drawing.Color.Black
        Me.Label267.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.DataField = "W2M"
        Me.Label267.Height = 0.1968504!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 4.099205!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "text-align: center; "
        Me.Label267.Text = "@@@@.@@"
        Me.Label267.Top = 9.702252!
        Me.Label267.Width = 0.4919772!
        Me.Label281.Border.BottomColor = System.Drawing.Color.Black
        Me.Label281.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.LeftColor = System.Drawing.Color.Black
        Me.Label281.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.RightColor = System.Drawing.Color.Black
        Me.Label281.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.TopColor = System.Drawing.Color.Black
        Me.Label281.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Height = 0.1968504!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 4.591182!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "text-align: left; "
        Me.Label281.Text = "× 10  (kN/m)"
        Me.Label281.Top = 9.702252!
        Me.Label281.Width = 0.9607264!
        Me.Label282.Border.BottomColor = System.Drawing.Color.Black
        Me.Label282.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.LeftColor = System.Drawing.Color.Black
        Me.Label282.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.RightColor = System.Drawing.Color.Black
        Me.Label282.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Border.TopColor = System.Drawing.Color.Black
        Me.Label282.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label282.Height = 0.1031004!
        Me.Label282.HyperLink = Nothing
        Me.Label282.Left = 4.917671!
        Me.Label282.Name = "Label282"
        Me.Label282.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label282.Text = "-3"
        Me.Label282.Top = 9.696309!
        Me.Label282.Width = 0.1312337!
        Me.Label283.Border.BottomColor = System.Drawing.Color.Black
        Me.Label283.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.LeftColor = System.Drawing.Color.Black
        Me.Label283.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.RightColor = System.Drawing.Color.Black
        Me.Label283.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Border.TopColor = System.Drawing.Color.Black
        Me.Label283.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label283.Height = 0.1968504!
        Me.Label283.HyperLink = Nothing
        Me.Label283.Left = 1.674131!
        Me.Label283.Name = "Label283"
        Me.Label283.Style = "text-align: left; "
        Me.Label283.Text = "      (曳索1m当りの重量)"
        Me.Label283.Top = 9.899102!
        Me.Label283.Width = 3.863913!
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0.3958321!
        Me.Line13.Left = 1.64083!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 9.700332!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 1.64083!
        Me.Line13.X2 = 1.64083!
        Me.Line13.Y1 = 9.700332!
        Me.Line13.Y2 = 10.09616!
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0.03033733!
        Me.Line14.Left = 1.64042!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 9.673757!
        Me.Line14.Width = 0.01968491!
        Me.Line14.X1 = 1.660105!
        Me.Line14.X2 = 1.64042!
        Me.Line14.Y1 = 9.673757!
        Me.Line14.Y2 = 9.704094!
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0.031497!
        Me.Line15.Left = 1.64042!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 10.09502!
        Me.Line15.Width = 0.01968491!
        Me.Line15.X1 = 1.660105!
        Me.Line15.X2 = 1.64042!
        Me.Line15.Y1 = 10.12651!
        Me.Line15.Y2 = 10.09502!
        '
        'サブレポート
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-" & _
                    "family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertical-align: middl" & _
                    "e; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
