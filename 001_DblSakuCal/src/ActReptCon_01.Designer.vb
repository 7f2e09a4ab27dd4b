<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ActReptCon_01
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Public Sub New()
        MyBase.New()

        'This call is required by the Active Reports Designer
        InitializeComponent()

    End Sub

    'ActiveReports はこのメソッドをオーバーライドし、レポートで使用されているリソースをクリーンアップします
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.lblTitle = New DataDynamics.ActiveReports.Label
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.txtKaju = New DataDynamics.ActiveReports.TextBox
        Me.txtTani = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.txtAnka = New DataDynamics.ActiveReports.TextBox
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaju, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.lblTitle, Me.Label1, Me.txtKaju, Me.txtTani, Me.Label2, Me.txtAnka})
        Me.Detail.Height = 1.0!
        Me.Detail.Name = "Detail"
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.25!
        Me.lblTitle.Left = 0.0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "font-size: 12pt; font-weight: bold; "
        Me.lblTitle.Text = "コンクリートブロックの検討（1カ所目）"
        Me.lblTitle.Top = 0.0!
        Me.lblTitle.Width = 5.0!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.Left = 0.25!
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "全荷重Ｔ"
        Me.Label1.Top = 0.35!
        Me.Label1.Width = 1.5!
        '
        'txtKaju
        '
        Me.txtKaju.Height = 0.2!
        Me.txtKaju.Left = 1.75!
        Me.txtKaju.Name = "txtKaju"
        Me.txtKaju.Style = "text-align: right; "
        Me.txtKaju.Top = 0.35!
        Me.txtKaju.Width = 1.0!
        '
        'txtTani
        '
        Me.txtTani.Height = 0.2!
        Me.txtTani.Left = 2.8!
        Me.txtTani.Name = "txtTani"
        Me.txtTani.Top = 0.35!
        Me.txtTani.Width = 0.5!
        '
        'Label2
        '
        Me.Label2.Height = 0.2!
        Me.Label2.Left = 0.25!
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "アンカー"
        Me.Label2.Top = 0.65!
        Me.Label2.Width = 1.5!
        '
        'txtAnka
        '
        Me.txtAnka.Height = 0.2!
        Me.txtAnka.Left = 1.75!
        Me.txtAnka.Name = "txtAnka"
        Me.txtAnka.Top = 0.65!
        Me.txtAnka.Width = 1.0!
        '
        'ActReptCon_01
        '
        Me.MasterReport = False
        Me.PrintWidth = 7.072917!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; font-family: ""ＭＳ 明朝""; ", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaju, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents lblTitle As DataDynamics.ActiveReports.Label
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtKaju As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtAnka As DataDynamics.ActiveReports.TextBox
End Class
