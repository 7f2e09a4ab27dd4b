''' <summary>
''' 支柱の荷重計算書の表紙：索道名、支柱番号、支柱種別と注釈。
''' </summary>
Public Class Shityu_1
    Inherits Base_ShityuSI

    ''' <summary>
    ''' Annotation text copied into lblTyu when the report initialises its data; it is empty by
    ''' default, so the note area prints blank if setTyusyaku is never called.
    ''' </summary>
    Private m_strTyu As String = String.Empty

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 注釈の設定（Run の前に呼ぶこと）
    ''' </summary>
    Public Sub setTyusyaku(ByVal str As String)
        ' Only stores the string. The DataInitialize handler copies it onto the page, which is why
        ' the call order matters.
        Me.m_strTyu = str
    End Sub

    Private Sub Shityu_1_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        Me.lblTyu.Text = m_strTyu
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents lblTyu As DataDynamics.ActiveReports.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.lblTyu = New DataDynamics.ActiveReports.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.lblTyu})
        Me.Detail.Height = 10.23622!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = DataDynamics.ActiveReports.NewPage.After
        '
        'Label1
        '
        Me.Label1.Height = 0.3937008!
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 16pt; font-weight: bold; "
        Me.Label1.Text = "支柱の荷重計算"
        Me.Label1.Top = 3.937008!
        Me.Label1.Width = 7.086614!
        '
        'Label2
        '
        Me.Label2.DataField = "Name"
        Me.Label2.Height = 0.2755906!
        Me.Label2.Left = 0.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 12pt; "
        Me.Label2.Text = "索道名"
        Me.Label2.Top = 4.724409!
        Me.Label2.Width = 7.086614!
        '
        'Label3
        '
        Me.Label3.Height = 0.1968504!
        Me.Label3.Left = 2.362205!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: left; "
        Me.Label3.Text = "支柱番号"
        Me.Label3.Top = 5.314961!
        Me.Label3.Width = 1.181102!
        '
        'Label4
        '
        Me.Label4.DataField = "SNO"
        Me.Label4.Height = 0.1968504!
        Me.Label4.Left = 3.543307!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: left; "
        Me.Label4.Text = "0"
        Me.Label4.Top = 5.314961!
        Me.Label4.Width = 1.181102!
        '
        'Label5
        '
        Me.Label5.Height = 0.1968504!
        Me.Label5.Left = 2.362205!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: left; "
        Me.Label5.Text = "支柱種別"
        Me.Label5.Top = 5.610236!
        Me.Label5.Width = 1.181102!
        '
        'Label6
        '
        Me.Label6.DataField = "SS"
        Me.Label6.Height = 0.1968504!
        Me.Label6.Left = 3.543307!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: left; "
        Me.Label6.Text = "0"
        Me.Label6.Top = 5.610236!
        Me.Label6.Width = 0.1968504!
        '
        'Label7
        '
        Me.Label7.Height = 0.1968504!
        Me.Label7.Left = 3.740157!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: left; "
        Me.Label7.Text = "（1：両端柱　2：中間柱）"
        Me.Label7.Top = 5.610236!
        Me.Label7.Width = 2.362205!
        '
        'lblTyu
        '
        Me.lblTyu.Height = 1.574803!
        Me.lblTyu.Left = 0.7874016!
        Me.lblTyu.Name = "lblTyu"
        Me.lblTyu.Style = "text-align: left; vertical-align: top; "
        Me.lblTyu.Text = ""
        Me.lblTyu.Top = 6.299213!
        Me.lblTyu.Width = 5.511811!
        '
        'Shityu_1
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: center; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
