Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

''' <summary>
''' Lays out an A4 report: the date in the page header, a detail band of eight stacked subreport
''' slots, and a footer showing "page / total". The print width is 7.086614 in, which is 8.267716
''' minus the margins of 0.7874016 and 0.3937008.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class ShiTop
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ShiTop))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.SubReport1 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport2 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport3 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport4 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport5 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport6 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport6_2 = New DataDynamics.ActiveReports.SubReport
        Me.SubReport6_3 = New DataDynamics.ActiveReports.SubReport
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.rptDateTime = New DataDynamics.ActiveReports.Label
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
        'Detail
        '
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.SubReport1, Me.SubReport2, Me.SubReport3, Me.SubReport4, Me.SubReport5, Me.SubReport6, Me.SubReport6_2, Me.SubReport6_3})
        Me.Detail.Height = 2.625!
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
        Me.SubReport1.Left = 0!
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Report = Nothing
        Me.SubReport1.ReportName = "SubReport1"
        Me.SubReport1.Top = 0!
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
        Me.SubReport2.Left = 0!
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Report = Nothing
        Me.SubReport2.ReportName = "SubReport1"
        Me.SubReport2.Top = 0.328084!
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
        Me.SubReport3.Left = 0!
        Me.SubReport3.Name = "SubReport3"
        Me.SubReport3.Report = Nothing
        Me.SubReport3.ReportName = "SubReport1"
        Me.SubReport3.Top = 0.656168!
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
        Me.SubReport4.Left = 0!
        Me.SubReport4.Name = "SubReport4"
        Me.SubReport4.Report = Nothing
        Me.SubReport4.ReportName = "SubReport1"
        Me.SubReport4.Top = 0.984252!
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
        Me.SubReport5.Left = 0!
        Me.SubReport5.Name = "SubReport5"
        Me.SubReport5.Report = Nothing
        Me.SubReport5.ReportName = "SubReport1"
        Me.SubReport5.Top = 1.312336!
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
        Me.SubReport6.Left = 0!
        Me.SubReport6.Name = "SubReport6"
        Me.SubReport6.Report = Nothing
        Me.SubReport6.ReportName = "SubReport1"
        Me.SubReport6.Top = 1.64042!
        Me.SubReport6.Width = 7.086614!
        '
        'SubReport6_2
        '
        Me.SubReport6_2.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport6_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_2.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport6_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_2.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport6_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_2.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport6_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_2.CloseBorder = False
        Me.SubReport6_2.Height = 0.2637796!
        Me.SubReport6_2.Left = 0!
        Me.SubReport6_2.Name = "SubReport6_2"
        Me.SubReport6_2.Report = Nothing
        Me.SubReport6_2.ReportName = "SubReport1"
        Me.SubReport6_2.Top = 1.968504!
        Me.SubReport6_2.Width = 7.086614!
        '
        'SubReport6_3
        '
        Me.SubReport6_3.Border.BottomColor = System.Drawing.Color.Black
        Me.SubReport6_3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_3.Border.LeftColor = System.Drawing.Color.Black
        Me.SubReport6_3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_3.Border.RightColor = System.Drawing.Color.Black
        Me.SubReport6_3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_3.Border.TopColor = System.Drawing.Color.Black
        Me.SubReport6_3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.SubReport6_3.CloseBorder = False
        Me.SubReport6_3.Height = 0.2637796!
        Me.SubReport6_3.Left = 0!
        Me.SubReport6_3.Name = "SubReport6_3"
        Me.SubReport6_3.Report = Nothing
        Me.SubReport6_3.ReportName = "SubReport1"
        Me.SubReport6_3.Top = 2.296588!
        Me.SubReport6_3.Width = 7.086614!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.TextBox134, Me.txtPageNo, Me.TextBox136})
        Me.PageFooter.Height = 0.25!
        Me.PageFooter.Name = "PageFooter"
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
        Me.rptDateTime.Top = 0!
        Me.rptDateTime.Width = 1.83727!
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
        Me.TextBox134.Top = 0!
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
        Me.txtPageNo.Top = 0!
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
        Me.TextBox136.Top = 0!
        Me.TextBox136.Width = 0.1994043!
        '
        'ShiTop
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.7874016!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; font-size: 9pt; text-align: center; vertical-align: middle; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The slots start with no report and all share the ReportName "SubReport1". Each one is
    ''' 0.2637796 in high, and each next slot is 0.328084 in lower, so the last one starts at 7 ×
    ''' 0.328084 = 2.296588 and fits inside the 2.625 in detail band.
    ''' </summary>
    Friend WithEvents SubReport1 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport3 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport4 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport5 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport6 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport6_2 As DataDynamics.ActiveReports.SubReport
    Friend WithEvents SubReport6_3 As DataDynamics.ActiveReports.SubReport
    ''' <summary>
    ''' Its design text is only a placeholder, because the header Format handler overwrites it.
    ''' </summary>
    Friend WithEvents rptDateTime As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' With a running page count this box shows the current page, left of the slash.
    ''' </summary>
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Without a running summary this box shows the total page count.
    ''' </summary>
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Sits between the two page boxes: it spans 3.443605 to 3.643 in, after TextBox134 ends at
    ''' 3.330673 and before txtPageNo starts at 3.740157.
    ''' </summary>
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox

    ''' <summary>
    ''' Created on the first page and shared by the page start and page end handlers.
    ''' </summary>
    Private m_waitDlg As dlgWait        '帳票作成待機ダイアログ
    ''' <summary>
    ''' Starts at 1 and goes up by one after each page ends, so it names the page being built.
    ''' </summary>
    Private m_nowPage As Integer = 1    '帳票作成ページ
    ''' <summary>
    ''' Must equal the number of pages the report produces, since the wait dialog closes only when
    ''' this page number ends.
    ''' </summary>
    Private Const PAGE_NUM As Integer = 8   '帳票作成総ページ数（Const!!!)
    Private Const RPT_NAME As String = "支柱の加重計算"

    ''' <summary>
    ''' Stays Nothing until setTyusyaku is called.
    ''' </summary>
    Private m_strTyu As String

    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        ' The dialog is created on the first page only, and every later page reuses it.
        If m_nowPage = 1 Then
            Me.m_waitDlg = New dlgWait(PAGE_NUM)
            Me.m_waitDlg.FreeText = RPT_NAME
            Me.m_waitDlg.Show()
        End If
        Me.m_waitDlg.NowCount(m_nowPage.ToString)
    End Sub

    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        ' When the eighth page ends the dialog closes, and the counter then moves to 9.
        If m_nowPage = PAGE_NUM Then
            Me.m_waitDlg.CloseDlg()
        End If
        Me.m_nowPage = Me.m_nowPage + 1
    End Sub

    'PDF用
    Public Sub setTyusyaku(ByVal str As String)
        ' Call this before the report runs, because the text is passed to Shityu_1 when data
        ' initializes.
        m_strTyu = str
    End Sub

    ''' <summary>
    ''' Assigns a new report to each slot whenever data initializes, so the slots hold reports only
    ''' from this point on.
    ''' </summary>
    Private Sub ShiTop_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        '支柱のサブレポート設定
        Me.SubReport1.Report = New Shityu_1
        ' The cast is needed because the Report property is typed as the base report, which has no
        ' setTyusyaku.
        CType(SubReport1.Report, Shityu_1).setTyusyaku(m_strTyu)
        Me.SubReport2.Report = New Shityu_2
        Me.SubReport3.Report = New Shityu_3
        Me.SubReport4.Report = New Shityu_4
        Me.SubReport5.Report = New Shityu_5

        ' Only the first entry is compared, and on a tie the timber set is used.
        If ComData.MyData.RikakuPrint(0).HChuTmaxS > ComData.MyData.RikakuPrint(0).HChuTmaxMS Then
            '仮に鋼鉄が多い場合は、鋼鉄を採用
            Me.SubReport6.Report = New Shityu_6_1_S
            ' The last three slots always get a matching set, either all S or all M.
            Me.SubReport6_2.Report = New Shityu_6_2_S
            Me.SubReport6_3.Report = New Shityu_6_3_S
        Else
            '通常は木材（又はコンクリート）を採用
            Me.SubReport6.Report = New Shityu_6_1_M
            Me.SubReport6_2.Report = New Shityu_6_2_M
            Me.SubReport6_3.Report = New Shityu_6_3_M
        End If

    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Replaces the placeholder text on every page header.
        Me.rptDateTime.Text = Me.DateTimeJpn
    End Sub

    '和暦日付取得関数
    '引数との名称はない。呼び出し時は、DateTimeJpn()で行うこと。
    Public Function DateTimeJpn() As String

        'カルチャー情報を作成する(和暦を表示するため)
        Dim jpn As New System.Globalization.CultureInfo("ja-JP", True)
        '日付を和暦にする
        jpn.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()

        ' gg is the era name and yy the two-digit era year, so year 5 prints as 05; month and day
        ' have no leading zero.
        Return System.DateTime.Now.ToString("ggyy年M月d日", jpn)

    End Function

End Class
