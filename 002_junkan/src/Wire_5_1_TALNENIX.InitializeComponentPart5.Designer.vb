Partial Public Class Wire_5_1_TALNENIX
    Inherits Base_WireTALNENIX

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないで下さい。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.RightColor = System.Drawing.Color.Black
        Me.Label36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.TopColor = System.Drawing.Color.Black
        Me.Label36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.DataField = "OTP"
        Me.Label36.Height = 0.1968503!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 2.230971!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = ""
        Me.Label36.Text = "0000.0"
        Me.Label36.Top = 7.480315!
        Me.Label36.Width = 0.5249344!
        '
        'Label37
        '
        Me.Label37.Border.BottomColor = System.Drawing.Color.Black
        Me.Label37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label37.Border.LeftColor = System.Drawing.Color.Black
        Me.Label37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label37.Border.RightColor = System.Drawing.Color.Black
        Me.Label37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label37.Border.TopColor = System.Drawing.Color.Black
        Me.Label37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label37.DataField = "OTU"
        Me.Label37.Height = 0.1968503!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 2.952756!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = ""
        Me.Label37.Text = "0000.00"
        Me.Label37.Top = 7.480315!
        Me.Label37.Width = 0.5249345!
        '
        'Label44
        '
        Me.Label44.Border.BottomColor = System.Drawing.Color.Black
        Me.Label44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.LeftColor = System.Drawing.Color.Black
        Me.Label44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.RightColor = System.Drawing.Color.Black
        Me.Label44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.Border.TopColor = System.Drawing.Color.Black
        Me.Label44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label44.DataField = "OTQ"
        Me.Label44.Height = 0.1968502!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.674541!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "text-align: left; "
        Me.Label44.Text = "0000.00"
        Me.Label44.Top = 7.480315!
        Me.Label44.Width = 0.5249344!
        '
        'Wire_5_1_TALNENIX
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        DirectCast(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label92, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
