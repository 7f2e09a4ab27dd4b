Option Strict Off
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Public Class TOP
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Progress dialog for the print run. It is created on page 1 in PageStart, updated at every
    ''' page start and closed in PageEnd.
    ''' </summary>
    Private m_waitDlg As dlgWait
    ''' <summary>
    ''' One-based page counter. PageEnd alone advances it, so during PageStart it equals the page
    ''' now beginning. It alone decides when the dialog is created and when it is closed.
    ''' </summary>
    Private m_nowPage As Integer = 1
    ''' <summary>
    ''' Fixed page count handed to the progress dialog; the dialog is closed only when printing
    ''' reaches this page.
    ''' </summary>
    Private Const PAGE_NUM As Integer = 23
    ''' <summary>
    ''' Text shown in the progress dialog's FreeText field.
    ''' </summary>
    Private Const RPT_NAME As String = "各ワイヤの強度及び離隔検討"


    'ワイヤ状態表示     ｶｸﾞﾗ-3-8（ver2.0.0.1）
    Private m_strTyu As String

    ''' <summary>
    ''' Only forwards to the base class. No fields of this class are released here.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' InitializeComponent adds the three sections in the order header, detail, footer. The
    ''' header's Format event refreshes the date.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TOP))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.rptDateTime = New DataDynamics.ActiveReports.Label
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.SubReport10 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport9 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport5 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport3 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport4 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport2 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport6 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport7 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport8 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport11 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport12 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport13 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport14 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport15 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport16 = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.rptDateTime})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        '
        'rptDateTime
        '
        Me.rptDateTime.Border.BottomColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.LeftColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.RightColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.TopColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Height = 0.1968504!
        Me.rptDateTime.HyperLink = Nothing
        Me.rptDateTime.Left = 5.249344!
        Me.rptDateTime.Name = "rptDateTime"
        Me.rptDateTime.Style = "text-align: right; "
        Me.rptDateTime.Text = "平成@@年@@月@@日"
        Me.rptDateTime.Top = 0.0!
        Me.rptDateTime.Width = 1.83727!
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport10, Me.SubReport9, Me.SubReport5, Me.SubReport3, Me.SubReport4, Me.SubReport1, Me.SubReport2, Me.SubReport6, Me.SubReport7, Me.SubReport8, Me.SubReport11, Me.SubReport12, Me.SubReport13, Me.SubReport14, Me.SubReport15, Me.SubReport16})
        Me.Detail.Height = 6.46875!
        Me.Detail.Name = "Detail"
        '
        'SubReport10
        '
        Me.SubReport10.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport10.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport10.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport10.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport10.CloseBorder = False
        Me.SubReport10.Height = 0.2624672!
        Me.SubReport10.Left = 0.0!
        Me.SubReport10.Name = "SubReport10"
        Me.SubReport10.Report = Nothing
        Me.SubReport10.ReportName = "SubReport10"
        Me.SubReport10.Top = 3.543307!
        Me.SubReport10.Width = 7.086614!
        '
        'SubReport9
        '
        Me.SubReport9.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport9.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport9.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport9.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport9.CloseBorder = False
        Me.SubReport9.Height = 0.2624674!
        Me.SubReport9.Left = 0.0!
        Me.SubReport9.Name = "SubReport9"
        Me.SubReport9.Report = Nothing
        Me.SubReport9.ReportName = "SubReport9"
        Me.SubReport9.Top = 3.149606!
        Me.SubReport9.Width = 7.086614!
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
        Me.SubReport5.Height = 0.2624673!
        Me.SubReport5.Left = 0.0!
        Me.SubReport5.Name = "SubReport5"
        Me.SubReport5.Report = Nothing
        Me.SubReport5.ReportName = "SubReport5"
        Me.SubReport5.Top = 1.574803!
        Me.SubReport5.Width = 7.086614!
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
        Me.SubReport3.Height = 0.2598425!
        Me.SubReport3.Left = 0.0!
        Me.SubReport3.Name = "SubReport3"
        Me.SubReport3.Report = Nothing
        Me.SubReport3.ReportName = "SubReport3"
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
        Me.SubReport4.Height = 0.2624672!
        Me.SubReport4.Left = 0.0!
        Me.SubReport4.Name = "SubReport4"
        Me.SubReport4.Report = Nothing
        Me.SubReport4.ReportName = "SubReport4"
        Me.SubReport4.Top = 1.181102!
        Me.SubReport4.Width = 7.086614!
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
        Me.SubReport2.Height = 0.2624672!
        Me.SubReport2.Left = 0.0!
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Report = Nothing
        Me.SubReport2.ReportName = "SubReport1"
        Me.SubReport2.Top = 0.3937007!
        Me.SubReport2.Width = 7.086614!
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
        Me.SubReport6.Height = 0.2624671!
        Me.SubReport6.Left = 0.0!
        Me.SubReport6.Name = "SubReport6"
        Me.SubReport6.Report = Nothing
        Me.SubReport6.ReportName = "SubReport6"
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
        Me.SubReport7.Height = 0.2624671!
        Me.SubReport7.Left = 0.0!
        Me.SubReport7.Name = "SubReport7"
        Me.SubReport7.Report = Nothing
        Me.SubReport7.ReportName = "SubReport7"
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
        Me.SubReport8.Height = 0.2624672!
        Me.SubReport8.Left = 0.0!
        Me.SubReport8.Name = "SubReport8"
        Me.SubReport8.Report = Nothing
        Me.SubReport8.ReportName = "SubReport8"
        Me.SubReport8.Top = 2.755905!
        Me.SubReport8.Width = 7.086614!
        '
        'SubReport11
        '
        Me.SubReport11.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport11.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport11.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport11.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport11.CloseBorder = False
        Me.SubReport11.Height = 0.2637796!
        Me.SubReport11.Left = 0.0!
        Me.SubReport11.Name = "SubReport11"
        Me.SubReport11.Report = Nothing
        Me.SubReport11.ReportName = "SubReport11"
        Me.SubReport11.Top = 3.937008!
        Me.SubReport11.Width = 7.086614!
        '
        'SubReport12
        '
        Me.SubReport12.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport12.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport12.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport12.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport12.CloseBorder = False
        Me.SubReport12.Height = 0.2598425!
        Me.SubReport12.Left = 0.0!
        Me.SubReport12.Name = "SubReport12"
        Me.SubReport12.Report = Nothing
        Me.SubReport12.ReportName = "SubReport12"
        Me.SubReport12.Top = 4.330709!
        Me.SubReport12.Width = 7.086614!
        '
        'SubReport13
        '
        Me.SubReport13.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport13.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport13.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport13.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport13.CloseBorder = False
        Me.SubReport13.Height = 0.2637796!
        Me.SubReport13.Left = 0.0!
        Me.SubReport13.Name = "SubReport13"
        Me.SubReport13.Report = Nothing
        Me.SubReport13.ReportName = "SubReport13"
        Me.SubReport13.Top = 4.72441!
        Me.SubReport13.Width = 7.086614!
        '
        'SubReport14
        '
        Me.SubReport14.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport14.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport14.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport14.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport14.CloseBorder = False
        Me.SubReport14.Height = 0.2637796!
        Me.SubReport14.Left = 0.0!
        Me.SubReport14.Name = "SubReport14"
        Me.SubReport14.Report = Nothing
        Me.SubReport14.ReportName = "SubReport14"
        Me.SubReport14.Top = 5.11811!
        Me.SubReport14.Width = 7.086614!
        '
        'SubReport15
        '
        Me.SubReport15.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport15.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport15.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport15.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport15.CloseBorder = False
        Me.SubReport15.Height = 0.2637796!
        Me.SubReport15.Left = 0.0!
        Me.SubReport15.Name = "SubReport15"
        Me.SubReport15.Report = Nothing
        Me.SubReport15.ReportName = "SubReport15"
        Me.SubReport15.Top = 5.511811!
        Me.SubReport15.Width = 7.086614!
        '
        'SubReport16
        '
        Me.SubReport16.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport16.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport16.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport16.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport16.CloseBorder = False
        Me.SubReport16.Height = 0.2637796!
        Me.SubReport16.Left = 0.0!
        Me.SubReport16.Name = "SubReport16"
        Me.SubReport16.Report = Nothing
        Me.SubReport16.ReportName = "SubReport16"
        Me.SubReport16.Top = 5.905512!
        Me.SubReport16.Width = 7.086614!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox134, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
        '
        'TextBox134
        '
        Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox134.CanGrow = False
        Me.TextBox134.Height = 0.1940104!
        Me.TextBox134.Left = 2.230971!
        Me.TextBox134.Name = "TextBox134"
        Me.TextBox134.Style = "text-align: right; vertical-align: middle; "
        Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
        Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.TextBox134.Text = "PageNo"
        Me.TextBox134.Top = 0.0!
        Me.TextBox134.Width = 1.099702!
        '
        'txtPageNo
        '
        Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtPageNo.CanGrow = False
        Me.txtPageNo.Height = 0.1940104!
        Me.txtPageNo.Left = 3.740157!
        Me.txtPageNo.Name = "txtPageNo"
        Me.txtPageNo.Style = "text-align: left; vertical-align: middle; "
        Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
        Me.txtPageNo.Text = "PageNo"
        Me.txtPageNo.Top = 0.0!
        Me.txtPageNo.Width = 1.099702!
        '
        'TextBox136
        '
        Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
        Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
        Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
        Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
        Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.TextBox136.CanGrow = False
        Me.TextBox136.Height = 0.1940104!
        Me.TextBox136.Left = 3.443605!
        Me.TextBox136.Name = "TextBox136"
        Me.TextBox136.Style = "text-align: center; vertical-align: middle; "
        Me.TextBox136.Text = "/"
        Me.TextBox136.Top = 0.0!
        Me.TextBox136.Width = 0.1994043!
        '
        'TOP
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-f" & _
                    "amily: ""ＭＳ 明朝""; font-size: 9pt; ddo-char-set: 204; text-align: center; ver" & _
                    "tical-align: middle; ", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))

        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Each of these sixteen slots starts with Report = Nothing at design time and gets a fresh
    ''' section report in DataInitialize.
    ''' </summary>
    Friend WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport3 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport4 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport5 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport6 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport7 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport8 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport9 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport10 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport11 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport12 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport13 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport14 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport15 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport16 As DataDynamics.ActiveReports.SubReport
    ''' <summary>
    ''' Its design-time text is a placeholder that PageHeader_Format overwrites on each page.
    ''' </summary>
    Friend WithEvents rptDateTime As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The footer places two PageCount boxes around the "/" box at Left 3.44. TextBox134 is
    ''' right-aligned and ends at 2.23 + 1.10 = 3.33. txtPageNo is left-aligned and starts at 3.74.
    ''' </summary>
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' The dialog is created only on the first page, so every later page depends on m_waitDlg
    ''' already existing.
    ''' </summary>
    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' Only page 1 creates and shows the dialog.
        If m_nowPage = 1 Then
            m_waitDlg = New dlgWait(PAGE_NUM)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If
        ' The page number is passed as text. This line runs on every page, including page 1 just
        ' after the dialog is shown.
        m_waitDlg.NowCount(m_nowPage.ToString())
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        ' The dialog closes after the page numbered PAGE_NUM, then the counter moves on to the
        ' next page.
        If m_nowPage = PAGE_NUM Then
            m_waitDlg.CloseDlg()
        End If
        ' The counter moves on after the close check, so the check compares the page that just
        ' ended. For example, when page 23 ends the dialog closes and the counter becomes 24.
        m_nowPage += 1
    End Sub

    ''' <summary>
    ''' This must be called before the report runs, because DataInitialize passes the stored note to
    ''' the cover section.
    ''' </summary>
    Public Sub setTyusyaku(ByVal str As String)
        ' The note is stored here and read only in DataInitialize, which hands it to the cover
        ' section.
        m_strTyu = str
    End Sub

    ''' <summary>
    ''' Builds a new set of section reports each run and fills the sixteen slots from top to bottom.
    ''' </summary>
    Private Sub TOP_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' SubRpt0 and SubRpt01 fill the first two slots. After them, SubRptN goes into
        ' SubReport(N+2); for example, SubRpt14 goes into SubReport16.
        Dim SubRpt0 As New WireTop_SI
        Dim SubRpt01 As New Wire_1_SI
        Dim SubRpt1 As New Wire_3_1_SI
        Dim SubRpt2 As New Wire_3_2_SI
        Dim SubRpt3 As New Wire_3_3_SI
        Dim SubRpt4 As New Wire_3_4_SI
        Dim SubRpt5 As New Wire_3_5_SI
        Dim SubRpt6 As New Wire_3_6_SI
        Dim SubRpt7 As New Wire_3_7_SI
        Dim SubRpt8 As New Wire_3_8_SI
        Dim SubRpt9 As New Wire_3_9_SI
        Dim SubRpt10 As New Wire_3_10_SI
        Dim SubRpt11 As New Wire_fuku_SI
        Dim SubRpt12 As New Wire_5_1_SI
        Dim SubRpt13 As New Wire_5_2_SI
        Dim SubRpt14 As New Wire_5_3_SI

        ' Only the cover section receives the note. If setTyusyaku was never called, m_strTyu is
        ' still Nothing when it is passed here.
        SubRpt0.setTyusyaku(m_strTyu)

        ' The slots are stacked by their Top values, about 0.3937 inch apart, e.g. SubReport3 sits
        ' at 2 × 0.3937 = 0.7874, so SubReport1 at Top 0 holds the cover.
        SubReport1.Report = SubRpt0
        SubReport2.Report = SubRpt01
        SubReport3.Report = SubRpt1
        SubReport4.Report = SubRpt2
        SubReport5.Report = SubRpt3
        SubReport6.Report = SubRpt4
        SubReport7.Report = SubRpt5
        SubReport8.Report = SubRpt6
        SubReport9.Report = SubRpt7
        SubReport10.Report = SubRpt8
        SubReport11.Report = SubRpt9
        SubReport12.Report = SubRpt10
        SubReport13.Report = SubRpt11
        SubReport14.Report = SubRpt12
        SubReport15.Report = SubRpt13
        SubReport16.Report = SubRpt14


    End Sub

    ''' <summary>
    ''' Replaces the design-time placeholder text with the current date on every page.
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The header is formatted once per page, so each page shows the time at which it was
        ' formatted.
        Me.rptDateTime.Text = DateTimeJpn()
    End Sub

    Public Function DateTimeJpn() As String
        ' The second argument, True, lets the user's regional overrides for ja-JP apply to the
        ' format.
        Dim jpn As System.Globalization.CultureInfo = _
            New System.Globalization.CultureInfo("ja-JP", True)
        ' Without this line, the gg specifier has no era to print and the year stays Gregorian.
        jpn.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        ' gg is the era name and yy the two-digit era year, so year 5 of an era prints as 05.
        Return DateTime.Now.ToString("ggyy年M月d日", jpn)

    End Function
End Class
