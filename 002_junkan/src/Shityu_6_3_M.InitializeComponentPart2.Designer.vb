Partial Public Class Shityu_6_3_M
    Inherits junkan.Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label63
        '
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label63.HyperLink = Nothing
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Left = 2.821522!
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Name = "Label63"
        Me.Label63.Style = "text-align: center; "
        Me.Label63.Text = "+"
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Top = 0.5905512!
        CType(Me.Label63, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
        '
        'Label29
        '
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label29.HyperLink = Nothing
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Left = 4.658792!
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Name = "Label29"
        Me.Label29.Style = "text-align: left; "
        Me.Label29.Text = "  ="
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Top = 0.5905512!
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Width = 0.3280838!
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
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).DataField = "SSIGH"
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label10.HyperLink = Nothing
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Left = 4.986876!
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Name = "Label10"
        Me.Label10.Style = "text-align: left; "
        Me.Label10.Text = "000000.00"
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Top = 0.5905512!
        CType(Me.Label10, DataDynamics.ActiveReports.ARControl).Width = 0.656168!
        '
        'Label84
        '
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).DataField = "Ds"
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label84.HyperLink = Nothing
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Name = "Label84"
        Me.Label84.Style = "text-align: center; "
        Me.Label84.Text = "000.0"
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label84, DataDynamics.ActiveReports.ARControl).Width = 0.3937008!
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
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).DataField = "Df"
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label11.HyperLink = Nothing
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Left = 2.099737!
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Name = "Label11"
        Me.Label11.Style = "text-align: center; "
        Me.Label11.Text = "000.0"
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label11, DataDynamics.ActiveReports.ARControl).Width = 0.3937008!
        '
        'Label86
        '
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).DataField = "De"
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label86.HyperLink = Nothing
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Name = "Label86"
        Me.Label86.Style = "text-align: center; "
        Me.Label86.Text = "000.0"
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Width = 0.3937008!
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
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label12.HyperLink = Nothing
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Name = "Label12"
        Me.Label12.Style = "text-align: center; "
        Me.Label12.Text = "+"
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label12, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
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
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label13.HyperLink = Nothing
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Left = 2.493438!
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Name = "Label13"
        Me.Label13.Style = "text-align: left; "
        Me.Label13.Text = "+ 2 ×"
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label14
        '
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label14.HyperLink = Nothing
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Left = 3.346457!
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Name = "Label14"
        Me.Label14.Style = "text-align: left; "
        Me.Label14.Text = ") × 10"
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Width = 0.5249345!
        '
        'Label82
        '
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label82.HyperLink = Nothing
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Left = 3.805774!
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label82.Text = "-3"
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label82, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label16
        '
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Left = 3.937008!
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Name = "Label16"
        Me.Label16.Style = "text-align: left; "
        Me.Label16.Text = "  ="
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Width = 0.3280839!
        '
        'Label17
        '
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).DataField = "SSIGW"
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Left = 4.265092!
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Name = "Label17"
        Me.Label17.Style = "text-align: left; "
        Me.Label17.Text = "000.000"
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Width = 0.5249342!
        '
        'Label18
        '
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label18.HyperLink = Nothing
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Left = 4.855643!
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Name = "Label18"
        Me.Label18.Style = "text-align: left; "
        Me.Label18.Text = "(kN/m)"
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Top = 1.115486!
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Width = 0.6561679!
        '
        'Label20
        '
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label20.HyperLink = Nothing
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Name = "Label20"
        Me.Label20.Style = "text-align: left; "
        Me.Label20.Text = "( Pw  =  0.199 )"
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Top = 1.377953!
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Width = 1.968504!
        '
        'Label21
        '
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Left = 1.678969!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Name = "Label21"
        Me.Label21.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label21.Text = "("
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label22
        '
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label22.HyperLink = Nothing
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Left = 2.072671!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Name = "Label22"
        Me.Label22.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label22.Text = "）"
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label23
        '
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label23.HyperLink = Nothing
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Left = 1.810203!
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Name = "Label23"
        Me.Label23.Style = "text-align: center; "
        Me.Label23.Text = "2"
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Top = 1.83727!
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label24
        '
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label24.HyperLink = Nothing
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Left = 1.810203!
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Name = "Label24"
        Me.Label24.Style = "text-align: center; "
        Me.Label24.Text = "θ"
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Line1
        '
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Left = 1.810204!
        Me.Line1.LineWeight = 1.0!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Name = "Line1"
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Top = 1.83727!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Width = 0.2624669!
        Me.Line1.X1 = 1.810204!
        Me.Line1.X2 = 2.072671!
        Me.Line1.Y1 = 1.83727!
        Me.Line1.Y2 = 1.83727!
        '
        'Label25
        '
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label25.HyperLink = Nothing
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Left = 2.203904!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Name = "Label25"
        Me.Label25.Style = "text-align: center; "
        Me.Label25.Text = "+"
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
        '
        'Label26
        '
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label26.HyperLink = Nothing
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Left = 2.400754!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Name = "Label26"
        Me.Label26.Style = "text-align: center; "
        Me.Label26.Text = "2"
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Top = 1.83727!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Width = 0.7874015!
        '
        'Label27
        '
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Left = 2.400754!
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Name = "Label27"
        Me.Label27.Style = "text-align: center; "
        Me.Label27.Text = "S  + S"
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Width = 0.7874015!
        '
        'Label28
        '
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label28.HyperLink = Nothing
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Left = 2.991305!
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Name = "Label28"
        Me.Label28.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label28.Text = "2"
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Width = 0.06561681!
        '
        'Label30
        '
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label30.HyperLink = Nothing
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Left = 2.663221!
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Name = "Label30"
        Me.Label30.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom;" & _
            " "
        Me.Label30.Text = "1"
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Width = 0.06561681!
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
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Left = 2.400755!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Name = "Line2"
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Top = 1.83727!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Width = 0.7874!
        Me.Line2.X1 = 2.400755!
        Me.Line2.X2 = 3.188155!
        Me.Line2.Y1 = 1.83727!
        Me.Line2.Y2 = 1.83727!
        '
        'Label31
        '
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label31.HyperLink = Nothing
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Left = 3.188155!
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Name = "Label31"
        Me.Label31.Style = "text-align: left; "
        Me.Label31.Text = "× ∑Ww"
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Width = 0.5249345!
        '
        'Label32
        '
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label32.HyperLink = Nothing
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Name = "Label32"
        Me.Label32.Style = "text-align: left; "
        Me.Label32.Text = "      = "
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Width = 0.5634844!
        '
        'Label33
        '
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).DataField = "SSIGH"
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label33.HyperLink = Nothing
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Left = 1.215269!
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Name = "Label33"
        Me.Label33.Style = "text-align: center; "
        Me.Label33.Text = "0000.00"
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Width = 0.6561679!
        '
        'Label34
        '
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label34.HyperLink = Nothing
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Left = 0.9571851!
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Name = "Label34"
        Me.Label34.Style = "text-align: left; "
        Me.Label34.Text = "2 ×"
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label35
        '
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label35.HyperLink = Nothing
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Left = 1.801436!
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Name = "Label35"
        Me.Label35.Style = "text-align: left; "
        Me.Label35.Text = "× sin"
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label36
        '
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label36.HyperLink = Nothing
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Left = 2.195137!
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Name = "Label36"
        Me.Label36.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label36.Text = "("
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label37
        '
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Left = 2.326371!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Name = "Label37"
        Me.Label37.Style = "text-align: center; "
        Me.Label37.Text = "2"
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Top = 2.296588!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label38
        '
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).DataField = "SSITA"
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Left = 2.326371!
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Name = "Label38"
        Me.Label38.Style = "text-align: center; "
        Me.Label38.Text = "00"
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label39
        '
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Left = 2.720071!
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Name = "Label39"
        Me.Label39.Style = "text-align: center; "
        Me.Label39.Text = "+"
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
        '
        'Line3
        '
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Left = 2.326372!
        Me.Line3.LineWeight = 1.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Name = "Line3"
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Top = 2.296588!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Width = 0.2624669!
        Me.Line3.X1 = 2.326372!
        Me.Line3.X2 = 2.588839!
        Me.Line3.Y1 = 2.296588!
        Me.Line3.Y2 = 2.296588!
        '
        'Label40
        '
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Left = 2.588838!
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Name = "Label40"
        Me.Label40.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label40.Text = "）"
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label41
        '
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Left = 2.916922!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Name = "Label41"
        Me.Label41.Style = "text-align: center; "
        Me.Label41.Text = "2"
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Top = 2.296588!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Width = 0.9842518!
        '
        'Label42
        '
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).DataField = "SSO"
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label42.HyperLink = Nothing
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Left = 3.507474!
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Name = "Label42"
        Me.Label42.Style = "text-align: left; "
        Me.Label42.Text = "000.0"
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label43
        '
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).DataField = "SSW"
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label43.HyperLink = Nothing
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Left = 2.916922!
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Name = "Label43"
        Me.Label43.Style = "text-align: right; "
        Me.Label43.Text = "000.0"
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label44
        '
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label44.HyperLink = Nothing
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Left = 3.310623!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Name = "Label44"
        Me.Label44.Style = "text-align: center; "
        Me.Label44.Text = "+"
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
        '
        'Label45
        '
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label45.HyperLink = Nothing
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Left = 3.901174!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Name = "Label45"
        Me.Label45.Style = "text-align: center; "
        Me.Label45.Text = "×"
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Top = 2.099737!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
    End Sub
End Class
