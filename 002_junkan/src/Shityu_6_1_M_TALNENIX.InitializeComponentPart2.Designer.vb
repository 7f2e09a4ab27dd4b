Partial Public Class Shityu_6_1_M_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label2
        '
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).DataField = "L2"
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label2.HyperLink = Nothing
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Left = 3.28084!
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Name = "Label2"
        Me.Label2.Style = "text-align: center; "
        Me.Label2.Text = "000.0"
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Top = 1.620603!
        CType(Me.Label2, DataDynamics.ActiveReports.ARControl).Width = 1.711522!
        '
        'Label9
        '
        CType(Me.Label9, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label9.HyperLink = Nothing
        CType(Me.Label9, DataDynamics.ActiveReports.ARControl).Left = 0.5249345!
        CType(Me.Label9, DataDynamics.ActiveReports.ARControl).Name = "Label9"
        Me.Label9.Style = "text-align: left; "
        Me.Label9.Text = "q2  ="
        CType(Me.Label9, DataDynamics.ActiveReports.ARControl).Top = 2.18517!
        CType(Me.Label9, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label10
        '
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label10.HyperLink = Nothing
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Name = "Label10"
        Me.Label10.Style = "text-align: center; "
        Me.Label10.Text = "搬器間隔"
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Top = 2.18517!
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Width = 0.5905511!
        '
        'Label11
        '
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label11.HyperLink = Nothing
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Name = "Label11"
        Me.Label11.Style = "text-align: center; "
        Me.Label11.Text = "斜距離"
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Top = 2.382022!
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Width = 0.5905511!
        '
        'Line2
        '
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Name = "Line2"
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Top = 2.382021!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Width = 0.590551!
        Me.Line2.X1 = 0.984252!
        Me.Line2.X2 = 1.574803!
        Me.Line2.Y1 = 2.382021!
        Me.Line2.Y2 = 2.382021!
        '
        'Label12
        '
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label12.HyperLink = Nothing
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Left = 1.574803!
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Name = "Label12"
        Me.Label12.Style = "text-align: left; "
        Me.Label12.Text = "  ="
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Top = 2.18517!
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label13
        '
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label13.HyperLink = Nothing
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Left = 0.5249345!
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Name = "Label13"
        Me.Label13.Style = "text-align: left; "
        Me.Label13.Text = "搬器荷重数は表1.1より"
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Top = 2.756322!
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        '
        'Line3
        '
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Left = 3.28084!
        Me.Line3.LineWeight = 1.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Name = "Line3"
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Top = 1.817454!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Width = 1.71916!
        Me.Line3.X1 = 3.28084!
        Me.Line3.X2 = 5.0!
        Me.Line3.Y1 = 1.817454!
        Me.Line3.Y2 = 1.817454!
        '
        'Label41
        '
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).DataField = "SSW"
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Left = 3.581856!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Name = "Label41"
        Me.Label41.Style = "text-align: center; "
        Me.Label41.Text = "000.0"
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label44
        '
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).DataField = "SHW"
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label44.HyperLink = Nothing
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Left = 4.324474!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Name = "Label44"
        Me.Label44.Style = "text-align: center; "
        Me.Label44.Text = "0000.0"
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label85
        '
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label85.HyperLink = Nothing
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Left = 4.103673!
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Name = "Label85"
        Me.Label85.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label85.Text = "2"
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Label15
        '
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label15.HyperLink = Nothing
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Left = 4.846292!
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Name = "Label15"
        Me.Label15.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label15.Text = "2"
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Label137
        '
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label137.HyperLink = Nothing
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Name = "Label137"
        Me.Label137.Style = "text-align: left; "
        Me.Label137.Text = "表 1.1"
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Top = 3.20834!
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Width = 0.5905513!
        '
        'Label105
        '
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label105.HyperLink = Nothing
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Name = "Label105"
        Me.Label105.Style = ""
        Me.Label105.Text = "搬器間隔係数  q"
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Top = 3.40519!
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label120
        '
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label120.HyperLink = Nothing
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Name = "Label120"
        Me.Label120.Style = ""
        Me.Label120.Text = "搬器荷重数  i"
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Top = 3.40519!
        CType(Me.Label120, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label121
        '
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label121.HyperLink = Nothing
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Name = "Label121"
        Me.Label121.Style = ""
        Me.Label121.Text = "1"
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Top = 3.667657!
        CType(Me.Label121, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label122
        '
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label122.HyperLink = Nothing
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Name = "Label122"
        Me.Label122.Style = ""
        Me.Label122.Text = "2"
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Top = 3.930125!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label123
        '
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label123.HyperLink = Nothing
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Name = "Label123"
        Me.Label123.Style = ""
        Me.Label123.Text = "3"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Top = 4.192592!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label127
        '
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label127.HyperLink = Nothing
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Name = "Label127"
        Me.Label127.Style = ""
        Me.Label127.Text = "4"
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Top = 4.455058!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label128
        '
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label128.HyperLink = Nothing
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Name = "Label128"
        Me.Label128.Style = ""
        Me.Label128.Text = "5"
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Top = 4.717527!
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label129
        '
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label129.HyperLink = Nothing
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Left = 2.230971!
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Name = "Label129"
        Me.Label129.Style = ""
        Me.Label129.Text = "6"
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Top = 4.979995!
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label131
        '
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label131.HyperLink = Nothing
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Name = "Label131"
        Me.Label131.Style = "text-align: left; "
        Me.Label131.Text = "　　　　　　> 0.72"
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Top = 3.667657!
        CType(Me.Label131, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label132
        '
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label132.HyperLink = Nothing
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Name = "Label132"
        Me.Label132.Style = "text-align: center; "
        Me.Label132.Text = "0.41 ～ 0.72"
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Top = 3.930125!
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label133
        '
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label133.HyperLink = Nothing
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Name = "Label133"
        Me.Label133.Style = "text-align: center; "
        Me.Label133.Text = "0.29 ～ 0.41"
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Top = 4.192592!
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label134
        '
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label134.HyperLink = Nothing
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Name = "Label134"
        Me.Label134.Style = "text-align: center; "
        Me.Label134.Text = "0.22 ～ 0.29"
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Top = 4.455058!
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label135
        '
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label135.HyperLink = Nothing
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Name = "Label135"
        Me.Label135.Style = "text-align: center; "
        Me.Label135.Text = "0.18 ～ 0.22"
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Top = 4.717527!
        CType(Me.Label135, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label136
        '
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label136.HyperLink = Nothing
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Left = 0.6561679!
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Name = "Label136"
        Me.Label136.Style = "text-align: center; "
        Me.Label136.Text = "0.15 ～ 0.18"
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Top = 4.979995!
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        '
        'Label16
        '
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Left = 4.044291!
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Name = "Label16"
        Me.Label16.Style = "text-align: center; "
        Me.Label16.Text = ") +("
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Width = 0.2906004!
        '
        'Label280
        '
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label280.HyperLink = Nothing
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Left = 3.412073!
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Name = "Label280"
        Me.Label280.Style = "text-align: left; "
        Me.Label280.Text = "(("
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label280, DataDynamics.ActiveReports.ARControl).Width = 0.1624835!
        '
        'Label17
        '
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Left = 4.786909!
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Name = "Label17"
        Me.Label17.Style = "text-align: left; "
        Me.Label17.Text = ") )"
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Top = 1.883071!
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Width = 0.2249834!
        '
        'Label18
        '
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label18.HyperLink = Nothing
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Left = 5.02231!
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Name = "Label18"
        Me.Label18.Style = "text-align: left; "
        Me.Label18.Text = "  ="
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Top = 1.620603!
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label19
        '
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).DataField = "QI1"
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label19.HyperLink = Nothing
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Left = 5.350394!
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Name = "Label19"
        Me.Label19.Style = "text-align: left; "
        Me.Label19.Text = "0.000"
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Top = 1.620603!
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Width = 0.4593174!
        '
        'Label20
        '
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).DataField = "L2"
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label20.HyperLink = Nothing
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Left = 3.28084!
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Name = "Label20"
        Me.Label20.Style = "text-align: center; "
        Me.Label20.Text = "000.0"
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Top = 2.165354!
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Width = 1.711522!
        '
        'Label21
        '
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).DataField = "SSO"
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Left = 3.581856!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Name = "Label21"
        Me.Label21.Style = "text-align: center; "
        Me.Label21.Text = "000.0"
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label22
        '
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).DataField = "SHO"
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label22.HyperLink = Nothing
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Left = 4.324474!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Name = "Label22"
        Me.Label22.Style = "text-align: center; "
        Me.Label22.Text = "0000.0"
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label23
        '
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label23.HyperLink = Nothing
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Left = 4.103673!
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Name = "Label23"
        Me.Label23.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label23.Text = "2"
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Label25
        '
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label25.HyperLink = Nothing
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Left = 4.866592!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Name = "Label25"
        Me.Label25.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label25.Text = "2"
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Label26
        '
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label26.HyperLink = Nothing
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Left = 4.044291!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Name = "Label26"
        Me.Label26.Style = "text-align: center; "
        Me.Label26.Text = ") +("
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Width = 0.2906004!
        '
        'Label27
        '
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Left = 3.412073!
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Name = "Label27"
        Me.Label27.Style = "text-align: left; "
        Me.Label27.Text = "(("
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Width = 0.1624835!
        '
        'Label28
        '
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.[None]
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label28.HyperLink = Nothing
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Left = 4.786909!
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Name = "Label28"
        Me.Label28.Style = "text-align: left; "
        Me.Label28.Text = ") )"
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Top = 2.427821!
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Width = 0.2249834!
    End Sub
End Class
