''' <summary>
''' Prints one report page of the rope elasticity terms for the obstacle clearance check, with each
''' term shown as a label, a value and an equation reference. InitializeComponent builds these rows
''' on a zero-margin A4 page. The DataInitialize handler, bound with Handles, then fills the seven
''' text boxes from the RikakuPrint row selected by printRow.
''' </summary>
Public Class Wire_3_9_SI
    Inherits junkan.Base_WireSI

    ''' <summary>
    ''' No AddHandler is needed here, because the Handles clause on the handler attaches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>The RikakuPrint row the sheet prints: row 0 (SI) here, row 1 in Wire_3_9_TALNENIX.</summary>
    Protected printRow As Integer = Module1.SI

    ''' <summary>
    ''' The rope's elasticity terms that RikakuKentoCalc leaves in RikakuPrint.
    ''' </summary>
    Private Sub Wire_3_9_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' printRow is read only when DataInitialize fires, so a subclass's initializer value is
        ' already set; an index outside RikakuPrint throws.
        With MyData.RikakuPrint(printRow)
            txtZ2.Text = Format(.Z2, "0.00")
            txtL6.Text = Format(.L6, "0.00000")
            txtEd.Text = Format(.Ed, "0.000")
            ' Six decimals keep a tiny value visible: 0.0000123 prints as 0.000012, while "0.000"
            ' would give 0.000.
            txtDele.Text = Format(.Dele, "0.000000")
            txtEe.Text = Format(.Ee, "0.000")
            txtEt.Text = Format(.Et, "0.000")
            txtE0.Text = Format(.E0, "0.000")
        End With
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.txtZ2 = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.txtL6 = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.txtEd = New DataDynamics.ActiveReports.TextBox
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.txtDele = New DataDynamics.ActiveReports.TextBox
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.txtEe = New DataDynamics.ActiveReports.TextBox
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.txtEt = New DataDynamics.ActiveReports.TextBox
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.txtE0 = New DataDynamics.ActiveReports.TextBox
        Me.Label16 = New DataDynamics.ActiveReports.Label
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtL6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDele, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtE0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.txtZ2, Me.Label4, Me.Label5, Me.txtL6, Me.Label6, Me.Label7, Me.txtEd, Me.Label8, Me.Label9, Me.txtDele, Me.Label10, Me.Label11, Me.txtEe, Me.Label12, Me.Label13, Me.txtEt, Me.Label14, Me.Label15, Me.txtE0, Me.Label16})
        Me.Detail.Height = 10.23622!
        Me.Detail.Name = "Detail"
        Me.Detail.NewPage = DataDynamics.ActiveReports.NewPage.After
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.Black
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.LeftColor = System.Drawing.Color.Black
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.RightColor = System.Drawing.Color.Black
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.TopColor = System.Drawing.Color.Black
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Height = 0.1968504!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: left; "
        Me.Label1.Text = "(4)障害物との離隔検討"
        Me.Label1.Top = 0.0!
        Me.Label1.Width = 3.149606!
        '
        'Label2
        '
        Me.Label2.Border.BottomColor = System.Drawing.Color.Black
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.LeftColor = System.Drawing.Color.Black
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.RightColor = System.Drawing.Color.Black
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.TopColor = System.Drawing.Color.Black
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Height = 0.1968504!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1968504!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: left; "
        Me.Label2.Text = "a)索の弾性を考慮した離隔検討"
        Me.Label2.Top = 0.2952756!
        Me.Label2.Width = 3.149606!
        '
        'Label3
        '
        Me.Label3.Border.BottomColor = System.Drawing.Color.Black
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.LeftColor = System.Drawing.Color.Black
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.RightColor = System.Drawing.Color.Black
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.TopColor = System.Drawing.Color.Black
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Height = 0.1968504!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.3937008!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: left; "
        Me.Label3.Text = "径間の傾斜に関する定数  Z2"
        Me.Label3.Top = 0.6889764!
        Me.Label3.Width = 2.952756!
        '
        'txtZ2
        '
        Me.txtZ2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtZ2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZ2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtZ2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZ2.Border.RightColor = System.Drawing.Color.Black
        Me.txtZ2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZ2.Border.TopColor = System.Drawing.Color.Black
        Me.txtZ2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtZ2.Height = 0.1968504!
        Me.txtZ2.Left = 3.346457!
        Me.txtZ2.Name = "txtZ2"
        Me.txtZ2.Style = "text-align: right; "
        Me.txtZ2.Text = ""
        Me.txtZ2.Top = 0.6889764!
        Me.txtZ2.Width = 0.984252!
        '
        'Label4
        '
        Me.Label4.Border.BottomColor = System.Drawing.Color.Black
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.LeftColor = System.Drawing.Color.Black
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.RightColor = System.Drawing.Color.Black
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.TopColor = System.Drawing.Color.Black
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Height = 0.1968504!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.527559!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: left; "
        Me.Label4.Text = "(3.3.7)式"
        Me.Label4.Top = 0.6889764!
        Me.Label4.Width = 1.574803!
        '
        'Label5
        '
        Me.Label5.Border.BottomColor = System.Drawing.Color.Black
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Border.LeftColor = System.Drawing.Color.Black
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Border.RightColor = System.Drawing.Color.Black
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Border.TopColor = System.Drawing.Color.Black
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Height = 0.1968504!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.3937008!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: left; "
        Me.Label5.Text = "径間の変化に関する係数  ⊿ℓ/ℓ"
        Me.Label5.Top = 0.984252!
        Me.Label5.Width = 2.952756!
        '
        'txtL6
        '
        Me.txtL6.Border.BottomColor = System.Drawing.Color.Black
        Me.txtL6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL6.Border.LeftColor = System.Drawing.Color.Black
        Me.txtL6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL6.Border.RightColor = System.Drawing.Color.Black
        Me.txtL6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL6.Border.TopColor = System.Drawing.Color.Black
        Me.txtL6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtL6.Height = 0.1968504!
        Me.txtL6.Left = 3.346457!
        Me.txtL6.Name = "txtL6"
        Me.txtL6.Style = "text-align: right; "
        Me.txtL6.Text = ""
        Me.txtL6.Top = 0.984252!
        Me.txtL6.Width = 0.984252!
        '
        'Label6
        '
        Me.Label6.Border.BottomColor = System.Drawing.Color.Black
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Border.LeftColor = System.Drawing.Color.Black
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Border.RightColor = System.Drawing.Color.Black
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Border.TopColor = System.Drawing.Color.Black
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Height = 0.1968504!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.527559!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: left; "
        Me.Label6.Text = "(3.3.69)(3.3.70)式"
        Me.Label6.Top = 0.984252!
        Me.Label6.Width = 1.574803!
        '
        'Label7
        '
        Me.Label7.Border.BottomColor = System.Drawing.Color.Black
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Border.LeftColor = System.Drawing.Color.Black
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Border.RightColor = System.Drawing.Color.Black
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Border.TopColor = System.Drawing.Color.Black
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Height = 0.1968504!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.3937008!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: left; "
        Me.Label7.Text = "支点変位による補正係数  εd"
        Me.Label7.Top = 1.279528!
        Me.Label7.Width = 2.952756!
        '
        'txtEd
        '
        Me.txtEd.Border.BottomColor = System.Drawing.Color.Black
        Me.txtEd.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEd.Border.LeftColor = System.Drawing.Color.Black
        Me.txtEd.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEd.Border.RightColor = System.Drawing.Color.Black
        Me.txtEd.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEd.Border.TopColor = System.Drawing.Color.Black
        Me.txtEd.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEd.Height = 0.1968504!
        Me.txtEd.Left = 3.346457!
        Me.txtEd.Name = "txtEd"
        Me.txtEd.Style = "text-align: right; "
        Me.txtEd.Text = ""
        Me.txtEd.Top = 1.279528!
        Me.txtEd.Width = 0.984252!
        '
        'Label8
        '
        Me.Label8.Border.BottomColor = System.Drawing.Color.Black
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.LeftColor = System.Drawing.Color.Black
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.RightColor = System.Drawing.Color.Black
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.TopColor = System.Drawing.Color.Black
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Height = 0.1968504!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.527559!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: left; "
        Me.Label8.Text = "(3.3.69)(3.3.70)式"
        Me.Label8.Top = 1.279528!
        Me.Label8.Width = 1.574803!
        '
        'Label9
        '
        Me.Label9.Border.BottomColor = System.Drawing.Color.Black
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.LeftColor = System.Drawing.Color.Black
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.RightColor = System.Drawing.Color.Black
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.TopColor = System.Drawing.Color.Black
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Height = 0.1968504!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.3937008!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: left; "
        Me.Label9.Text = "δ"
        Me.Label9.Top = 1.574803!
        Me.Label9.Width = 2.952756!
        '
        'txtDele
        '
        Me.txtDele.Border.BottomColor = System.Drawing.Color.Black
        Me.txtDele.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDele.Border.LeftColor = System.Drawing.Color.Black
        Me.txtDele.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDele.Border.RightColor = System.Drawing.Color.Black
        Me.txtDele.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDele.Border.TopColor = System.Drawing.Color.Black
        Me.txtDele.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtDele.Height = 0.1968504!
        Me.txtDele.Left = 3.346457!
        Me.txtDele.Name = "txtDele"
        Me.txtDele.Style = "text-align: right; "
        Me.txtDele.Text = ""
        Me.txtDele.Top = 1.574803!
        Me.txtDele.Width = 0.984252!
        '
        'Label10
        '
        Me.Label10.Border.BottomColor = System.Drawing.Color.Black
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Border.LeftColor = System.Drawing.Color.Black
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Border.RightColor = System.Drawing.Color.Black
        Me.Label10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Border.TopColor = System.Drawing.Color.Black
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Height = 0.1968504!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.527559!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "text-align: left; "
        Me.Label10.Text = "(3.4.67)式"
        Me.Label10.Top = 1.574803!
        Me.Label10.Width = 1.574803!
        '
        'Label11
        '
        Me.Label11.Border.BottomColor = System.Drawing.Color.Black
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Border.LeftColor = System.Drawing.Color.Black
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Border.RightColor = System.Drawing.Color.Black
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Border.TopColor = System.Drawing.Color.Black
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Height = 0.1968504!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.3937008!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-align: left; "
        Me.Label11.Text = "弾性伸長による補正係数  εe"
        Me.Label11.Top = 1.870079!
        Me.Label11.Width = 2.952756!
        '
        'txtEe
        '
        Me.txtEe.Border.BottomColor = System.Drawing.Color.Black
        Me.txtEe.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEe.Border.LeftColor = System.Drawing.Color.Black
        Me.txtEe.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEe.Border.RightColor = System.Drawing.Color.Black
        Me.txtEe.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEe.Border.TopColor = System.Drawing.Color.Black
        Me.txtEe.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEe.Height = 0.1968504!
        Me.txtEe.Left = 3.346457!
        Me.txtEe.Name = "txtEe"
        Me.txtEe.Style = "text-align: right; "
        Me.txtEe.Text = ""
        Me.txtEe.Top = 1.870079!
        Me.txtEe.Width = 0.984252!
        '
        'Label12
        '
        Me.Label12.Border.BottomColor = System.Drawing.Color.Black
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Border.LeftColor = System.Drawing.Color.Black
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Border.RightColor = System.Drawing.Color.Black
        Me.Label12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Border.TopColor = System.Drawing.Color.Black
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Height = 0.1968504!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 4.527559!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "text-align: left; "
        Me.Label12.Text = "(3.4.67)式"
        Me.Label12.Top = 1.870079!
        Me.Label12.Width = 1.574803!
        '
        'Label13
        '
        Me.Label13.Border.BottomColor = System.Drawing.Color.Black
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Border.LeftColor = System.Drawing.Color.Black
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Border.RightColor = System.Drawing.Color.Black
        Me.Label13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Border.TopColor = System.Drawing.Color.Black
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Height = 0.1968504!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.3937008!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "text-align: left; "
        Me.Label13.Text = "温度変化による補正係数  εt"
        Me.Label13.Top = 2.165354!
        Me.Label13.Width = 2.952756!
        '
        'txtEt
        '
        Me.txtEt.Border.BottomColor = System.Drawing.Color.Black
        Me.txtEt.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEt.Border.LeftColor = System.Drawing.Color.Black
        Me.txtEt.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEt.Border.RightColor = System.Drawing.Color.Black
        Me.txtEt.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEt.Border.TopColor = System.Drawing.Color.Black
        Me.txtEt.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtEt.Height = 0.1968504!
        Me.txtEt.Left = 3.346457!
        Me.txtEt.Name = "txtEt"
        Me.txtEt.Style = "text-align: right; "
        Me.txtEt.Text = ""
        Me.txtEt.Top = 2.165354!
        Me.txtEt.Width = 0.984252!
        '
        'Label14
        '
        Me.Label14.Border.BottomColor = System.Drawing.Color.Black
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Border.LeftColor = System.Drawing.Color.Black
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Border.RightColor = System.Drawing.Color.Black
        Me.Label14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Border.TopColor = System.Drawing.Color.Black
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Height = 0.1968504!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 4.527559!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "text-align: left; "
        Me.Label14.Text = "(3.4.64)式"
        Me.Label14.Top = 2.165354!
        Me.Label14.Width = 1.574803!
        '
        'Label15
        '
        Me.Label15.Border.BottomColor = System.Drawing.Color.Black
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.LeftColor = System.Drawing.Color.Black
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.RightColor = System.Drawing.Color.Black
        Me.Label15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.TopColor = System.Drawing.Color.Black
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Height = 0.1968504!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.3937008!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: left; "
        Me.Label15.Text = "合成補正係数  ε0"
        Me.Label15.Top = 2.46063!
        Me.Label15.Width = 2.952756!
        '
        'txtE0
        '
        Me.txtE0.Border.BottomColor = System.Drawing.Color.Black
        Me.txtE0.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE0.Border.LeftColor = System.Drawing.Color.Black
        Me.txtE0.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE0.Border.RightColor = System.Drawing.Color.Black
        Me.txtE0.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE0.Border.TopColor = System.Drawing.Color.Black
        Me.txtE0.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtE0.Height = 0.1968504!
        Me.txtE0.Left = 3.346457!
        Me.txtE0.Name = "txtE0"
        Me.txtE0.Style = "text-align: right; "
        Me.txtE0.Text = ""
        Me.txtE0.Top = 2.46063!
        Me.txtE0.Width = 0.984252!
        '
        'Label16
        '
        Me.Label16.Border.BottomColor = System.Drawing.Color.Black
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.LeftColor = System.Drawing.Color.Black
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.RightColor = System.Drawing.Color.Black
        Me.Label16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.TopColor = System.Drawing.Color.Black
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Height = 0.1968504!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.527559!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "text-align: left; "
        Me.Label16.Text = "(3.4.66)式"
        Me.Label16.Top = 2.46063!
        Me.Label16.Width = 1.574803!
        '
        'Wire_3_9_SI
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
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Bl" & _
                    "ack; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; font-size: 9pt; text-align: cen" & _
                    "ter; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ddo-char-set: 128; ", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZ2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtL6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDele, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtE0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    ''' <summary>
    ''' NewPage.After in InitializeComponent puts a page break after this section's output.
    ''' </summary>
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtZ2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtL6 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtEd As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtDele As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtEe As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtEt As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtE0 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
End Class
