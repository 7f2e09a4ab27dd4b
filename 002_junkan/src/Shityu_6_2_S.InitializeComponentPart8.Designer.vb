Partial Public Class Shityu_6_2_S
    Inherits Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'Label224
        '
        Me.Label224.Left = 3.615158!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "text-align: left; "
        Me.Label224.Text = ") - cos("
        Me.Label224.Top = 0.7874015!
        Me.Label224.Width = 0.5280512!
        '
        'Label225
        '
        Me.Label225.Border.BottomColor = System.Drawing.Color.Black
        Me.Label225.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.LeftColor = System.Drawing.Color.Black
        Me.Label225.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.RightColor = System.Drawing.Color.Black
        Me.Label225.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Border.TopColor = System.Drawing.Color.Black
        Me.Label225.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label225.Height = 0.1968504!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 3.615158!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "text-align: left; "
        Me.Label225.Text = ") - cos("
        Me.Label225.Top = 1.64042!
        Me.Label225.Width = 0.5280512!
        '
        'Label226
        '
        Me.Label226.Border.BottomColor = System.Drawing.Color.Black
        Me.Label226.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.LeftColor = System.Drawing.Color.Black
        Me.Label226.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.RightColor = System.Drawing.Color.Black
        Me.Label226.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.Border.TopColor = System.Drawing.Color.Black
        Me.Label226.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label226.DataField = "SFaiS2"
        Me.Label226.Height = 0.1968504!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 4.143209!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "text-align: center; "
        Me.Label226.Text = "0000.0"
        Me.Label226.Top = 0.7874015!
        Me.Label226.Width = 0.4593174!
        '
        'Label227
        '
        Me.Label227.Border.BottomColor = System.Drawing.Color.Black
        Me.Label227.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.LeftColor = System.Drawing.Color.Black
        Me.Label227.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.RightColor = System.Drawing.Color.Black
        Me.Label227.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.Border.TopColor = System.Drawing.Color.Black
        Me.Label227.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label227.DataField = "SFaiF2"
        Me.Label227.Height = 0.1968503!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 4.143209!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "text-align: center; "
        Me.Label227.Text = "0000.0"
        Me.Label227.Top = 1.64042!
        Me.Label227.Width = 0.4593174!
        '
        'Label228
        '
        Me.Label228.Border.BottomColor = System.Drawing.Color.Black
        Me.Label228.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.LeftColor = System.Drawing.Color.Black
        Me.Label228.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.RightColor = System.Drawing.Color.Black
        Me.Label228.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Border.TopColor = System.Drawing.Color.Black
        Me.Label228.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label228.Height = 0.1968504!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 4.602526!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "text-align: left; "
        Me.Label228.Text = ") | ="
        Me.Label228.Top = 0.7874015!
        Me.Label228.Width = 0.410351!
        '
        'Label229
        '
        Me.Label229.Border.BottomColor = System.Drawing.Color.Black
        Me.Label229.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.LeftColor = System.Drawing.Color.Black
        Me.Label229.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.RightColor = System.Drawing.Color.Black
        Me.Label229.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Border.TopColor = System.Drawing.Color.Black
        Me.Label229.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label229.Height = 0.1968504!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 4.602526!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "text-align: left; "
        Me.Label229.Text = ") | ="
        Me.Label229.Top = 1.64042!
        Me.Label229.Width = 0.410351!
        '
        'Label230
        '
        Me.Label230.Border.BottomColor = System.Drawing.Color.Black
        Me.Label230.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.LeftColor = System.Drawing.Color.Black
        Me.Label230.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.RightColor = System.Drawing.Color.Black
        Me.Label230.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Border.TopColor = System.Drawing.Color.Black
        Me.Label230.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label230.Height = 0.1968504!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 5.537812!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "text-align: left; "
        Me.Label230.Text = "(kN)"
        Me.Label230.Top = 0.7874015!
        Me.Label230.Width = 0.3280842!
        '
        'Label231
        '
        Me.Label231.Border.BottomColor = System.Drawing.Color.Black
        Me.Label231.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.LeftColor = System.Drawing.Color.Black
        Me.Label231.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.RightColor = System.Drawing.Color.Black
        Me.Label231.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Border.TopColor = System.Drawing.Color.Black
        Me.Label231.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label231.Height = 0.1968504!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 5.537812!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "text-align: left; "
        Me.Label231.Text = "(kN)"
        Me.Label231.Top = 1.64042!
        Me.Label231.Width = 0.3280842!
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
        Me.Label232.DataField = "SHYSC"
        Me.Label232.Height = 0.1968504!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 5.012877!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "text-align: left; "
        Me.Label232.Text = "0000.00"
        Me.Label232.Top = 0.7874015!
        Me.Label232.Width = 0.5249343!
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
        Me.Label233.DataField = "SHYFC"
        Me.Label233.Height = 0.1968504!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 5.012877!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "text-align: left; "
        Me.Label233.Text = "0000.00"
        Me.Label233.Top = 1.64042!
        Me.Label233.Width = 0.5249343!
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
        Me.Label136.Left = 0.9186351!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "text-align: left; "
        Me.Label136.Text = "( μ  =  0.2 )"
        Me.Label136.Top = 1.902887!
        Me.Label136.Width = 1.968504!
        '
        'Label172
        '
        Me.Label172.Border.BottomColor = System.Drawing.Color.Black
        Me.Label172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.LeftColor = System.Drawing.Color.Black
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.RightColor = System.Drawing.Color.Black
        Me.Label172.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.TopColor = System.Drawing.Color.Black
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Height = 0.1968505!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 1.181102!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label172.Text = "1"
        Me.Label172.Top = 1.902887!
        Me.Label172.Width = 0.06561688!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0.01041667!
        Me.GroupFooter3.Name = "GroupFooter3"
        Me.GroupFooter3.Visible = False
        '
        'Shityu_6_2_S
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Ryoutan)
        Me.Sections.Add(Me.Tyuukan)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ " & _
                    "明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertical-align: middle; "& _ 
                    "", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label285, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label286, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label287, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label288, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label289, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label278, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
