Public Class Wire_3_10_TALNENIX
    Inherits junkan.Base_WireTALNENIX

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' One line per clearance point, with the figures RikakuResult's grid shows, and OK where the
    ''' clearance C1 is not negative, else NG, as RikakuNotOK judges it.
    ''' </summary>
    Private Sub Wire_3_10_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        For i As Integer = 0 To MyData.Rikaku.Rows.Count - 1
            txtNo.Text &= Format(MyData.Rikaku(i).No, "0") & vbCrLf
            txtLS.Text &= Format(MyData.Rikaku(i).LS, "0.0") & vbCrLf
            txtHS1.Text &= Format(MyData.Rikaku(i).HS1, "0.0") & vbCrLf
            txtHS2.Text &= Format(MyData.Rikaku(i).HS2, "0.0") & vbCrLf
            With MyData.RikakuKeka(i)
                txtK2.Text &= Format(.K2, "0.00") & vbCrLf
                txtFx2.Text &= Format(.Fx2, "0.00") & vbCrLf
                txtFF2.Text &= Format(.FF2, "0.00") & vbCrLf
                txtFF3.Text &= Format(.FF3, "0.00") & vbCrLf
                txtC1.Text &= Format(.C1, "0.00") & vbCrLf
                If .C1 < 0 Then
                    txtHantei.Text &= "NG" & vbCrLf
                Else
                    txtHantei.Text &= "OK" & vbCrLf
                End If
            End With
        Next
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.txtNo = New DataDynamics.ActiveReports.TextBox
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.txtLS = New DataDynamics.ActiveReports.TextBox
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.txtHS1 = New DataDynamics.ActiveReports.TextBox
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.txtHS2 = New DataDynamics.ActiveReports.TextBox
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.txtK2 = New DataDynamics.ActiveReports.TextBox
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.txtFx2 = New DataDynamics.ActiveReports.TextBox
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.txtFF2 = New DataDynamics.ActiveReports.TextBox
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.txtFF3 = New DataDynamics.ActiveReports.TextBox
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.txtC1 = New DataDynamics.ActiveReports.TextBox
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.txtHantei = New DataDynamics.ActiveReports.TextBox
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHS2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtK2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFF2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFF3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHantei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label1, Me.Label2, Me.txtNo, Me.Label3, Me.txtLS, Me.Label4, Me.txtHS1, Me.Label5, Me.txtHS2, Me.Label6, Me.txtK2, Me.Label7, Me.txtFx2, Me.Label8, Me.txtFF2, Me.Label9, Me.txtFF3, Me.Label10, Me.txtC1, Me.Label11, Me.txtHantei})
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
        Me.Label1.Left = 0.1968504!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: left; "
        Me.Label1.Text = "b)障害物との離隔検討結果"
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
        Me.Label2.Height = 0.3937008!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1968504!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "text-align: center; "
        Me.Label2.Text = "検討径間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "No"
        Me.Label2.Top = 0.2952756!
        Me.Label2.Width = 0.5905512!
        '
        'txtNo
        '
        Me.txtNo.Border.BottomColor = System.Drawing.Color.Black
        Me.txtNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNo.Border.LeftColor = System.Drawing.Color.Black
        Me.txtNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNo.Border.RightColor = System.Drawing.Color.Black
        Me.txtNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNo.Border.TopColor = System.Drawing.Color.Black
        Me.txtNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtNo.Height = 1.181102!
        Me.txtNo.Left = 0.1968504!
        Me.txtNo.Name = "txtNo"
        Me.txtNo.Style = "text-align: center; vertical-align: top; "
        Me.txtNo.Text = ""
        Me.txtNo.Top = 0.7874016!
        Me.txtNo.Width = 0.5905512!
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
        Me.Label3.Height = 0.3937008!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7874016!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "text-align: center; "
        Me.Label3.Text = "ℓ1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label3.Top = 0.2952756!
        Me.Label3.Width = 0.6299213!
        '
        'txtLS
        '
        Me.txtLS.Border.BottomColor = System.Drawing.Color.Black
        Me.txtLS.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLS.Border.LeftColor = System.Drawing.Color.Black
        Me.txtLS.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLS.Border.RightColor = System.Drawing.Color.Black
        Me.txtLS.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLS.Border.TopColor = System.Drawing.Color.Black
        Me.txtLS.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtLS.Height = 1.181102!
        Me.txtLS.Left = 0.7874016!
        Me.txtLS.Name = "txtLS"
        Me.txtLS.Style = "text-align: right; vertical-align: top; "
        Me.txtLS.Text = ""
        Me.txtLS.Top = 0.7874016!
        Me.txtLS.Width = 0.5314961!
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
        Me.Label4.Height = 0.3937008!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.417323!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "text-align: center; "
        Me.Label4.Text = "h1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label4.Top = 0.2952756!
        Me.Label4.Width = 0.6299213!
        '
        'txtHS1
        '
        Me.txtHS1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHS1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHS1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS1.Border.RightColor = System.Drawing.Color.Black
        Me.txtHS1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS1.Border.TopColor = System.Drawing.Color.Black
        Me.txtHS1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS1.Height = 1.181102!
        Me.txtHS1.Left = 1.417323!
        Me.txtHS1.Name = "txtHS1"
        Me.txtHS1.Style = "text-align: right; vertical-align: top; "
        Me.txtHS1.Text = ""
        Me.txtHS1.Top = 0.7874016!
        Me.txtHS1.Width = 0.5314961!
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
        Me.Label5.Height = 0.3937008!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.047244!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "text-align: center; "
        Me.Label5.Text = "h2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(m)"
        Me.Label5.Top = 0.2952756!
        Me.Label5.Width = 0.6299213!
        '
        'txtHS2
        '
        Me.txtHS2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHS2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHS2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS2.Border.RightColor = System.Drawing.Color.Black
        Me.txtHS2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS2.Border.TopColor = System.Drawing.Color.Black
        Me.txtHS2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHS2.Height = 1.181102!
        Me.txtHS2.Left = 2.047244!
        Me.txtHS2.Name = "txtHS2"
        Me.txtHS2.Style = "text-align: right; vertical-align: top; "
        Me.txtHS2.Text = ""
        Me.txtHS2.Top = 0.7874016!
        Me.txtHS2.Width = 0.5314961!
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
        Me.Label6.Height = 0.3937008!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 2.677166!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "text-align: center; "
        Me.Label6.Text = "距離係数" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "K2"
        Me.Label6.Top = 0.2952756!
        Me.Label6.Width = 0.6692914!
        '
        'txtK2
        '
        Me.txtK2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtK2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtK2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtK2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtK2.Border.RightColor = System.Drawing.Color.Black
        Me.txtK2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtK2.Border.TopColor = System.Drawing.Color.Black
        Me.txtK2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtK2.Height = 1.181102!
        Me.txtK2.Left = 2.677166!
        Me.txtK2.Name = "txtK2"
        Me.txtK2.Style = "text-align: right; vertical-align: top; "
        Me.txtK2.Text = ""
        Me.txtK2.Top = 0.7874016!
        Me.txtK2.Width = 0.5708662!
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
        Me.Label7.Height = 0.3937008!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.346457!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "text-align: center; "
        Me.Label7.Text = "無負荷弛度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fx2(m)"
        Me.Label7.Top = 0.2952756!
        Me.Label7.Width = 0.7480315!
        '
        'txtFx2
        '
        Me.txtFx2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFx2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFx2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFx2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFx2.Border.RightColor = System.Drawing.Color.Black
        Me.txtFx2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFx2.Border.TopColor = System.Drawing.Color.Black
        Me.txtFx2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFx2.Height = 1.181102!
        Me.txtFx2.Left = 3.346457!
        Me.txtFx2.Name = "txtFx2"
        Me.txtFx2.Style = "text-align: right; vertical-align: top; "
        Me.txtFx2.Text = ""
        Me.txtFx2.Top = 0.7874016!
        Me.txtFx2.Width = 0.6496063!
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
        Me.Label8.Height = 0.3937008!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.094488!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "text-align: center; "
        Me.Label8.Text = "積荷弛度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FF2(m)"
        Me.Label8.Top = 0.2952756!
        Me.Label8.Width = 0.7480315!
        '
        'txtFF2
        '
        Me.txtFF2.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFF2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF2.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFF2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF2.Border.RightColor = System.Drawing.Color.Black
        Me.txtFF2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF2.Border.TopColor = System.Drawing.Color.Black
        Me.txtFF2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF2.Height = 1.181102!
        Me.txtFF2.Left = 4.094488!
        Me.txtFF2.Name = "txtFF2"
        Me.txtFF2.Style = "text-align: right; vertical-align: top; "
        Me.txtFF2.Text = ""
        Me.txtFF2.Top = 0.7874016!
        Me.txtFF2.Width = 0.6496063!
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
        Me.Label9.Height = 0.3937008!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.84252!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "text-align: center; "
        Me.Label9.Text = "補正弛度" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FF3(m)"
        Me.Label9.Top = 0.2952756!
        Me.Label9.Width = 0.7480315!
        '
        'txtFF3
        '
        Me.txtFF3.Border.BottomColor = System.Drawing.Color.Black
        Me.txtFF3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF3.Border.LeftColor = System.Drawing.Color.Black
        Me.txtFF3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF3.Border.RightColor = System.Drawing.Color.Black
        Me.txtFF3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF3.Border.TopColor = System.Drawing.Color.Black
        Me.txtFF3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtFF3.Height = 1.181102!
        Me.txtFF3.Left = 4.84252!
        Me.txtFF3.Name = "txtFF3"
        Me.txtFF3.Style = "text-align: right; vertical-align: top; "
        Me.txtFF3.Text = ""
        Me.txtFF3.Top = 0.7874016!
        Me.txtFF3.Width = 0.6496063!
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
        Me.Label10.Height = 0.3937008!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.590551!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "text-align: center; "
        Me.Label10.Text = "離隔距離" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "C1(m)"
        Me.Label10.Top = 0.2952756!
        Me.Label10.Width = 0.7480315!
        '
        'txtC1
        '
        Me.txtC1.Border.BottomColor = System.Drawing.Color.Black
        Me.txtC1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC1.Border.LeftColor = System.Drawing.Color.Black
        Me.txtC1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC1.Border.RightColor = System.Drawing.Color.Black
        Me.txtC1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC1.Border.TopColor = System.Drawing.Color.Black
        Me.txtC1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtC1.Height = 1.181102!
        Me.txtC1.Left = 5.590551!
        Me.txtC1.Name = "txtC1"
        Me.txtC1.Style = "text-align: right; vertical-align: top; "
        Me.txtC1.Text = ""
        Me.txtC1.Top = 0.7874016!
        Me.txtC1.Width = 0.6496063!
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
        Me.Label11.Height = 0.3937008!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 6.338583!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "text-align: center; "
        Me.Label11.Text = "判定"
        Me.Label11.Top = 0.2952756!
        Me.Label11.Width = 0.4724409!
        '
        'txtHantei
        '
        Me.txtHantei.Border.BottomColor = System.Drawing.Color.Black
        Me.txtHantei.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHantei.Border.LeftColor = System.Drawing.Color.Black
        Me.txtHantei.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHantei.Border.RightColor = System.Drawing.Color.Black
        Me.txtHantei.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHantei.Border.TopColor = System.Drawing.Color.Black
        Me.txtHantei.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.txtHantei.Height = 1.181102!
        Me.txtHantei.Left = 6.338583!
        Me.txtHantei.Name = "txtHantei"
        Me.txtHantei.Style = "text-align: center; vertical-align: top; "
        Me.txtHantei.Text = ""
        Me.txtHantei.Top = 0.7874016!
        Me.txtHantei.Width = 0.4724409!
        '
        'Wire_3_10_TALNENIX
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
        CType(Me.txtNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHS2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtK2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFF2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFF3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHantei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtLS As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtHS1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtHS2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtK2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtFx2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtFF2 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtFF3 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtC1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents txtHantei As DataDynamics.ActiveReports.TextBox
End Class
