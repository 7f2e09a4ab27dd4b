Partial Public Class Shityu_4_TALNENIX
    Inherits Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Width = 2.427822!
        Me.Line23.X1 = 2.493438!
        Me.Line23.X2 = 4.92126!
        Me.Line23.Y1 = 0.4593176!
        Me.Line23.Y2 = 0.4593176!
        '
        'Label122
        '
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label122.HyperLink = Nothing
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Left = 4.93586!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Name = "Label122"
        Me.Label122.Style = "text-align: left; "
        Me.Label122.Text = "  ="
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Top = 0.2624672!
        CType(Me.Label122, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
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
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).DataField = "HBBF"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label123.HyperLink = Nothing
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Left = 5.263943!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Name = "Label123"
        Me.Label123.Style = ""
        Me.Label123.Text = "000.00"
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Top = 0.2624672!
        CType(Me.Label123, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
        '
        'Label124
        '
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label124.HyperLink = Nothing
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Left = 5.788878!
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Name = "Label124"
        Me.Label124.Style = "text-align: left; "
        Me.Label124.Text = "(kgf)"
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Top = 0.2624672!
        CType(Me.Label124, DataDynamics.ActiveReports.ARControl).Width = 0.5249341!
        '
        'Label125
        '
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label125.HyperLink = Nothing
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Left = 0.2624672!
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Name = "Label125"
        Me.Label125.Style = "text-align: left; "
        Me.Label125.Text = "e)暴風時の高支持点張力"
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Top = 0.7874015!
        CType(Me.Label125, DataDynamics.ActiveReports.ARControl).Width = 1.64042!
        '
        'Label126
        '
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label126.HyperLink = Nothing
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Name = "Label126"
        Me.Label126.Style = "text-align: left; "
        Me.Label126.Text = "Tfb  ="
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Top = 1.049869!
        CType(Me.Label126, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label127.HyperLink = Nothing
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Name = "Label127"
        Me.Label127.Style = "text-align: left; "
        Me.Label127.Text = "Hfb ・"
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Top = 1.049869!
        CType(Me.Label127, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
        '
        'Label128
        '
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label128.HyperLink = Nothing
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Name = "Label128"
        Me.Label128.Style = "text-align: left; "
        Me.Label128.Text = "1 + ( 4 ・ S + tanα )"
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Top = 1.049869!
        CType(Me.Label128, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
        '
        'Label129
        '
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label129.HyperLink = Nothing
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Name = "Label129"
        Me.Label129.Style = "text-align: left; "
        Me.Label129.Text = "     ="
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label129, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label130
        '
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label130.HyperLink = Nothing
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Left = 2.887139!
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Name = "Label130"
        Me.Label130.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label130.Text = "2"
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Top = 1.049869!
        CType(Me.Label130, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        '
        'Label132
        '
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label132.HyperLink = Nothing
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Left = 1.836037!
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Name = "Label132"
        Me.Label132.Style = "text-align: left; "
        Me.Label132.Text = "1 + ( 4 ×"
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label132, DataDynamics.ActiveReports.ARControl).Width = 0.6561678!
        '
        'Label133
        '
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).DataField = "S2"
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label133.HyperLink = Nothing
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Left = 2.492205!
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Name = "Label133"
        Me.Label133.Style = "text-align: center; "
        Me.Label133.Text = "0.0000"
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label133, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label134
        '
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label134.HyperLink = Nothing
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Left = 2.951522!
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Name = "Label134"
        Me.Label134.Style = "text-align: center; "
        Me.Label134.Text = "+ tan("
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label134, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
        '
        'Label136
        '
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).DataField = "Arufa"
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label136.HyperLink = Nothing
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Left = 3.345223!
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Name = "Label136"
        Me.Label136.Style = ""
        Me.Label136.Text = "00.00"
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label136, DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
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
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Left = 3.738924!
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Name = "Label137"
        Me.Label137.Style = "text-align: left; "
        Me.Label137.Text = "))"
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label137, DataDynamics.ActiveReports.ARControl).Width = 0.1578541!
        '
        'Label138
        '
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label138.HyperLink = Nothing
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Left = 3.887874!
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Name = "Label138"
        Me.Label138.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label138.Text = "2"
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label138, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        '
        'Label139
        '
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label139.HyperLink = Nothing
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Left = 4.03994!
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Name = "Label139"
        Me.Label139.Style = "text-align: center; "
        Me.Label139.Text = "="
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Width = 0.2239176!
        '
        'Label140
        '
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label140.HyperLink = Nothing
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Left = 4.788794!
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Name = "Label140"
        Me.Label140.Style = "text-align: left; "
        Me.Label140.Text = "(kgf)"
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label140, DataDynamics.ActiveReports.ARControl).Width = 0.5249343!
        '
        'Label141
        '
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).DataField = "HBTmaxF"
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Height = 0.1968506!
        Me.Label141.HyperLink = Nothing
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Left = 4.263858!
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Name = "Label141"
        Me.Label141.Style = ""
        Me.Label141.Text = "000.00"
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label141, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label1
        '
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).DataField = "HBBF"
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label1.HyperLink = Nothing
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Name = "Label1"
        Me.Label1.Style = ""
        Me.Label1.Text = "000.00"
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Label1, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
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
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        Me.Line1.LineWeight = 1.0!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Name = "Line1"
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Top = 1.049869!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Width = 1.44357!
        Me.Line1.X1 = 1.509186!
        Me.Line1.X2 = 2.952756!
        Me.Line1.Y1 = 1.049869!
        Me.Line1.Y2 = 1.049869!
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
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Left = 1.836037!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Name = "Line2"
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Top = 1.312336!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Width = 2.112861!
        Me.Line2.X1 = 1.836037!
        Me.Line2.X2 = 3.948898!
        Me.Line2.Y1 = 1.312336!
        Me.Line2.Y2 = 1.312336!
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
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label62.HyperLink = Nothing
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Name = "Label62"
        Me.Label62.Style = "text-align: left; "
        Me.Label62.Text = "（復索の総重量）"
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Top = 3.47769!
        CType(Me.Label62, DataDynamics.ActiveReports.ARControl).Width = 1.968504!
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
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Left = 0.2624672!
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Name = "Label33"
        Me.Label33.Style = "text-align: left; "
        Me.Label33.Text = "a)高支持点張力"
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Top = 1.902887!
        CType(Me.Label33, DataDynamics.ActiveReports.ARControl).Width = 1.312336!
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
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Name = "Label34"
        Me.Label34.Style = "text-align: left; "
        Me.Label34.Text = "Tf'  ="
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Top = 2.165354!
        CType(Me.Label34, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).DataField = "HChuTmaxMF"
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Name = "Label37"
        Me.Label37.Style = "text-align: left; "
        Me.Label37.Text = "000.00"
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Top = 2.165354!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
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
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Left = 1.44357!
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Name = "Label38"
        Me.Label38.Style = "text-align: left; "
        Me.Label38.Text = "(kgf)"
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Top = 2.165354!
        CType(Me.Label38, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Left = 0.2624672!
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Name = "Label39"
        Me.Label39.Style = "text-align: left; "
        Me.Label39.Text = "b)水平張力"
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Top = 2.493438!
        CType(Me.Label39, DataDynamics.ActiveReports.ARControl).Width = 1.312336!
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
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Left = 0.3937007!
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Name = "Label40"
        Me.Label40.Style = "text-align: left; "
        Me.Label40.Text = "Hf'  ="
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label40, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label45.HyperLink = Nothing
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Name = "Label45"
        Me.Label45.Style = "text-align: center; "
        Me.Label45.Text = "W + i ・ Pf"
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label45, DataDynamics.ActiveReports.ARControl).Width = 0.8530183!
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
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label47.HyperLink = Nothing
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Name = "Label47"
        Me.Label47.Style = "text-align: center; "
        Me.Label47.Text = "8S '"
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Top = 2.952756!
        CType(Me.Label47, DataDynamics.ActiveReports.ARControl).Width = 0.8530183!
        '
        'Label49
        '
        Me.Label49.Border.BottomColor = System.Drawing.Color.Black
        Me.Label49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.LeftColor = System.Drawing.Color.Black
        Me.Label49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.RightColor = System.Drawing.Color.Black
        Me.Label49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Border.TopColor = System.Drawing.Color.Black
        Me.Label49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label49.Height = 0.1979167!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 1.312336!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "ddo-char-set: 128; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label49.Text = "1"
        Me.Label49.Top = 2.952756!
        Me.Label49.Width = 0.07291666!
        '
        'Label50
        '
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label50.HyperLink = Nothing
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Left = 1.771654!
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Name = "Label50"
        Me.Label50.Style = "text-align: left; "
        Me.Label50.Text = "  ="
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Line7
        '
        Me.Line7.Border.BottomColor = System.Drawing.Color.Black
        Me.Line7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.LeftColor = System.Drawing.Color.Black
        Me.Line7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.RightColor = System.Drawing.Color.Black
        Me.Line7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Border.TopColor = System.Drawing.Color.Black
        Me.Line7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.9186351!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 2.952756!
        Me.Line7.Width = 0.8530189!
        Me.Line7.X1 = 0.9186351!
        Me.Line7.X2 = 1.771654!
        Me.Line7.Y1 = 2.952756!
        Me.Line7.Y2 = 2.952756!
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
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label54.HyperLink = Nothing
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Left = 2.624672!
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Name = "Label54"
        Me.Label54.Style = "text-align: center; "
        Me.Label54.Text = "+"
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label54, DataDynamics.ActiveReports.ARControl).Width = 0.1692913!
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
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label56.HyperLink = Nothing
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Left = 3.740157!
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Name = "Label56"
        Me.Label56.Style = "text-align: left; "
        Me.Label56.Text = "  ="
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label56, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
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
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).DataField = "HTMmaxF"
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label57.HyperLink = Nothing
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Left = 4.068242!
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Name = "Label57"
        Me.Label57.Style = "text-align: left; "
        Me.Label57.Text = "0000.00"
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Width = 0.5249345!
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
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label58.HyperLink = Nothing
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Left = 4.658792!
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Name = "Label58"
        Me.Label58.Style = "text-align: left; "
        Me.Label58.Text = "(kgf)"
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Top = 2.755905!
        CType(Me.Label58, DataDynamics.ActiveReports.ARControl).Width = 0.5249343!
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
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label59.HyperLink = Nothing
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Name = "Label59"
        Me.Label59.Style = "text-align: left; "
        Me.Label59.Text = "Pf  =  "
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Top = 3.674541!
        CType(Me.Label59, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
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
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label60.HyperLink = Nothing
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Left = 0.9186351!
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Name = "Label60"
        Me.Label60.Style = "text-align: left; "
        Me.Label60.Text = "S ' =  "
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Top = 4.068242!
        CType(Me.Label60, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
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
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Height = 0.1979167!
        Me.Label61.HyperLink = Nothing
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Left = 0.984252!
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label61.Text = "1"
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Top = 4.068242!
        CType(Me.Label61, DataDynamics.ActiveReports.ARControl).Width = 0.07291666!
    End Sub
End Class
