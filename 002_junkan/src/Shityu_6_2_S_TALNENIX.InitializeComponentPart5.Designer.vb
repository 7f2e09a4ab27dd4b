Option Strict Off
Option Explicit On
Partial Public Class Shityu_6_2_S_TALNENIX
    Inherits Base_ShityuTALNENIX
#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '
        'Label109
        '
        Me.Label109.Border.TopColor = System.Drawing.Color.Black
        Me.Label109.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Height = 0.1968504!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 0.1312336!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "text-align: left; "
        Me.Label109.Text = "(2)水平縦荷重"
        Me.Label109.Top = 0!
        Me.Label109.Width = 1.44357!
        '
        'Label110
        '
        Me.Label110.Border.BottomColor = System.Drawing.Color.Black
        Me.Label110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.LeftColor = System.Drawing.Color.Black
        Me.Label110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.RightColor = System.Drawing.Color.Black
        Me.Label110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.TopColor = System.Drawing.Color.Black
        Me.Label110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Height = 0.1968504!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 0.2624672!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "text-align: left; "
        Me.Label110.Text = "支柱頂部を経由して索を基礎に引留めた場合"
        Me.Label110.Top = 0.328084!
        Me.Label110.Width = 5.11811!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.Black
        Me.Label111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.LeftColor = System.Drawing.Color.Black
        Me.Label111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.RightColor = System.Drawing.Color.Black
        Me.Label111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.TopColor = System.Drawing.Color.Black
        Me.Label111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Height = 0.1968504!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 0.2624672!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "text-align: left; "
        Me.Label111.Text = "主索"
        Me.Label111.Top = 0.656168!
        Me.Label111.Width = 0.7217848!
        '
        'Label112
        '
        Me.Label112.Border.BottomColor = System.Drawing.Color.Black
        Me.Label112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.LeftColor = System.Drawing.Color.Black
        Me.Label112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.RightColor = System.Drawing.Color.Black
        Me.Label112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.TopColor = System.Drawing.Color.Black
        Me.Label112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Height = 0.3937008!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 0.3937007!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "text-align: left; "
        Me.Label112.Text = "φ   ="
        Me.Label112.Top = 0.9186351!
        Me.Label112.Width = 0.5249344!
        '
        'Label113
        '
        Me.Label113.Border.BottomColor = System.Drawing.Color.Black
        Me.Label113.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.LeftColor = System.Drawing.Color.Black
        Me.Label113.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.RightColor = System.Drawing.Color.Black
        Me.Label113.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Border.TopColor = System.Drawing.Color.Black
        Me.Label113.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label113.Height = 0.1239338!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 0.5145177!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: middle; "
        Me.Label113.Text = "S1'"
        Me.Label113.Top = 1.081119!
        Me.Label113.Width = 0.1697835!
        '
        'Label114
        '
        Me.Label114.Border.BottomColor = System.Drawing.Color.Black
        Me.Label114.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.LeftColor = System.Drawing.Color.Black
        Me.Label114.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.RightColor = System.Drawing.Color.Black
        Me.Label114.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Border.TopColor = System.Drawing.Color.Black
        Me.Label114.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label114.Height = 0.3937008!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0.9186351!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "text-align: left; "
        Me.Label114.Text = "tan  "
        Me.Label114.Top = 0.9186351!
        Me.Label114.Width = 0.328084!
        '
        'Label115
        '
        Me.Label115.Border.BottomColor = System.Drawing.Color.Black
        Me.Label115.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.LeftColor = System.Drawing.Color.Black
        Me.Label115.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.RightColor = System.Drawing.Color.Black
        Me.Label115.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Border.TopColor = System.Drawing.Color.Black
        Me.Label115.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label115.Height = 0.1968504!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 1.115486!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label115.Text = "-1"
        Me.Label115.Top = 0.984252!
        Me.Label115.Width = 0.1312336!
        '
        'Label116
        '
        Me.Label116.Border.BottomColor = System.Drawing.Color.Black
        Me.Label116.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.LeftColor = System.Drawing.Color.Black
        Me.Label116.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.RightColor = System.Drawing.Color.Black
        Me.Label116.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Border.TopColor = System.Drawing.Color.Black
        Me.Label116.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label116.Height = 0.3937007!
        Me.Label116.HyperLink = Nothing
        Me.Label116.Left = 1.246719!
        Me.Label116.Name = "Label116"
        Me.Label116.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label116.Text = "("
        Me.Label116.Top = 0.9186351!
        Me.Label116.Width = 0.1312336!
        '
        'Label117
        '
        Me.Label117.Border.BottomColor = System.Drawing.Color.Black
        Me.Label117.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.LeftColor = System.Drawing.Color.Black
        Me.Label117.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.RightColor = System.Drawing.Color.Black
        Me.Label117.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Border.TopColor = System.Drawing.Color.Black
        Me.Label117.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label117.Height = 0.1968505!
        Me.Label117.HyperLink = Nothing
        Me.Label117.Left = 1.509186!
        Me.Label117.Name = "Label117"
        Me.Label117.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label117.Text = "1"
        Me.Label117.Top = 0.9186351!
        Me.Label117.Width = 0.06561688!
        '
        'Label118
        '
        Me.Label118.Border.BottomColor = System.Drawing.Color.Black
        Me.Label118.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.LeftColor = System.Drawing.Color.Black
        Me.Label118.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.RightColor = System.Drawing.Color.Black
        Me.Label118.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Border.TopColor = System.Drawing.Color.Black
        Me.Label118.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label118.Height = 0.1968504!
        Me.Label118.HyperLink = Nothing
        Me.Label118.Left = 1.377953!
        Me.Label118.Name = "Label118"
        Me.Label118.Style = "text-align: left; "
        Me.Label118.Text = " h"
        Me.Label118.Top = 0.9186351!
        Me.Label118.Width = 0.2624671!
        '
        'Label119
        '
        Me.Label119.Border.BottomColor = System.Drawing.Color.Black
        Me.Label119.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.LeftColor = System.Drawing.Color.Black
        Me.Label119.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.RightColor = System.Drawing.Color.Black
        Me.Label119.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Border.TopColor = System.Drawing.Color.Black
        Me.Label119.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label119.Height = 0.1968505!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 1.509186!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label119.Text = "1"
        Me.Label119.Top = 1.115486!
        Me.Label119.Width = 0.06561688!
        '
        'Label120
        '
        Me.Label120.Border.BottomColor = System.Drawing.Color.Black
        Me.Label120.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.LeftColor = System.Drawing.Color.Black
        Me.Label120.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.RightColor = System.Drawing.Color.Black
        Me.Label120.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Border.TopColor = System.Drawing.Color.Black
        Me.Label120.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label120.Height = 0.1968504!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 1.377953!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "text-align: left; "
        Me.Label120.Text = " S"
        Me.Label120.Top = 1.115486!
        Me.Label120.Width = 0.2624671!
        '
        'Line13
        '
        Me.Line13.Border.BottomColor = System.Drawing.Color.Black
        Me.Line13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.LeftColor = System.Drawing.Color.Black
        Me.Line13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.RightColor = System.Drawing.Color.Black
        Me.Line13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Border.TopColor = System.Drawing.Color.Black
        Me.Line13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line13.Height = 0!
        Me.Line13.Left = 1.377953!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.115486!
        Me.Line13.Width = 0.2624669!
        Me.Line13.X1 = 1.377953!
        Me.Line13.X2 = 1.64042!
        Me.Line13.Y1 = 1.115486!
        Me.Line13.Y2 = 1.115486!
        '
        'Label121
        '
        Me.Label121.Border.BottomColor = System.Drawing.Color.Black
        Me.Label121.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.LeftColor = System.Drawing.Color.Black
        Me.Label121.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.RightColor = System.Drawing.Color.Black
        Me.Label121.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Border.TopColor = System.Drawing.Color.Black
        Me.Label121.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label121.Height = 0.3937007!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 1.64042!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label121.Text = "）"
        Me.Label121.Top = 0.9186351!
        Me.Label121.Width = 0.1312337!
        '
        'Label122
        '
        Me.Label122.Border.BottomColor = System.Drawing.Color.Black
        Me.Label122.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.LeftColor = System.Drawing.Color.Black
        Me.Label122.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.RightColor = System.Drawing.Color.Black
        Me.Label122.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Border.TopColor = System.Drawing.Color.Black
        Me.Label122.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label122.Height = 0.3937008!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 1.771654!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "text-align: left; "
        Me.Label122.Text = "  ="
        Me.Label122.Top = 0.9186351!
        Me.Label122.Width = 0.328084!
        '
        'Label124
        '
        Me.Label124.Border.BottomColor = System.Drawing.Color.Black
        Me.Label124.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.LeftColor = System.Drawing.Color.Black
        Me.Label124.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.RightColor = System.Drawing.Color.Black
        Me.Label124.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Border.TopColor = System.Drawing.Color.Black
        Me.Label124.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label124.Height = 0.3937008!
        Me.Label124.HyperLink = Nothing
        Me.Label124.Left = 2.099737!
        Me.Label124.Name = "Label124"
        Me.Label124.Style = "text-align: left; "
        Me.Label124.Text = "tan  "
        Me.Label124.Top = 0.9186351!
        Me.Label124.Width = 0.328084!
        '
        'Label125
        '
        Me.Label125.Border.BottomColor = System.Drawing.Color.Black
        Me.Label125.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.LeftColor = System.Drawing.Color.Black
        Me.Label125.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.RightColor = System.Drawing.Color.Black
        Me.Label125.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Border.TopColor = System.Drawing.Color.Black
        Me.Label125.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label125.Height = 0.3937007!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 2.427821!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label125.Text = "("
        Me.Label125.Top = 0.9186351!
        Me.Label125.Width = 0.1312336!
        '
        'Line14
        '
        Me.Line14.Border.BottomColor = System.Drawing.Color.Black
        Me.Line14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.LeftColor = System.Drawing.Color.Black
        Me.Line14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.RightColor = System.Drawing.Color.Black
        Me.Line14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Border.TopColor = System.Drawing.Color.Black
        Me.Line14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line14.Height = 0!
        Me.Line14.Left = 2.559055!
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 1.115486!
        Me.Line14.Width = 0.4593179!
        Me.Line14.X1 = 2.559055!
        Me.Line14.X2 = 3.018373!
        Me.Line14.Y1 = 1.115486!
        Me.Line14.Y2 = 1.115486!
        '
        'Label129
        '
        Me.Label129.Border.BottomColor = System.Drawing.Color.Black
        Me.Label129.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.LeftColor = System.Drawing.Color.Black
        Me.Label129.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.RightColor = System.Drawing.Color.Black
        Me.Label129.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Border.TopColor = System.Drawing.Color.Black
        Me.Label129.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label129.Height = 0.3937007!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 3.018373!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label129.Text = "）"
        Me.Label129.Top = 0.9186351!
        Me.Label129.Width = 0.1312337!
        '
        'Label130
        '
        Me.Label130.Border.BottomColor = System.Drawing.Color.Black
        Me.Label130.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.LeftColor = System.Drawing.Color.Black
        Me.Label130.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.RightColor = System.Drawing.Color.Black
        Me.Label130.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Border.TopColor = System.Drawing.Color.Black
        Me.Label130.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label130.Height = 0.3937008!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 3.149606!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "text-align: left; "
        Me.Label130.Text = "  ="
        Me.Label130.Top = 0.9186351!
        Me.Label130.Width = 0.328084!
        '
        'Label131
        '
        Me.Label131.Border.BottomColor = System.Drawing.Color.Black
        Me.Label131.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.LeftColor = System.Drawing.Color.Black
        Me.Label131.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.RightColor = System.Drawing.Color.Black
        Me.Label131.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Border.TopColor = System.Drawing.Color.Black
        Me.Label131.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label131.Height = 0.1968504!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0.3937007!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "text-align: left; "
        Me.Label131.Text = "Hys  ="
        Me.Label131.Top = 1.377953!
        Me.Label131.Width = 0.5249344!
        '
        'Label134
        '
        Me.Label134.Border.BottomColor = System.Drawing.Color.Black
        Me.Label134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.LeftColor = System.Drawing.Color.Black
        Me.Label134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.RightColor = System.Drawing.Color.Black
        Me.Label134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Border.TopColor = System.Drawing.Color.Black
        Me.Label134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label134.Height = 0.1968504!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 0.9186351!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "text-align: left; "
        Me.Label134.Text = "Ts ・ | cosφ  - cosφ  | "
        Me.Label134.Top = 1.377953!
        Me.Label134.Width = 1.600805!
        '
        'Label135
        '
        Me.Label135.Border.BottomColor = System.Drawing.Color.Black
        Me.Label135.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.LeftColor = System.Drawing.Color.Black
        Me.Label135.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.RightColor = System.Drawing.Color.Black
        Me.Label135.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Border.TopColor = System.Drawing.Color.Black
        Me.Label135.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label135.Height = 0.1968504!
        Me.Label135.HyperLink = Nothing
        Me.Label135.Left = 2.519439!
        Me.Label135.Name = "Label135"
        Me.Label135.Style = "text-align: center; "
        Me.Label135.Text = "="
        Me.Label135.Top = 1.377953!
        Me.Label135.Width = 0.2760006!
        '
        'Label137
        '
        Me.Label137.Border.BottomColor = System.Drawing.Color.Black
        Me.Label137.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Border.LeftColor = System.Drawing.Color.Black
        Me.Label137.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Border.RightColor = System.Drawing.Color.Black
        Me.Label137.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Border.TopColor = System.Drawing.Color.Black
        Me.Label137.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label137.Height = 0.1968504!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.2624672!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "text-align: left; "
        Me.Label137.Text = "復索"
        Me.Label137.Top = 1.968504!
        Me.Label137.Width = 0.7217848!
        '
        'Label145
        '
        Me.Label145.Border.BottomColor = System.Drawing.Color.Black
        Me.Label145.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.LeftColor = System.Drawing.Color.Black
        Me.Label145.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.RightColor = System.Drawing.Color.Black
        Me.Label145.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.Border.TopColor = System.Drawing.Color.Black
        Me.Label145.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label145.DataField = "SFaiS11"
        Me.Label145.Height = 0.3937008!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 3.47769!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "text-align: left; "
        Me.Label145.Text = "0000.0"
        Me.Label145.Top = 0.9186351!
        Me.Label145.Width = 0.4593175!
        '
        'Label146
        '
        Me.Label146.Border.BottomColor = System.Drawing.Color.Black
        Me.Label146.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.LeftColor = System.Drawing.Color.Black
        Me.Label146.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.RightColor = System.Drawing.Color.Black
        Me.Label146.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Border.TopColor = System.Drawing.Color.Black
        Me.Label146.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label146.Height = 0.3937008!
        Me.Label146.HyperLink = Nothing
        Me.Label146.Left = 4.002625!
        Me.Label146.Name = "Label146"
        Me.Label146.Style = "text-align: left; "
        Me.Label146.Text = "(°)"
        Me.Label146.Top = 0.9186351!
        Me.Label146.Width = 0.328084!
        '
        'Label147
        '
        Me.Label147.Border.BottomColor = System.Drawing.Color.Black
        Me.Label147.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.LeftColor = System.Drawing.Color.Black
        Me.Label147.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.RightColor = System.Drawing.Color.Black
        Me.Label147.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.Border.TopColor = System.Drawing.Color.Black
        Me.Label147.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label147.DataField = "SHYSE"
        Me.Label147.Height = 0.1968503!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 0.9186351!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "text-align: left; "
        Me.Label147.Text = "000000.00"
        Me.Label147.Top = 1.64042!
        Me.Label147.Width = 0.656168!
        '
        'Label148
        '
        Me.Label148.Border.BottomColor = System.Drawing.Color.Black
        Me.Label148.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.LeftColor = System.Drawing.Color.Black
        Me.Label148.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.RightColor = System.Drawing.Color.Black
        Me.Label148.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Border.TopColor = System.Drawing.Color.Black
        Me.Label148.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label148.Height = 0.1968503!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 1.64042!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "text-align: left; "
        Me.Label148.Text = "(kgf)"
        Me.Label148.Top = 1.64042!
        Me.Label148.Width = 0.5249344!
        '
        'Label149
        '
        Me.Label149.Border.BottomColor = System.Drawing.Color.Black
        Me.Label149.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.LeftColor = System.Drawing.Color.Black
        Me.Label149.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.RightColor = System.Drawing.Color.Black
        Me.Label149.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Border.TopColor = System.Drawing.Color.Black
        Me.Label149.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label149.Height = 0.3937008!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 0.3937007!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "text-align: left; "
        Me.Label149.Text = "φ   ="
        Me.Label149.Top = 2.230971!
        Me.Label149.Width = 0.5249344!
        '
        'Label150
        '
        Me.Label150.Border.BottomColor = System.Drawing.Color.Black
        Me.Label150.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.LeftColor = System.Drawing.Color.Black
        Me.Label150.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.RightColor = System.Drawing.Color.Black
        Me.Label150.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.Border.TopColor = System.Drawing.Color.Black
        Me.Label150.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label150.DataField = "SHW"
        Me.Label150.Height = 0.1968504!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 2.559055!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "text-align: center; "
        Me.Label150.Text = "0000.0"
        Me.Label150.Top = 2.230971!
        Me.Label150.Width = 0.4593177!
        '
        'Label151
        '
        Me.Label151.Border.BottomColor = System.Drawing.Color.Black
        Me.Label151.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.LeftColor = System.Drawing.Color.Black
        Me.Label151.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.RightColor = System.Drawing.Color.Black
        Me.Label151.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.Border.TopColor = System.Drawing.Color.Black
        Me.Label151.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label151.DataField = "SSW"
        Me.Label151.Height = 0.1968503!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 2.559055!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "text-align: center; "
        Me.Label151.Text = "000.0"
        Me.Label151.Top = 2.427821!
        Me.Label151.Width = 0.4593177!
        '
        'Label152
        '
        Me.Label152.Border.BottomColor = System.Drawing.Color.Black
        Me.Label152.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.LeftColor = System.Drawing.Color.Black
        Me.Label152.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.RightColor = System.Drawing.Color.Black
        Me.Label152.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.TopColor = System.Drawing.Color.Black
        Me.Label152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Height = 0.1239338!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 0.5145177!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: middle; "
        Me.Label152.Text = "f1'"
        Me.Label152.Top = 2.393455!
        Me.Label152.Width = 0.1697835!
        '
        'Label153
        '
        Me.Label153.Border.BottomColor = System.Drawing.Color.Black
        Me.Label153.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.LeftColor = System.Drawing.Color.Black
        Me.Label153.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.RightColor = System.Drawing.Color.Black
        Me.Label153.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Border.TopColor = System.Drawing.Color.Black
        Me.Label153.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label153.Height = 0.3937008!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 0.9186351!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "text-align: left; "
        Me.Label153.Text = "tan  "
        Me.Label153.Top = 2.230971!
        Me.Label153.Width = 0.328084!
        '
        'Label154
        '
        Me.Label154.Border.BottomColor = System.Drawing.Color.Black
        Me.Label154.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.LeftColor = System.Drawing.Color.Black
        Me.Label154.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.RightColor = System.Drawing.Color.Black
        Me.Label154.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Border.TopColor = System.Drawing.Color.Black
        Me.Label154.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label154.Height = 0.1968504!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 1.115486!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label154.Text = "-1"
        Me.Label154.Top = 2.296588!
        Me.Label154.Width = 0.1312336!
        '
        'Label155
        '
        Me.Label155.Border.BottomColor = System.Drawing.Color.Black
        Me.Label155.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.LeftColor = System.Drawing.Color.Black
        Me.Label155.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.RightColor = System.Drawing.Color.Black
        Me.Label155.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Border.TopColor = System.Drawing.Color.Black
        Me.Label155.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label155.Height = 0.3937007!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 1.246719!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label155.Text = "("
        Me.Label155.Top = 2.230971!
        Me.Label155.Width = 0.1312336!
        '
        'Label156
        '
        Me.Label156.Border.BottomColor = System.Drawing.Color.Black
        Me.Label156.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Border.LeftColor = System.Drawing.Color.Black
        Me.Label156.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Border.RightColor = System.Drawing.Color.Black
        Me.Label156.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Border.TopColor = System.Drawing.Color.Black
        Me.Label156.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label156.Height = 0.1968505!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 1.509186!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label156.Text = "1"
        Me.Label156.Top = 2.230971!
        Me.Label156.Width = 0.06561688!
        '
        'Label157
        '
        Me.Label157.Border.BottomColor = System.Drawing.Color.Black
        Me.Label157.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.LeftColor = System.Drawing.Color.Black
        Me.Label157.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.RightColor = System.Drawing.Color.Black
        Me.Label157.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Border.TopColor = System.Drawing.Color.Black
        Me.Label157.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label157.Height = 0.1968504!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 1.377953!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "text-align: left; "
        Me.Label157.Text = " h"
        Me.Label157.Top = 2.230971!
        Me.Label157.Width = 0.2624671!
        '
        'Label158
        '
        Me.Label158.Border.BottomColor = System.Drawing.Color.Black
        Me.Label158.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Border.LeftColor = System.Drawing.Color.Black
        Me.Label158.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Border.RightColor = System.Drawing.Color.Black
        Me.Label158.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Border.TopColor = System.Drawing.Color.Black
        Me.Label158.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label158.Height = 0.1968505!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 1.509186!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label158.Text = "1"
        Me.Label158.Top = 2.427821!
        Me.Label158.Width = 0.06561688!
        '
        'Label159
        '
        Me.Label159.Border.BottomColor = System.Drawing.Color.Black
        Me.Label159.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.LeftColor = System.Drawing.Color.Black
        Me.Label159.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.RightColor = System.Drawing.Color.Black
        Me.Label159.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Border.TopColor = System.Drawing.Color.Black
        Me.Label159.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label159.Height = 0.1968504!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 1.377953!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "text-align: left; "
        Me.Label159.Text = " S"
        Me.Label159.Top = 2.427821!
        Me.Label159.Width = 0.2624671!
        '
        'Line15
        '
        Me.Line15.Border.BottomColor = System.Drawing.Color.Black
        Me.Line15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.LeftColor = System.Drawing.Color.Black
        Me.Line15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.RightColor = System.Drawing.Color.Black
        Me.Line15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Border.TopColor = System.Drawing.Color.Black
        Me.Line15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line15.Height = 0!
        Me.Line15.Left = 1.377953!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 2.427822!
        Me.Line15.Width = 0.2624669!
        Me.Line15.X1 = 1.377953!
        Me.Line15.X2 = 1.64042!
        Me.Line15.Y1 = 2.427822!
        Me.Line15.Y2 = 2.427822!
        '
        'Label160
        '
        Me.Label160.Border.BottomColor = System.Drawing.Color.Black
        Me.Label160.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Border.LeftColor = System.Drawing.Color.Black
        Me.Label160.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Border.RightColor = System.Drawing.Color.Black
        Me.Label160.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Border.TopColor = System.Drawing.Color.Black
        Me.Label160.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label160.Height = 0.3937007!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 1.64042!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label160.Text = "）"
        Me.Label160.Top = 2.230971!
        Me.Label160.Width = 0.1312337!
        '
        'Label161
        '
        Me.Label161.Border.BottomColor = System.Drawing.Color.Black
        Me.Label161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.LeftColor = System.Drawing.Color.Black
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

#End Region
End Class
