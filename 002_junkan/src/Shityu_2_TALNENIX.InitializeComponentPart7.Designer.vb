Partial Public Class Shityu_2_TALNENIX
    Inherits Base_ShityuTALNENIX

    'メモ: 以下のプロシージャは Microsoft Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
    Me.Line31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line31.Border.RightColor = System.Drawing.Color.Black
    Me.Line31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line31.Border.TopColor = System.Drawing.Color.Black
    Me.Line31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line31.Height = 0!
    Me.Line31.Left = 1.908301!
    Me.Line31.LineWeight = 1.0!
    Me.Line31.Name = "Line31"
    Me.Line31.Top = 5.120243!
    Me.Line31.Width = 0!
    Me.Line31.X1 = 1.908301!
    Me.Line31.X2 = 1.908301!
    Me.Line31.Y1 = 5.120243!
    Me.Line31.Y2 = 5.120243!
    '
    'Line58
    '
    Me.Line58.Border.BottomColor = System.Drawing.Color.Black
    Me.Line58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line58.Border.LeftColor = System.Drawing.Color.Black
    Me.Line58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line58.Border.RightColor = System.Drawing.Color.Black
    Me.Line58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line58.Border.TopColor = System.Drawing.Color.Black
    Me.Line58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line58.Height = 0.1666651!
    Me.Line58.Left = 2.915036!
    Me.Line58.LineWeight = 1.0!
    Me.Line58.Name = "Line58"
    Me.Line58.Top = 5.449557!
    Me.Line58.Width = 0.04166603!
    Me.Line58.X1 = 2.956702!
    Me.Line58.X2 = 2.915036!
    Me.Line58.Y1 = 5.449557!
    Me.Line58.Y2 = 5.616222!
    '
    'Line59
    '
    Me.Line59.Border.BottomColor = System.Drawing.Color.Black
    Me.Line59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line59.Border.LeftColor = System.Drawing.Color.Black
    Me.Line59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line59.Border.RightColor = System.Drawing.Color.Black
    Me.Line59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line59.Border.TopColor = System.Drawing.Color.Black
    Me.Line59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line59.Height = 0.02371216!
    Me.Line59.Left = 2.887795!
    Me.Line59.LineWeight = 1.0!
    Me.Line59.Name = "Line59"
    Me.Line59.Top = 5.588504!
    Me.Line59.Width = 0.01264215!
    Me.Line59.X1 = 2.887795!
    Me.Line59.X2 = 2.900437!
    Me.Line59.Y1 = 5.612216!
    Me.Line59.Y2 = 5.588504!
    '
    'Line60
    '
    Me.Line60.Border.BottomColor = System.Drawing.Color.Black
    Me.Line60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line60.Border.LeftColor = System.Drawing.Color.Black
    Me.Line60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line60.Border.RightColor = System.Drawing.Color.Black
    Me.Line60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line60.Border.TopColor = System.Drawing.Color.Black
    Me.Line60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line60.Height = 0.04166985!
    Me.Line60.Left = 2.899413!
    Me.Line60.LineWeight = 1.0!
    Me.Line60.Name = "Line60"
    Me.Line60.Top = 5.590185!
    Me.Line60.Width = 0.015625!
    Me.Line60.X1 = 2.899413!
    Me.Line60.X2 = 2.915038!
    Me.Line60.Y1 = 5.590185!
    Me.Line60.Y2 = 5.631855!
    '
    'Line61
    '
    Me.Line61.Border.BottomColor = System.Drawing.Color.Black
    Me.Line61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line61.Border.LeftColor = System.Drawing.Color.Black
    Me.Line61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line61.Border.RightColor = System.Drawing.Color.Black
    Me.Line61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line61.Border.TopColor = System.Drawing.Color.Black
    Me.Line61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line61.Height = 0!
    Me.Line61.Left = 2.887467!
    Me.Line61.LineWeight = 1.0!
    Me.Line61.Name = "Line61"
    Me.Line61.Top = 5.578577!
    Me.Line61.Width = 0!
    Me.Line61.X1 = 2.887467!
    Me.Line61.X2 = 2.887467!
    Me.Line61.Y1 = 5.578577!
    Me.Line61.Y2 = 5.578577!
    '
    'Line32
    '
    Me.Line32.Border.BottomColor = System.Drawing.Color.Black
    Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line32.Border.LeftColor = System.Drawing.Color.Black
    Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line32.Border.RightColor = System.Drawing.Color.Black
    Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line32.Border.TopColor = System.Drawing.Color.Black
    Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line32.Height = 0.02371216!
    Me.Line32.Left = 1.785515!
    Me.Line32.LineWeight = 1.0!
    Me.Line32.Name = "Line32"
    Me.Line32.Top = 8.668065!
    Me.Line32.Width = 0.01264203!
    Me.Line32.X1 = 1.785515!
    Me.Line32.X2 = 1.798157!
    Me.Line32.Y1 = 8.691777!
    Me.Line32.Y2 = 8.668065!
    '
    'Line33
    '
    Me.Line33.Border.BottomColor = System.Drawing.Color.Black
    Me.Line33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line33.Border.LeftColor = System.Drawing.Color.Black
    Me.Line33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line33.Border.RightColor = System.Drawing.Color.Black
    Me.Line33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line33.Border.TopColor = System.Drawing.Color.Black
    Me.Line33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line33.Height = 0!
    Me.Line33.Left = 1.785187!
    Me.Line33.LineWeight = 1.0!
    Me.Line33.Name = "Line33"
    Me.Line33.Top = 8.720637!
    Me.Line33.Width = 0!
    Me.Line33.X1 = 1.785187!
    Me.Line33.X2 = 1.785187!
    Me.Line33.Y1 = 8.720637!
    Me.Line33.Y2 = 8.720637!
    '
    'Line34
    '
    Me.Line34.Border.BottomColor = System.Drawing.Color.Black
    Me.Line34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line34.Border.LeftColor = System.Drawing.Color.Black
    Me.Line34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line34.Border.RightColor = System.Drawing.Color.Black
    Me.Line34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line34.Border.TopColor = System.Drawing.Color.Black
    Me.Line34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line34.Height = 0.04166985!
    Me.Line34.Left = 1.797133!
    Me.Line34.LineWeight = 1.0!
    Me.Line34.Name = "Line34"
    Me.Line34.Top = 8.669745!
    Me.Line34.Width = 0.015625!
    Me.Line34.X1 = 1.797133!
    Me.Line34.X2 = 1.812758!
    Me.Line34.Y1 = 8.669745!
    Me.Line34.Y2 = 8.711415!
    '
    'Line35
    '
    Me.Line35.Border.BottomColor = System.Drawing.Color.Black
    Me.Line35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line35.Border.LeftColor = System.Drawing.Color.Black
    Me.Line35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line35.Border.RightColor = System.Drawing.Color.Black
    Me.Line35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line35.Border.TopColor = System.Drawing.Color.Black
    Me.Line35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    Me.Line35.Height = 0.166666!
    Me.Line35.Left = 1.812755!
    Me.Line35.LineWeight = 1.0!
    Me.Line35.Name = "Line35"
    Me.Line35.Top = 8.529119!
    Me.Line35.Width = 0.04166698!
    Me.Line35.X1 = 1.854422!
    Me.Line35.X2 = 1.812755!
    Me.Line35.Y1 = 8.529119!
    Me.Line35.Y2 = 8.695785!
    '
    'Shityu_2_TALNENIX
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
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font" & _
                "-family: ""ＭＳ 明朝""; font-size: 9pt; text-align: center; vertical-align: middle;" & _
                " ddo-char-set: 204; ", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
    CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
