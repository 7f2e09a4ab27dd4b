Partial Public Class Shityu_6_1_M
    Inherits junkan.Base_ShityuSI

    '注意: 以下のプロシージャは Designer で必要です。
    'Designer を使用して変更できます。  
    'コード エディタを使用して変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart8()
		CType(Me.Line45,DataDynamics.ActiveReports.ARControl).Top = 2.096532!
		CType(Me.Line45,DataDynamics.ActiveReports.ARControl).Width = 0.015625!
		Me.Line45.X1 = 3.348971!
		Me.Line45.X2 = 3.364596!
		Me.Line45.Y1 = 2.096532!
		Me.Line45.Y2 = 2.138202!
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Height = 0.02371073!
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Left = 3.337353!
		Me.Line46.LineWeight = 1.0!
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Name = "Line46"
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Top = 2.094853!
		CType(Me.Line46,DataDynamics.ActiveReports.ARControl).Width = 0.01264095!
		Me.Line46.X1 = 3.337353!
		Me.Line46.X2 = 3.349994!
		Me.Line46.Y1 = 2.118564!
		Me.Line46.Y2 = 2.094853!
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
		Me.Label14.HyperLink = Nothing
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Left = 1.653298!
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Name = "Label14"
		Me.Label14.Style = "text-align: left; "
		Me.Label14.Text = "Ws' = g・Ws = 9.81 × "
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Top = 6.790093!
		CType(Me.Label14,DataDynamics.ActiveReports.ARControl).Width = 1.357786!
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).DataField = "Ws"
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
		Me.Label216.HyperLink = Nothing
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Left = 3.011084!
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Name = "Label216"
		Me.Label216.Style = "text-align: center; "
		Me.Label216.Text = "@@.@@@@"
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Top = 6.790093!
		CType(Me.Label216,DataDynamics.ActiveReports.ARControl).Width = 0.4919772!
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
		Me.Label217.HyperLink = Nothing
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Left = 3.503061!
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Name = "Label217"
		Me.Label217.Style = "text-align: left; "
		Me.Label217.Text = "× 10  ="
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Top = 6.790093!
		CType(Me.Label217,DataDynamics.ActiveReports.ARControl).Width = 0.5753105!
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Height = 0.1031004!
		Me.Label285.HyperLink = Nothing
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Left = 3.833725!
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Name = "Label285"
		Me.Label285.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "& _ 
			""
		Me.Label285.Text = "-3"
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Top = 6.784148!
		CType(Me.Label285,DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).DataField = "W1MS"
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
		Me.Label286.HyperLink = Nothing
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Left = 4.078372!
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Name = "Label286"
		Me.Label286.Style = "text-align: center; "
		Me.Label286.Text = "@@@@.@@"
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Top = 6.790093!
		CType(Me.Label286,DataDynamics.ActiveReports.ARControl).Width = 0.4919772!
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
		Me.Label287.HyperLink = Nothing
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Left = 4.570349!
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Name = "Label287"
		Me.Label287.Style = "text-align: left; "
		Me.Label287.Text = "× 10  (kN/m)"
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Top = 6.790093!
		CType(Me.Label287,DataDynamics.ActiveReports.ARControl).Width = 0.9607264!
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Height = 0.1031004!
		Me.Label288.HyperLink = Nothing
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Left = 4.896838!
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Name = "Label288"
		Me.Label288.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "& _ 
			""
		Me.Label288.Text = "-3"
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Top = 6.784148!
		CType(Me.Label288,DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
		Me.Label289.HyperLink = Nothing
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Left = 1.653298!
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Name = "Label289"
		Me.Label289.Style = "text-align: left; "
		Me.Label289.Text = "      (主索1m当りの重量)"
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Top = 6.986943!
		CType(Me.Label289,DataDynamics.ActiveReports.ARControl).Width = 3.863913!
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Height = 0.3958325!
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Left = 1.619997!
		Me.Line37.LineWeight = 1.0!
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Name = "Line37"
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Top = 6.788173!
		CType(Me.Line37,DataDynamics.ActiveReports.ARControl).Width = 0!
		Me.Line37.X1 = 1.619997!
		Me.Line37.X2 = 1.619997!
		Me.Line37.Y1 = 6.788173!
		Me.Line37.Y2 = 7.184006!
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Height = 0.03033733!
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Left = 1.619587!
		Me.Line38.LineWeight = 1.0!
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Name = "Line38"
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Top = 6.761598!
		CType(Me.Line38,DataDynamics.ActiveReports.ARControl).Width = 0.01968491!
		Me.Line38.X1 = 1.639272!
		Me.Line38.X2 = 1.619587!
		Me.Line38.Y1 = 6.761598!
		Me.Line38.Y2 = 6.791935!
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Height = 0.03149605!
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Left = 1.619587!
		Me.Line47.LineWeight = 1.0!
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Name = "Line47"
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Top = 7.182858!
		CType(Me.Line47,DataDynamics.ActiveReports.ARControl).Width = 0.01968491!
		Me.Line47.X1 = 1.639272!
		Me.Line47.X2 = 1.619587!
		Me.Line47.Y1 = 7.214354!
		Me.Line47.Y2 = 7.182858!
		Me.MasterReport = False
		Me.PageSettings.Margins.Bottom = 0!
		Me.PageSettings.Margins.Left = 0!
		Me.PageSettings.Margins.Right = 0!
		Me.PageSettings.Margins.Top = 0!
		Me.PageSettings.PaperHeight = 11.69!
		Me.PageSettings.PaperWidth = 8.27!
		Me.PrintWidth = 7.349082!
		Me.Sections.Add(Me.Detail)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-"& _ 
			"family: ""ＭＳ 明朝""; font-size: 9pt; text-align: center; vertical-align: middle; "& _ 
			"ddo-char-set: 204; ", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
		CType(Me.Label100,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label138,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label137,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label122,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label128,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label129,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label131,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label132,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label133,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label134,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label135,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label136,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label95,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label101,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label62,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label63,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label64,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label67,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label82,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label81,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label80,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label84,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label90,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label92,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label94,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label96,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label97,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label73,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label76,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label75,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label77,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label78,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label79,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label98,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label99,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label103,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label106,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label107,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label108,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label109,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label110,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label111,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label112,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label113,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label114,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label115,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label116,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label117,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label118,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label124,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label125,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label126,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label130,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label139,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label140,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label141,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label142,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label143,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label144,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label145,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label146,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label147,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label148,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label149,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label150,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label151,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label152,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label153,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label154,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label155,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label156,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label157,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label158,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label159,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label160,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label161,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label162,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label163,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label164,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label165,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label166,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label167,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label168,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label169,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label171,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label172,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label173,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label174,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label175,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label176,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label177,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label178,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label179,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label180,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label181,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label182,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label170,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label184,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label185,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label183,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label186,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label187,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label188,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label189,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label190,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label191,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label192,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label193,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label194,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label195,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label196,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label197,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label198,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label199,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label200,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label201,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label202,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label203,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label204,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label205,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label208,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label209,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label210,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label211,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label212,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label213,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label214,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label207,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label215,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label206,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label280,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label216,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label217,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label285,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label286,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label287,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label288,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label289,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit
	End Sub

End Class
