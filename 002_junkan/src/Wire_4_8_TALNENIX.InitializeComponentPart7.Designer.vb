Partial Public Class Wire_4_8_TALNENIX
    Inherits Base_WireTALNENIX

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Left = 4.396326!
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Name = "Label13"
        Me.Label13.Style = "text-align: left; vertical-align: middle; "
        Me.Label13.Text = "+ tan("
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label13, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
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
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).DataField = "Arufa"
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label14.HyperLink = Nothing
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Left = 4.790026!
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Name = "Label14"
        Me.Label14.Style = ""
        Me.Label14.Text = "00.00"
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label14, DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        '
        'Label15
        '
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Height = 0.1968501!
        Me.Label15.HyperLink = Nothing
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Left = 5.183727!
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Name = "Label15"
        Me.Label15.Style = "text-align: left; vertical-align: middle; "
        Me.Label15.Text = "))"
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label15, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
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
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Height = 0.1968501!
        Me.Label16.HyperLink = Nothing
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Left = 5.31496!
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Name = "Label16"
        Me.Label16.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label16.Text = "2"
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label16, DataDynamics.ActiveReports.ARControl).Width = 0.06561682!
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
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Left = 3.083989!
        Me.Line4.LineWeight = 1.0!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Name = "Line4"
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Top = 8.727035!
        CType(Me.Line4, DataDynamics.ActiveReports.ARControl).Width = 2.362205!
        Me.Line4.X1 = 3.083989!
        Me.Line4.X2 = 5.446194!
        Me.Line4.Y1 = 8.727035!
        Me.Line4.Y2 = 8.727035!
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
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Left = 5.446194!
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Name = "Label17"
        Me.Label17.Style = "text-align: left; "
        Me.Label17.Text = "  ="
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label17, DataDynamics.ActiveReports.ARControl).Width = 0.3280837!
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
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).DataField = "HMChuMF"
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label18.HyperLink = Nothing
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Left = 5.774278!
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Name = "Label18"
        Me.Label18.Style = "text-align: left; "
        Me.Label18.Text = "000.00"
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label18, DataDynamics.ActiveReports.ARControl).Width = 0.4593174!
        '
        'Label19
        '
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label19.HyperLink = Nothing
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Name = "Label19"
        Me.Label19.Style = "text-align: left; vertical-align: middle; "
        Me.Label19.Text = "Tf'  ="
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label19, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Left = 1.181102!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Name = "Label21"
        Me.Label21.Style = "text-align: left; vertical-align: middle; "
        Me.Label21.Text = "( W + i ・ Pf ) ・ φ '  ="
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label21, DataDynamics.ActiveReports.ARControl).Width = 1.771654!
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
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label22.HyperLink = Nothing
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Left = 2.493438!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Name = "Label22"
        Me.Label22.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom" & _
            "; "
        Me.Label22.Text = "1"
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label22, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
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
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).DataField = "PChuMF"
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label24.HyperLink = Nothing
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Left = 4.089075!
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Name = "Label24"
        Me.Label24.Style = "text-align: center; "
        Me.Label24.Text = " 000.00"
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label24, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Name = "Label25"
        Me.Label25.Style = "text-align: left; vertical-align: middle; "
        Me.Label25.Text = "("
        CType(Me.Label25, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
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
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label26.HyperLink = Nothing
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Left = 3.543307!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Name = "Label26"
        Me.Label26.Style = "text-align: center; vertical-align: middle; "
        Me.Label26.Text = "+"
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label26, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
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
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label65.HyperLink = Nothing
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Left = 4.614008!
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Name = "Label65"
        Me.Label65.Style = "text-align: center; vertical-align: middle; "
        Me.Label65.Text = ")"
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label65, DataDynamics.ActiveReports.ARControl).Width = 0.06561667!
        '
        'Label93
        '
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label93.HyperLink = Nothing
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Left = 4.679626!
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Name = "Label93"
        Me.Label93.Style = "text-align: center; vertical-align: middle; "
        Me.Label93.Text = "×"
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label93, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
        '
        'Label104
        '
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).DataField = "HMChuMF"
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label104.HyperLink = Nothing
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Left = 4.876476!
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Name = "Label104"
        Me.Label104.Style = "text-align: left; "
        Me.Label104.Text = "000.00"
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label104, DataDynamics.ActiveReports.ARControl).Width = 0.4593176!
        '
        'Label119
        '
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label119.HyperLink = Nothing
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Left = 5.335793!
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Name = "Label119"
        Me.Label119.Style = "text-align: left; "
        Me.Label119.Text = "  ="
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label119, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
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
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).DataField = "HChuTmaxMF"
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label139.HyperLink = Nothing
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Left = 5.663877!
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Name = "Label139"
        Me.Label139.Style = "text-align: left; "
        Me.Label139.Text = "0000.00"
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label139, DataDynamics.ActiveReports.ARControl).Width = 0.5249341!
        '
        'Label214
        '
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).DataField = "I2"
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label214.HyperLink = Nothing
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Left = 3.734744!
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Name = "Label214"
        Me.Label214.Style = "text-align: center; "
        Me.Label214.Text = "00"
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label214, DataDynamics.ActiveReports.ARControl).Width = 0.1574803!
        '
        'Label215
        '
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label215.HyperLink = Nothing
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Left = 3.892224!
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Name = "Label215"
        Me.Label215.Style = "text-align: center; vertical-align: middle; "
        Me.Label215.Text = "×"
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label215, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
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
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Left = 3.215223!
        Me.Line1.LineWeight = 1.0!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Name = "Line1"
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Line1, DataDynamics.ActiveReports.ARControl).Width = 2.165354!
        Me.Line1.X1 = 3.215223!
        Me.Line1.X2 = 5.380577!
        Me.Line1.Y1 = 8.530184!
        Me.Line1.Y2 = 8.530184!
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
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Name = "Line2"
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Line2, DataDynamics.ActiveReports.ARControl).Width = 1.377953!
        Me.Line2.X1 = 1.312336!
        Me.Line2.X2 = 2.690289!
        Me.Line2.Y1 = 8.530184!
        Me.Line2.Y2 = 8.530184!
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
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label50.HyperLink = Nothing
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Name = "Label50"
        Me.Label50.Style = "text-align: left; "
        Me.Label50.Text = "φ  ="
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Top = 0.8530183!
        CType(Me.Label50, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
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
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label57.HyperLink = Nothing
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Left = 2.755905!
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Name = "Label57"
        Me.Label57.Style = "text-align: left; "
        Me.Label57.Text = "("
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label57, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label219
        '
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label219.HyperLink = Nothing
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Left = 6.036745!
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Name = "Label219"
        Me.Label219.Style = "text-align: left; "
        Me.Label219.Text = "(kgf)"
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Top = 1.64042!
        CType(Me.Label219, DataDynamics.ActiveReports.ARControl).Width = 0.5249342!
        '
        'Label220
        '
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label220.HyperLink = Nothing
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Left = 6.233595!
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Name = "Label220"
        Me.Label220.Style = "text-align: left; "
        Me.Label220.Text = "(kgf)"
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Top = 8.989501!
        CType(Me.Label220, DataDynamics.ActiveReports.ARControl).Width = 0.4593175!
        '
        'Line47
        '
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        Me.Line47.LineWeight = 1.0!
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Name = "Line47"
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Top = 5.11811!
        CType(Me.Line47, DataDynamics.ActiveReports.ARControl).Width = 0.0!
        Me.Line47.X1 = 1.312336!
        Me.Line47.X2 = 1.312336!
        Me.Line47.Y1 = 5.11811!
        Me.Line47.Y2 = 5.11811!
        '
        'Label221
        '
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label221.HyperLink = Nothing
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Name = "Label221"
        Me.Label221.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label221.Text = "4"
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Top = 6.889763!
        CType(Me.Label221, DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        '
        'Line30
        '
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Height = 0.0!
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Left = 1.574803!
        Me.Line30.LineWeight = 1.0!
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Name = "Line30"
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Top = 6.889764!
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Width = 1.968504!
        Me.Line30.X1 = 1.574803!
        Me.Line30.X2 = 3.543307!
        Me.Line30.Y1 = 6.889764!
        Me.Line30.Y2 = 6.889764!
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
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Name = "Label37"
        Me.Label37.Style = "text-align: left; vertical-align: middle; "
        Me.Label37.Text = "φ ' ="
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Top = 8.530184!
        CType(Me.Label37, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Line5
        '
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Height = 0.1666673!
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Left = 1.135509!
        Me.Line5.LineWeight = 1.0!
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Name = "Line5"
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Top = 0.8499017!
        CType(Me.Line5, DataDynamics.ActiveReports.ARControl).Width = 0.04166603!
        Me.Line5.X1 = 1.177175!
        Me.Line5.X2 = 1.135509!
        Me.Line5.Y1 = 0.8499017!
        Me.Line5.Y2 = 1.016569!
        '
        'Line6
        '
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Height = 0.04166847!
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Left = 1.119886!
        Me.Line6.LineWeight = 1.0!
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Name = "Line6"
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Top = 0.9905295!
        CType(Me.Line6, DataDynamics.ActiveReports.ARControl).Width = 0.015625!
        Me.Line6.X1 = 1.119886!
        Me.Line6.X2 = 1.135511!
        Me.Line6.Y1 = 0.9905295!
        Me.Line6.Y2 = 1.032198!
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
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Height = 0.02370989!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Left = 1.108268!
        Me.Line7.LineWeight = 1.0!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Name = "Line7"
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Top = 0.9888501!
        CType(Me.Line7, DataDynamics.ActiveReports.ARControl).Width = 0.01264203!
        Me.Line7.X1 = 1.108268!
        Me.Line7.X2 = 1.12091!
        Me.Line7.Y1 = 1.01256!
        Me.Line7.Y2 = 0.9888501!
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
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Height = 0.1666666!
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Left = 2.979259!
        Me.Line8.LineWeight = 1.0!
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Name = "Line8"
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Top = 0.8603184!
        CType(Me.Line8, DataDynamics.ActiveReports.ARControl).Width = 0.04166603!
        Me.Line8.X1 = 3.020925!
        Me.Line8.X2 = 2.979259!
        Me.Line8.Y1 = 0.8603184!
        Me.Line8.Y2 = 1.026985!
        '
        'Line32
        '
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Height = 0.04166901!
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Left = 2.963636!
        Me.Line32.LineWeight = 1.0!
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Name = "Line32"
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Top = 1.000946!
        CType(Me.Line32, DataDynamics.ActiveReports.ARControl).Width = 0.015625!
        Me.Line32.X1 = 2.963636!
        Me.Line32.X2 = 2.979261!
        Me.Line32.Y1 = 1.000946!
        Me.Line32.Y2 = 1.042615!
        '
        'Line34
        '
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Height = 0.02371019!
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Left = 2.952018!
        Me.Line34.LineWeight = 1.0!
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Name = "Line34"
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Top = 0.9992668!
        CType(Me.Line34, DataDynamics.ActiveReports.ARControl).Width = 0.01264191!
        Me.Line34.X1 = 2.952018!
        Me.Line34.X2 = 2.96466!
        Me.Line34.Y1 = 1.022977!
        Me.Line34.Y2 = 0.9992668!
        '
        'Line35
        '
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Height = 0.166667!
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Left = 1.270925!
        Me.Line35.LineWeight = 1.0!
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Name = "Line35"
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Top = 8.526985!
        CType(Me.Line35, DataDynamics.ActiveReports.ARControl).Width = 0.04166591!
        Me.Line35.X1 = 1.312591!
        Me.Line35.X2 = 1.270925!
        Me.Line35.Y1 = 8.526985!
        Me.Line35.Y2 = 8.693652!
        '
        'Line37
        '
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Height = 0.04166889!
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Left = 1.255302!
        Me.Line37.LineWeight = 1.0!
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Name = "Line37"
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Top = 8.667613!
        CType(Me.Line37, DataDynamics.ActiveReports.ARControl).Width = 0.015625!
        Me.Line37.X1 = 1.255302!
        Me.Line37.X2 = 1.270927!
        Me.Line37.Y1 = 8.667613!
        Me.Line37.Y2 = 8.709282!
        '
        'Line38
        '
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Height = 0.02371025!
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Left = 1.243684!
        Me.Line38.LineWeight = 1.0!
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Name = "Line38"
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Top = 8.665934!
        CType(Me.Line38, DataDynamics.ActiveReports.ARControl).Width = 0.01264191!
        Me.Line38.X1 = 1.243684!
        Me.Line38.X2 = 1.256326!
        Me.Line38.Y1 = 8.689644!
        Me.Line38.Y2 = 8.665934!
        '
        'Line39
        '
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Height = 0.04166889!
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Left = 3.161552!
        Me.Line39.LineWeight = 1.0!
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Name = "Line39"
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Top = 8.667613!
        CType(Me.Line39, DataDynamics.ActiveReports.ARControl).Width = 0.015625!
        Me.Line39.X1 = 3.161552!
        Me.Line39.X2 = 3.177177!
        Me.Line39.Y1 = 8.667613!
        Me.Line39.Y2 = 8.709282!
        '
        'Line40
        '
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Height = 0.166667!
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Left = 3.177176!
        Me.Line40.LineWeight = 1.0!
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Name = "Line40"
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Top = 8.526985!
        CType(Me.Line40, DataDynamics.ActiveReports.ARControl).Width = 0.04166508!
        Me.Line40.X1 = 3.218841!
        Me.Line40.X2 = 3.177176!
    End Sub

End Class
