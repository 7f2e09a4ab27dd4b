Option Strict Off
Option Explicit On

'''<summary>
'''Wire_fuku_TALNENIX の概要の説明です。
'''</summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Wire_fuku_TALNENIX
    Inherits DataDynamics.ActiveReports.ActiveReport3
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    
	Public Sub New()
		MyBase.New
		
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	
	'レポート デザイナで必要です。
	'ReportStart,ReportEnd を除いて、
	'デザイナの編集という目的には Visual Basic コード エディタを使わないでください。
	'常にデザイナを使って変更を加えることができ、コード エディタでは
	'コードを変更できない場合があります。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Wire_fuku_TALNENIX))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport2 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport3 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport4 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport5 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport6 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport7 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport8 = New DataDynamics.ActiveReports.SubReport
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport1, Me.SubReport2, Me.SubReport3, Me.SubReport4, Me.SubReport5, Me.SubReport6, Me.SubReport7, Me.SubReport8})
        Me.Detail.Height = 3.041667!
        Me.Detail.Name = "Detail"
        '
        'SubReport1
        '
        Me.SubReport1.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport1.CloseBorder = False
        Me.SubReport1.Height = 0.2637796!
        Me.SubReport1.Left = 0.0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 0.0!
        Me.SubReport1.Width = 7.086614!
        '
        'SubReport2
        '
        Me.SubReport2.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport2.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport2.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport2.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport2.CloseBorder = False
        Me.SubReport2.Height = 0.2637796!
        Me.SubReport2.Left = 0.0!
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Report = Nothing
        Me.SubReport2.ReportName = "SubReport1"
        Me.SubReport2.Top = 0.3937007!
        Me.SubReport2.Width = 7.086614!
        '
        'SubReport3
        '
        Me.SubReport3.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport3.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport3.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport3.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport3.CloseBorder = False
        Me.SubReport3.Height = 0.2637796!
        Me.SubReport3.Left = 0.06561679!
        Me.SubReport3.Name = "SubReport3"
        Me.SubReport3.Report = Nothing
        Me.SubReport3.ReportName = "SubReport1"
        Me.SubReport3.Top = 0.7874015!
        Me.SubReport3.Width = 7.086614!
        '
        'SubReport4
        '
        Me.SubReport4.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport4.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport4.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport4.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport4.CloseBorder = False
        Me.SubReport4.Height = 0.2637796!
        Me.SubReport4.Left = 0.06561679!
        Me.SubReport4.Name = "SubReport4"
        Me.SubReport4.Report = Nothing
        Me.SubReport4.ReportName = "SubReport1"
        Me.SubReport4.Top = 1.181102!
        Me.SubReport4.Width = 7.086614!
        '
        'SubReport5
        '
        Me.SubReport5.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport5.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport5.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport5.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport5.CloseBorder = False
        Me.SubReport5.Height = 0.2637796!
        Me.SubReport5.Left = 0.06561679!
        Me.SubReport5.Name = "SubReport5"
        Me.SubReport5.Report = Nothing
        Me.SubReport5.ReportName = "SubReport1"
        Me.SubReport5.Top = 1.574803!
        Me.SubReport5.Width = 7.086614!
        '
        'SubReport6
        '
        Me.SubReport6.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6.CloseBorder = False
        Me.SubReport6.Height = 0.2637796!
        Me.SubReport6.Left = 0.06561679!
        Me.SubReport6.Name = "SubReport6"
        Me.SubReport6.Report = Nothing
        Me.SubReport6.ReportName = "SubReport1"
        Me.SubReport6.Top = 1.968504!
        Me.SubReport6.Width = 7.086614!
        '
        'SubReport7
        '
        Me.SubReport7.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport7.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport7.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport7.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport7.CloseBorder = False
        Me.SubReport7.Height = 0.2637796!
        Me.SubReport7.Left = 0.06561679!
        Me.SubReport7.Name = "SubReport7"
        Me.SubReport7.Report = Nothing
        Me.SubReport7.ReportName = "SubReport1"
        Me.SubReport7.Top = 2.362205!
        Me.SubReport7.Width = 7.086614!
        '
        'SubReport8
        '
        Me.SubReport8.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport8.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport8.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport8.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport8.CloseBorder = False
        Me.SubReport8.Height = 0.2637796!
        Me.SubReport8.Left = 0.06561679!
        Me.SubReport8.Name = "SubReport8"
        Me.SubReport8.Report = Nothing
        Me.SubReport8.ReportName = "SubReport1"
        Me.SubReport8.Top = 2.755905!
        Me.SubReport8.Width = 7.086614!
        '
        'Wire_fuku_TALNENIX
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.152231!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo" & _
                    "nt-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertical-align:" & _
                    " middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport3 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport4 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport5 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport6 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport7 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport8 As DataDynamics.ActiveReports.SubReport
End Class
