Partial Public Class Shityu_6_2_M
    Inherits junkan.Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label19
        '
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).DataField = "SVF2"
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label19.HyperLink = Nothing
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Left = 2.624672!
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Name = "Label19"
        Me.Label19.Style = "text-align: center; "
        Me.Label19.Text = "0000.00"
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Top = 5.306895!
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Width = 0.5249346!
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
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).DataField = "SVF1"
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label20.HyperLink = Nothing
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Name = "Label20"
        Me.Label20.Style = "text-align: center; "
        Me.Label20.Text = "0000.00"
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Top = 5.306895!
        CType(Me.Label20, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Left = 2.427821!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Name = "Label21"
        Me.Label21.Style = "text-align: center; "
        Me.Label21.Text = "+"
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Top = 5.306895!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
        '
        'Label127
        '
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label127.HyperLink = Nothing
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Left = 3.149606!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Name = "Label127"
        Me.Label127.Style = "text-align: left; "
        Me.Label127.Text = "  ="
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Top = 5.306895!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Width = 0.3280841!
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
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).DataField = "SVF"
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label22.HyperLink = Nothing
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Left = 3.47769!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Name = "Label22"
        Me.Label22.Style = "text-align: left; "
        Me.Label22.Text = "00000.00"
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Top = 5.306895!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Width = 0.5905513!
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
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label23.HyperLink = Nothing
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Left = 4.068242!
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Name = "Label23"
        Me.Label23.Style = "text-align: left; "
        Me.Label23.Text = "(kN)"
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Top = 5.306895!
        CType(Me.Label23, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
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
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Left = 0.2624672!
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Name = "Label24"
        Me.Label24.Style = "text-align: left; "
        Me.Label24.Text = "b)暴風時の荷重"
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Top = 5.634979!
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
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
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label25.HyperLink = Nothing
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Left = 3.805774!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Name = "Label25"
        Me.Label25.Style = "text-align: left; "
        Me.Label25.Text = "）"
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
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
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Name = "Label26"
        Me.Label26.Style = "text-align: left; "
        Me.Label26.Text = "主索分"
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Top = 5.897446!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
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
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Name = "Label27"
        Me.Label27.Style = "text-align: left; "
        Me.Label27.Text = "Vsb  ="
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label27, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Name = "Label28"
        Me.Label28.Style = "text-align: center; "
        Me.Label28.Text = "2"
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Top = 6.356763!
        CType(Me.Label28, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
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
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label29.HyperLink = Nothing
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Name = "Label29"
        Me.Label29.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label29.Text = "1"
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label29, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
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
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label30.HyperLink = Nothing
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Left = 1.64042!
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Name = "Label30"
        Me.Label30.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label30.Text = "2"
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label30, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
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
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Left = 2.887139!
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Name = "Label31"
        Me.Label31.Style = "text-align: center; "
        Me.Label31.Text = "+"
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label31, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label101
        '
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label101.HyperLink = Nothing
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Left = 3.937008!
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label101.Text = "）"
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label95
        '
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Height = 0.3937006!
        Me.Label95.HyperLink = Nothing
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Left = 3.083989!
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label95.Text = "("
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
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
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label32.HyperLink = Nothing
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Left = 3.215223!
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Name = "Label32"
        Me.Label32.Style = "text-align: left; "
        Me.Label32.Text = " S"
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Top = 6.356763!
        CType(Me.Label32, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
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
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label33.HyperLink = Nothing
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Left = 3.215223!
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Name = "Label33"
        Me.Label33.Style = "text-align: left; "
        Me.Label33.Text = " h"
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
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
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label34.HyperLink = Nothing
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Name = "Label34"
        Me.Label34.Style = "text-align: left; "
        Me.Label34.Text = " h"
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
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
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label35.HyperLink = Nothing
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Name = "Label35"
        Me.Label35.Style = "text-align: left; "
        Me.Label35.Text = " S"
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Top = 6.356763!
        CType(Me.Label35, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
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
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Left = 3.47769!
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Name = "Label36"
        Me.Label36.Style = "text-align: center; "
        Me.Label36.Text = "+"
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label36, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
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
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Left = 3.346457!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Name = "Label37"
        Me.Label37.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label37.Text = "1"
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Top = 6.356763!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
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
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Left = 3.805774!
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Name = "Label38"
        Me.Label38.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label38.Text = "2"
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Top = 6.356763!
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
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
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Left = 3.346457!
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Name = "Label39"
        Me.Label39.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label39.Text = "1"
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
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
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Left = 3.805774!
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Name = "Label40"
        Me.Label40.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label40.Text = "2"
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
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
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label41.HyperLink = Nothing
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Name = "Label41"
        Me.Label41.Style = "text-align: center; "
        Me.Label41.Text = "( S  + S  ) ・ ( Ws' + We' )"
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label41, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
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
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Name = "Line2"
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Top = 6.356764!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        Me.Line2.X1 = 1.049869!
        Me.Line2.X2 = 2.887139!
        Me.Line2.Y1 = 6.356764!
        Me.Line2.Y2 = 6.356764!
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
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Left = 3.215223!
        Me.Line3.LineWeight = 1.0!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Name = "Line3"
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Top = 6.356764!
        CType(Me.Line3, DataDynamics.ActiveReports.ARControl).Width = 0.2624669!
        Me.Line3.X1 = 3.215223!
        Me.Line3.X2 = 3.47769!
        Me.Line3.Y1 = 6.356764!
        Me.Line3.Y2 = 6.356764!
        '
        'Line4
        '
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        Me.Line4.LineWeight = 1.0!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Name = "Line4"
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Top = 6.356764!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Width = 0.2624669!
        Me.Line4.X1 = 3.674541!
        Me.Line4.X2 = 3.937008!
        Me.Line4.Y1 = 6.356764!
        Me.Line4.Y2 = 6.356764!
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
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label42.HyperLink = Nothing
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Left = 4.068242!
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Name = "Label42"
        Me.Label42.Style = "text-align: justify; "
        Me.Label42.Text = "・ ( Hsb + Heb )"
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Top = 6.159913!
        CType(Me.Label42, DataDynamics.ActiveReports.ARControl).Width = 1.115485!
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
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label43.HyperLink = Nothing
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Name = "Label43"
        Me.Label43.Style = "text-align: left; "
        Me.Label43.Text = "     ="
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label43, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Name = "Label44"
        Me.Label44.Style = "text-align: center; "
        Me.Label44.Text = "2"
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Top = 6.816081!
        CType(Me.Label44, DataDynamics.ActiveReports.ARControl).Width = 2.821522!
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
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).DataField = "SSW"
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label45.HyperLink = Nothing
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Left = 1.115486!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Name = "Label45"
        Me.Label45.Style = "text-align: right; "
        Me.Label45.Text = "000.0"
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label46
        '
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).DataField = "SSO"
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label46.HyperLink = Nothing
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Left = 1.706037!
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Name = "Label46"
        Me.Label46.Style = "text-align: left; "
        Me.Label46.Text = "000.0"
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label46, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label47
        '
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label47.HyperLink = Nothing
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Left = 2.099737!
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Name = "Label47"
        Me.Label47.Style = "text-align: left; "
        Me.Label47.Text = ") × ("
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
        '
        'Label48
        '
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label48.HyperLink = Nothing
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Name = "Label48"
        Me.Label48.Style = "text-align: center; "
        Me.Label48.Text = "+"
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label48, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
        '
        'Label49
        '
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label49.HyperLink = Nothing
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Name = "Label49"
        Me.Label49.Style = "text-align: left; "
        Me.Label49.Text = "("
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label49, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        '
        'Label53
        '
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label53.HyperLink = Nothing
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Left = 3.083989!
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Name = "Label53"
        Me.Label53.Style = "text-align: center; "
        Me.Label53.Text = "+"
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Top = 6.619231!
        CType(Me.Label53, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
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
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        Me.Line1.LineWeight = 1.0!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Name = "Line1"
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Top = 6.816082!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Width = 2.821522!
        Me.Line1.X1 = 1.049869!
        Me.Line1.X2 = 3.871391!
        Me.Line1.Y1 = 6.816082!
        Me.Line1.Y2 = 6.816082!
        '
        'Label54
        '
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label54.HyperLink = Nothing
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Name = "Label54"
        Me.Label54.Style = "text-align: center; "
        Me.Label54.Text = "+"
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label51
        '
        Me.Label51.Border.BottomColor = System.Drawing.Color.Black
        Me.Label51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.LeftColor = System.Drawing.Color.Black
        Me.Label51.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.RightColor = System.Drawing.Color.Black
        Me.Label51.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Border.TopColor = System.Drawing.Color.Black
        Me.Label51.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label51.Height = 0.1968505!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 0.5249344!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "text-align: left; "
        Me.Label51.Text = "     ="
        Me.Label51.Top = 5.197261!
        Me.Label51.Width = 0.5249344!
        '
        'Label55
        '
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label55.HyperLink = Nothing
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Left = 1.246719!
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Name = "Label55"
        Me.Label55.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label55.Text = "("
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label55, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label56
        '
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).DataField = "SSW"
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label56.HyperLink = Nothing
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Left = 1.377953!
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Name = "Label56"
        Me.Label56.Style = "text-align: center; "
        Me.Label56.Text = "000.0"
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Top = 7.275399!
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label57
        '
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).DataField = "SSO"
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label57.HyperLink = Nothing
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Name = "Label57"
        Me.Label57.Style = "text-align: center; "
        Me.Label57.Text = "000.0"
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Top = 7.275399!
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label58
        '
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label58.HyperLink = Nothing
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Left = 1.83727!
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Name = "Label58"
        Me.Label58.Style = "text-align: center; "
        Me.Label58.Text = "+"
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
        '
        'Label59
        '
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).DataField = "SHW"
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label59.HyperLink = Nothing
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Left = 1.377953!
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Name = "Label59"
        Me.Label59.Style = "text-align: center; "
        Me.Label59.Text = "0000.0"
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label60
        '
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).DataField = "SHO"
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label60.HyperLink = Nothing
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Name = "Label60"
        Me.Label60.Style = "text-align: center; "
        Me.Label60.Text = "0000.0"
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Width = 0.4593174!
        '
        'Label61
        '
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label61.HyperLink = Nothing
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Left = 2.493438!
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label61.Text = "）"
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label62
        '
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label62.HyperLink = Nothing
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Left = 2.624672!
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Name = "Label62"
        Me.Label62.Style = "text-align: center; "
        Me.Label62.Text = "×"
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Width = 0.1968502!
        '
        'Line7
        '
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Left = 1.377953!
        Me.Line7.LineWeight = 1.0!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Name = "Line7"
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Top = 7.275399!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Width = 0.459317!
        Me.Line7.X1 = 1.377953!
        Me.Line7.X2 = 1.83727!
        Me.Line7.Y1 = 7.275399!
        Me.Line7.Y2 = 7.275399!
        '
        'Line8
        '
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        Me.Line8.LineWeight = 1.0!
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Name = "Line8"
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Top = 7.275399!
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Width = 0.459317!
        Me.Line8.X1 = 2.034121!
        Me.Line8.X2 = 2.493438!
        Me.Line8.Y1 = 7.275399!
        Me.Line8.Y2 = 7.275399!
        '
        'Label123
        '
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).DataField = "HBB"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label123.HyperLink = Nothing
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Name = "Label123"
        Me.Label123.Style = ""
        Me.Label123.Text = "00000.00"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Width = 0.5905511!
        '
        'Label64
        '
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).DataField = "HBBE"
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label64.HyperLink = Nothing
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Left = 3.740157!
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Name = "Label64"
        Me.Label64.Style = ""
        Me.Label64.Text = "00000.00"
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label64, DataDynamics.ActiveReports.ARControl).Width = 0.5905511!
        '
        'Label65
        '
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label65.HyperLink = Nothing
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Left = 2.821522!
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Name = "Label65"
        Me.Label65.Style = "text-align: left; "
        Me.Label65.Text = "("
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label66
        '
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label66.HyperLink = Nothing
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Left = 3.543307!
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Name = "Label66"
        Me.Label66.Style = "text-align: center; "
        Me.Label66.Text = "+"
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label66, DataDynamics.ActiveReports.ARControl).Width = 0.1968502!
        '
        'Label67
        '
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label67.HyperLink = Nothing
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Left = 4.330709!
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Name = "Label67"
        Me.Label67.Style = "text-align: left; "
        Me.Label67.Text = "）"
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Top = 7.078548!
        CType(Me.Label67, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label68
        '
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label68.HyperLink = Nothing
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Name = "Label68"
        Me.Label68.Style = "text-align: left; "
        Me.Label68.Text = "     ="
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Top = 7.537867!
        CType(Me.Label68, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label69
        '
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).DataField = "SVSB"
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label69.HyperLink = Nothing
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Name = "Label69"
        Me.Label69.Style = ""
        Me.Label69.Text = "000000.00"
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Top = 7.537867!
        CType(Me.Label69, DataDynamics.ActiveReports.ARControl).Width = 0.656168!
        '
        'Label72
        '
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label72.HyperLink = Nothing
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Left = 1.771654!
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Name = "Label72"
        Me.Label72.Style = "text-align: left; "
        Me.Label72.Text = "(kN)"
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Top = 7.537867!
        CType(Me.Label72, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label73
        '
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label73.HyperLink = Nothing
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Name = "Label73"
        Me.Label73.Style = "text-align: left; "
        Me.Label73.Text = "Vfb  ="
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Top = 8.128417!
        CType(Me.Label73, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label74
        '
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label74.HyperLink = Nothing
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Name = "Label74"
        Me.Label74.Style = "text-align: left; "
        Me.Label74.Text = "復索分"
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Top = 7.86595!
        CType(Me.Label74, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
        '
        'Label75
        '
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label75.HyperLink = Nothing
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Name = "Label75"
        Me.Label75.Style = "text-align: center; "
        Me.Label75.Text = "2"
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Top = 8.324971!
        CType(Me.Label75, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        '
        'Label76
        '
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label76.HyperLink = Nothing
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Left = 1.357336!
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Name = "Label76"
        Me.Label76.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label76.Text = "1"
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Top = 8.128417!
        CType(Me.Label76, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label77
        '
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label77.HyperLink = Nothing
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Left = 1.68542!
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Name = "Label77"
        Me.Label77.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; " & _
            ""
        Me.Label77.Text = "2"
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Top = 8.128417!
        CType(Me.Label77, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label78
        '
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label78.HyperLink = Nothing
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Left = 2.987139!
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Name = "Label78"
        Me.Label78.Style = "text-align: center; "
        Me.Label78.Text = "+"
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Top = 8.128417!
        CType(Me.Label78, DataDynamics.ActiveReports.ARControl).Width = 0.1968503!
        '
        'Label79
        '
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label79.HyperLink = Nothing
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Left = 4.037008!
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Name = "Label79"
        Me.Label79.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label79.Text = "）"
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Top = 8.128417!
        CType(Me.Label79, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label85
        '
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Height = 0.3937006!
        Me.Label85.HyperLink = Nothing
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Left = 3.183989!
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Name = "Label85"
        Me.Label85.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label85.Text = "("
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Top = 8.128417!
        CType(Me.Label85, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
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
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label86.HyperLink = Nothing
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Left = 3.315223!
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Name = "Label86"
        Me.Label86.Style = "text-align: left; "
        Me.Label86.Text = " S"
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Top = 8.324971!
        CType(Me.Label86, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
    End Sub
End Class
