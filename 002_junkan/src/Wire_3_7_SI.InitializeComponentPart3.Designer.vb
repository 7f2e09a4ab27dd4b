Partial Public Class Wire_3_7_SI
    Inherits Global.junkan.Base_WireSI

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label122.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.LeftColor = System.Drawing.Color.Black
        Me.Label122.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.RightColor = System.Drawing.Color.Black
        Me.Label122.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.TopColor = System.Drawing.Color.Black
        Me.Label122.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Height = 0.1968504!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 1.64042!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: center; "
        Me.Label122.Text = "3"
        Me.Label122.Top = 2.427821!
        Me.Label122.Width = 0.9186352!
        '
        'Label123
        '
        Me.Label123.Border.BottomColor = System.Drawing.Color.Black
        Me.Label123.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.LeftColor = System.Drawing.Color.Black
        Me.Label123.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.RightColor = System.Drawing.Color.Black
        Me.Label123.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Border.TopColor = System.Drawing.Color.Black
        Me.Label123.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label123.Height = 0.3937007!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 2.559055!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "text-align: center; "
        Me.Label123.Text = "・ ω ・ t"
        Me.Label123.Top = 2.427821!
        Me.Label123.Width = 0.656168!
        '
        'Label124
        '
        Me.Label124.Border.BottomColor = System.Drawing.Color.Black
        Me.Label124.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.LeftColor = System.Drawing.Color.Black
        Me.Label124.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.RightColor = System.Drawing.Color.Black
        Me.Label124.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.TopColor = System.Drawing.Color.Black
        Me.Label124.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Height = 0.3937009!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 4.92126!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "text-align: left; "
        Me.Label124.Text = "  ="
        Me.Label124.Top = 2.821522!
        Me.Label124.Width = 0.328084!
        '
        'Label125
        '
        Me.Label125.Border.BottomColor = System.Drawing.Color.Black
        Me.Label125.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.LeftColor = System.Drawing.Color.Black
        Me.Label125.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.RightColor = System.Drawing.Color.Black
        Me.Label125.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.TopColor = System.Drawing.Color.Black
        Me.Label125.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Height = 0.3937005!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 0.7874015!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "text-align: left; vertical-align: middle; "
        Me.Label125.Text = "     ="
        Me.Label125.Top = 2.821522!
        Me.Label125.Width = 0.5249344!
        '
        'Label126
        '
        Me.Label126.Border.BottomColor = System.Drawing.Color.Black
        Me.Label126.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.LeftColor = System.Drawing.Color.Black
        Me.Label126.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.RightColor = System.Drawing.Color.Black
        Me.Label126.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Border.TopColor = System.Drawing.Color.Black
        Me.Label126.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label126.Height = 0.3937007!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 1.377953!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "text-align: center; "
        Me.Label126.Text = "1 +"
        Me.Label126.Top = 2.821522!
        Me.Label126.Width = 0.2624672!
        '
        'Label127
        '
        Me.Label127.Border.BottomColor = System.Drawing.Color.Black
        Me.Label127.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.LeftColor = System.Drawing.Color.Black
        Me.Label127.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.RightColor = System.Drawing.Color.Black
        Me.Label127.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Border.TopColor = System.Drawing.Color.Black
        Me.Label127.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label127.Height = 0.1968504!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 1.64042!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "text-align: left; "
        Me.Label127.Text = "16 ×"
        Me.Label127.Top = 3.018373!
        Me.Label127.Width = 0.3937008!
        '
        'Label128
        '
        Me.Label128.Border.BottomColor = System.Drawing.Color.Black
        Me.Label128.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.LeftColor = System.Drawing.Color.Black
        Me.Label128.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.RightColor = System.Drawing.Color.Black
        Me.Label128.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.Border.TopColor = System.Drawing.Color.Black
        Me.Label128.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label128.DataField = "S2"
        Me.Label128.Height = 0.1968503!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 2.034121!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "text-align: center; "
        Me.Label128.Text = "0.0000"
        Me.Label128.Top = 3.018373!
        Me.Label128.Width = 0.4593177!
        '
        'Label129
        '
        Me.Label129.Border.BottomColor = System.Drawing.Color.Black
        Me.Label129.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.LeftColor = System.Drawing.Color.Black
        Me.Label129.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.RightColor = System.Drawing.Color.Black
        Me.Label129.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.TopColor = System.Drawing.Color.Black
        Me.Label129.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Height = 0.1968504!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 2.493438!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label129.Text = "2"
        Me.Label129.Top = 3.018373!
        Me.Label129.Width = 0.06561672!
        '
        'Label130
        '
        Me.Label130.Border.BottomColor = System.Drawing.Color.Black
        Me.Label130.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.LeftColor = System.Drawing.Color.Black
        Me.Label130.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.RightColor = System.Drawing.Color.Black
        Me.Label130.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.TopColor = System.Drawing.Color.Black
        Me.Label130.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Height = 0.1968505!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.559055!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: right; "
        Me.Label130.Text = "× cos ("
        Me.Label130.Top = 3.018373!
        Me.Label130.Width = 0.5905512!
        '
        'Label148
        '
        Me.Label148.Border.BottomColor = System.Drawing.Color.Black
        Me.Label148.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.LeftColor = System.Drawing.Color.Black
        Me.Label148.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.RightColor = System.Drawing.Color.Black
        Me.Label148.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.TopColor = System.Drawing.Color.Black
        Me.Label148.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Height = 0.1968505!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 3.47769!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "text-align: right; "
        Me.Label148.Text = ")"
        Me.Label148.Top = 3.018373!
        Me.Label148.Width = 0.1312337!
        '
        'Label149
        '
        Me.Label149.Border.BottomColor = System.Drawing.Color.Black
        Me.Label149.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.LeftColor = System.Drawing.Color.Black
        Me.Label149.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.RightColor = System.Drawing.Color.Black
        Me.Label149.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.TopColor = System.Drawing.Color.Black
        Me.Label149.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Height = 0.1968502!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 1.64042!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "text-align: center; "
        Me.Label149.Text = "3"
        Me.Label149.Top = 2.821522!
        Me.Label149.Width = 1.968504!
        '
        'Line29
        '
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black
        Me.Line29.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black
        Me.Line29.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.RightColor = System.Drawing.Color.Black
        Me.Line29.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.TopColor = System.Drawing.Color.Black
        Me.Line29.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Height = 0!
        Me.Line29.Left = 1.64042!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 2.624672!
        Me.Line29.Width = 0.9186351!
        Me.Line29.X1 = 1.64042!
        Me.Line29.X2 = 2.559055!
        Me.Line29.Y1 = 2.624672!
        Me.Line29.Y2 = 2.624672!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.Black
        Me.Label150.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.LeftColor = System.Drawing.Color.Black
        Me.Label150.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.RightColor = System.Drawing.Color.Black
        Me.Label150.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.TopColor = System.Drawing.Color.Black
        Me.Label150.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Height = 0.3937007!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 3.608924!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "text-align: left; "
        Me.Label150.Text = "× 11 × 10   ×"
        Me.Label150.Top = 2.821522!
        Me.Label150.Width = 1.049869!
        '
        'Label151
        '
        Me.Label151.Border.BottomColor = System.Drawing.Color.Black
        Me.Label151.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.LeftColor = System.Drawing.Color.Black
        Me.Label151.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.RightColor = System.Drawing.Color.Black
        Me.Label151.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.TopColor = System.Drawing.Color.Black
        Me.Label151.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Height = 0.1968504!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 4.330709!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label151.Text = "-6"
        Me.Label151.Top = 2.821522!
        Me.Label151.Width = 0.1312336!
        '
        'Label152
        '
        Me.Label152.Border.BottomColor = System.Drawing.Color.Black
        Me.Label152.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.LeftColor = System.Drawing.Color.Black
        Me.Label152.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.RightColor = System.Drawing.Color.Black
        Me.Label152.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.TopColor = System.Drawing.Color.Black
        Me.Label152.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.DataField = "C1"
        Me.Label152.Height = 0.3937007!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 4.658792!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "text-align: center; "
        Me.Label152.Text = "-00"
        Me.Label152.Top = 2.821522!
        Me.Label152.Width = 0.2624672!
        '
        'Label153
        '
        Me.Label153.Border.BottomColor = System.Drawing.Color.Black
        Me.Label153.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.LeftColor = System.Drawing.Color.Black
        Me.Label153.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.RightColor = System.Drawing.Color.Black
        Me.Label153.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.TopColor = System.Drawing.Color.Black
        Me.Label153.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.DataField = "Et"
        Me.Label153.Height = 0.3937007!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 5.249344!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "text-align: left; "
        Me.Label153.Text = "00.000"
        Me.Label153.Top = 2.821522!
        Me.Label153.Width = 1.268701!
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.Black
        Me.Label154.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.LeftColor = System.Drawing.Color.Black
        Me.Label154.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.RightColor = System.Drawing.Color.Black
        Me.Label154.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.TopColor = System.Drawing.Color.Black
        Me.Label154.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Height = 0.1968504!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 1.377953!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "text-align: left; "
        Me.Label154.Text = "(ω = 11 × 10   ： 索の線膨張係数)"
        Me.Label154.Top = 3.215223!
        Me.Label154.Width = 2.559055!
        '
        'Label155
        '
        Me.Label155.Border.BottomColor = System.Drawing.Color.Black
        Me.Label155.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.LeftColor = System.Drawing.Color.Black
        Me.Label155.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.RightColor = System.Drawing.Color.Black
        Me.Label155.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.TopColor = System.Drawing.Color.Black
        Me.Label155.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Height = 0.1968504!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 2.296588!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label155.Text = "-6"
        Me.Label155.Top = 3.215223!
        Me.Label155.Width = 0.1312336!
        '
        'Label159
        '
        Me.Label159.Border.BottomColor = System.Drawing.Color.Black
        Me.Label159.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.LeftColor = System.Drawing.Color.Black
        Me.Label159.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.RightColor = System.Drawing.Color.Black
        Me.Label159.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.TopColor = System.Drawing.Color.Black
        Me.Label159.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Height = 0.1968504!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0.656168!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "text-align: left; "
        Me.Label159.Text = "ⅳ)合成補正係数"
        Me.Label159.Top = 3.543307!
        Me.Label159.Width = 2.559055!
        '
        'Label181
        '
        Me.Label181.Border.BottomColor = System.Drawing.Color.Black
        Me.Label181.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.LeftColor = System.Drawing.Color.Black
        Me.Label181.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.RightColor = System.Drawing.Color.Black
        Me.Label181.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.TopColor = System.Drawing.Color.Black
        Me.Label181.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Height = 0.1968503!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 1.181102!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: left; vertical-align: middle; "
        Me.Label181.Text = "εe ・ εd ・ εt  ="
        Me.Label181.Top = 3.805774!
        Me.Label181.Width = 1.377953!
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black
        Me.Label183.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black
        Me.Label183.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.RightColor = System.Drawing.Color.Black
        Me.Label183.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.TopColor = System.Drawing.Color.Black
        Me.Label183.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Height = 0.1968503!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.7874015!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "text-align: left; vertical-align: middle; "
        Me.Label183.Text = "ε  ="
        Me.Label183.Top = 3.805774!
        Me.Label183.Width = 0.4593176!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.Black
        Me.Label187.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.Black
        Me.Label187.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.RightColor = System.Drawing.Color.Black
        Me.Label187.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.Black
        Me.Label187.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.DataField = "E0ChuS"
        Me.Label187.Height = 0.1968503!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 4.816273!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "text-align: left; "
        Me.Label187.Text = "000.000"
        Me.Label187.Top = 3.805774!
        Me.Label187.Width = 1.000984!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.Black
        Me.Label189.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.Black
        Me.Label189.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.RightColor = System.Drawing.Color.Black
        Me.Label189.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.Black
        Me.Label189.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.DataField = "Et"
        Me.Label189.Height = 0.1968504!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 3.976378!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "text-align: center; "
        Me.Label189.Text = "00.000"
        Me.Label189.Top = 3.805774!
        Me.Label189.Width = 0.511811!
        '
        'Label206
        '
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black
        Me.Label206.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black
        Me.Label206.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.RightColor = System.Drawing.Color.Black
        Me.Label206.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.TopColor = System.Drawing.Color.Black
        Me.Label206.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.DataField = "Ed"
        Me.Label206.Height = 0.1968504!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 3.267716!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "text-align: center; "
        Me.Label206.Text = "00.000"
        Me.Label206.Top = 3.805774!
        Me.Label206.Width = 0.511811!
        '
        'Label210
        '
        Me.Label210.Border.BottomColor = System.Drawing.Color.Black
        Me.Label210.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.LeftColor = System.Drawing.Color.Black
        Me.Label210.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.RightColor = System.Drawing.Color.Black
        Me.Label210.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.TopColor = System.Drawing.Color.Black
        Me.Label210.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Height = 0.1968504!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 3.070866!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "text-align: center; vertical-align: middle; "
        Me.Label210.Text = "×"
        Me.Label210.Top = 3.805774!
        Me.Label210.Width = 0.1968504!
        '
        'Label211
        '
        Me.Label211.Border.BottomColor = System.Drawing.Color.Black
        Me.Label211.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.LeftColor = System.Drawing.Color.Black
        Me.Label211.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.RightColor = System.Drawing.Color.Black
        Me.Label211.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.TopColor = System.Drawing.Color.Black
        Me.Label211.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Height = 0.1968504!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.779527!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "text-align: center; vertical-align: middle; "
        Me.Label211.Text = "×"
        Me.Label211.Top = 3.805774!
        Me.Label211.Width = 0.1968504!
        '
        'Label212
        '
        Me.Label212.Border.BottomColor = System.Drawing.Color.Black
        Me.Label212.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.LeftColor = System.Drawing.Color.Black
        Me.Label212.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.RightColor = System.Drawing.Color.Black
        Me.Label212.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.TopColor = System.Drawing.Color.Black
        Me.Label212.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Height = 0.1968504!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 4.488189!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "text-align: left; "
        Me.Label212.Text = "  ="
        Me.Label212.Top = 3.805774!
        Me.Label212.Width = 0.328084!
        '
        'Label213
        '
        Me.Label213.Border.BottomColor = System.Drawing.Color.Black
        Me.Label213.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.LeftColor = System.Drawing.Color.Black
        Me.Label213.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.RightColor = System.Drawing.Color.Black
        Me.Label213.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.TopColor = System.Drawing.Color.Black
        Me.Label213.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.DataField = "EEChuS"
        Me.Label213.Height = 0.1968504!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 2.559055!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "text-align: center; "
        Me.Label213.Text = "00.000"
        Me.Label213.Top = 3.805774!
        Me.Label213.Width = 0.511811!
        '
        'Label26
        '
        Me.Label26.Border.BottomColor = System.Drawing.Color.Black
        Me.Label26.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.LeftColor = System.Drawing.Color.Black
        Me.Label26.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.RightColor = System.Drawing.Color.Black
        Me.Label26.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.TopColor = System.Drawing.Color.Black
        Me.Label26.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Height = 0.1968504!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.5249344!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "text-align: left; "
        Me.Label26.Text = "ケ)補正後の高支持点張力"
        Me.Label26.Top = 4.133858!
        Me.Label26.Width = 2.559055!
        '
        'Label28
        '
        Me.Label28.Border.BottomColor = System.Drawing.Color.Black
        Me.Label28.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Border.LeftColor = System.Drawing.Color.Black
        Me.Label28.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Border.RightColor = System.Drawing.Color.Black
        Me.Label28.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Border.TopColor = System.Drawing.Color.Black
        Me.Label28.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Height = 0.1968504!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.7217848!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label28.Text = "1"
        Me.Label28.Top = 4.396326!
        Me.Label28.Width = 0.06561672!
        '
        'Label29
        '
        Me.Label29.Border.BottomColor = System.Drawing.Color.Black
        Me.Label29.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.LeftColor = System.Drawing.Color.Black
        Me.Label29.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.RightColor = System.Drawing.Color.Black
        Me.Label29.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.TopColor = System.Drawing.Color.Black
        Me.Label29.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Height = 0.1968505!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.181102!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "text-align: left; vertical-align: middle; "
        Me.Label29.Text = "S ・ Z  ・ ε  ="
        Me.Label29.Top = 4.396326!
        Me.Label29.Width = 1.115486!
        '
        'Label30
        '
        Me.Label30.Border.BottomColor = System.Drawing.Color.Black
        Me.Label30.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Border.LeftColor = System.Drawing.Color.Black
        Me.Label30.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Border.RightColor = System.Drawing.Color.Black
        Me.Label30.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Border.TopColor = System.Drawing.Color.Black
        Me.Label30.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label30.Height = 0.1968504!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 1.574803!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label30.Text = "1"
        Me.Label30.Top = 4.396326!
        Me.Label30.Width = 0.06561672!
        '
        'Label31
        '
        Me.Label31.Border.BottomColor = System.Drawing.Color.Black
        Me.Label31.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label31.Border.LeftColor = System.Drawing.Color.Black
        Me.Label31.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label31.Border.RightColor = System.Drawing.Color.Black
        Me.Label31.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label31.Border.TopColor = System.Drawing.Color.Black
        Me.Label31.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label31.DataField = "S2"
        Me.Label31.Height = 0.1968503!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 2.296588!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "text-align: center; "
        Me.Label31.Text = "0.0000"
        Me.Label31.Top = 4.396326!
        Me.Label31.Width = 0.4593177!
        '
        'Label32
        '
        Me.Label32.Border.BottomColor = System.Drawing.Color.Black
        Me.Label32.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Border.LeftColor = System.Drawing.Color.Black
        Me.Label32.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Border.RightColor = System.Drawing.Color.Black
        Me.Label32.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Border.TopColor = System.Drawing.Color.Black
        Me.Label32.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label32.Height = 0.1968504!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 2.755905!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "text-align: center; vertical-align: middle; "
        Me.Label32.Text = "×"
        Me.Label32.Top = 4.396326!
        Me.Label32.Width = 0.1968504!
        '
        'Label1
        '
        Me.Label1.Border.BottomColor = System.Drawing.Color.Black
        Me.Label1.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.LeftColor = System.Drawing.Color.Black
        Me.Label1.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.RightColor = System.Drawing.Color.Black
        Me.Label1.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.TopColor = System.Drawing.Color.Black
        Me.Label1.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.DataField = "ZChuS"
        Me.Label1.Height = 0.1968505!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.952756!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "text-align: center; "
        Me.Label1.Text = "00.00"
        Me.Label1.Top = 4.396326!
        Me.Label1.Width = 0.3937007!
        '
        'Label33
        '
        Me.Label33.Border.BottomColor = System.Drawing.Color.Black
        Me.Label33.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.LeftColor = System.Drawing.Color.Black
        Me.Label33.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.RightColor = System.Drawing.Color.Black
        Me.Label33.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Border.TopColor = System.Drawing.Color.Black
        Me.Label33.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label33.Height = 0.1968504!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 3.346457!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "text-align: center; vertical-align: middle; "
        Me.Label33.Text = "×"
        Me.Label33.Top = 4.396326!
        Me.Label33.Width = 0.1968504!
        '
        'Label34
        '
        Me.Label34.Border.BottomColor = System.Drawing.Color.Black
        Me.Label34.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label34.Border.LeftColor = System.Drawing.Color.Black
        Me.Label34.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label34.Border.RightColor = System.Drawing.Color.Black
        Me.Label34.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label34.Border.TopColor = System.Drawing.Color.Black
        Me.Label34.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label34.DataField = "E0ChuS"
        Me.Label34.Height = 0.1968504!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 3.543307!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "text-align: left; "
        Me.Label34.Text = "000.000"
        Me.Label34.Top = 4.396326!
        Me.Label34.Width = 0.511811!
        '
        'Label35
        '
        Me.Label35.Border.BottomColor = System.Drawing.Color.Black
        Me.Label35.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Border.LeftColor = System.Drawing.Color.Black
        Me.Label35.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Border.RightColor = System.Drawing.Color.Black
        Me.Label35.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Border.TopColor = System.Drawing.Color.Black
        Me.Label35.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label35.Height = 0.1968504!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 4.055118!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "text-align: left; "
        Me.Label35.Text = "  ="
        Me.Label35.Top = 4.396326!
        Me.Label35.Width = 0.328084!
        '
        'Label36
        '
        Me.Label36.Border.BottomColor = System.Drawing.Color.Black
        Me.Label36.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.LeftColor = System.Drawing.Color.Black
        Me.Label36.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.RightColor = System.Drawing.Color.Black
        Me.Label36.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.Border.TopColor = System.Drawing.Color.Black
        Me.Label36.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label36.DataField = "HSChuS"
        Me.Label36.Height = 0.1968505!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 4.383202!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "text-align: left; "
        Me.Label36.Text = "00.0000"
        Me.Label36.Top = 4.396326!
        Me.Label36.Width = 0.5249345!
        '
        'Label39
        '
        Me.Label39.Border.BottomColor = System.Drawing.Color.Black
        Me.Label39.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Border.LeftColor = System.Drawing.Color.Black
        Me.Label39.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Border.RightColor = System.Drawing.Color.Black
        Me.Label39.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Border.TopColor = System.Drawing.Color.Black
        Me.Label39.Border.TopStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label39.Height = 0.1968505!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.968504!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: botto" & _
            "m; "
        Me.Label39.Text = "1"
        Me.Label39.Top = 4.855643!
        Me.Label39.Width = 0.06561673!
        '
        'Label38
        '
        Me.Label38.Border.BottomColor = System.Drawing.Color.Black
        Me.Label38.Border.BottomStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label38.Border.LeftColor = System.Drawing.Color.Black
        Me.Label38.Border.LeftStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label38.Border.RightColor = System.Drawing.Color.Black
        Me.Label38.Border.RightStyle = Global.DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label38.Border.TopColor = System.Drawing.Color.Black
    End Sub
End Class
