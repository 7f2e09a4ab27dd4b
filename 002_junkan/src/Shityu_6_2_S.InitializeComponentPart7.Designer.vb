Partial Public Class Shityu_6_2_S
    Inherits junkan.Base_ShityuSI

    ''' <summary>
    ''' 機能説明   : デザイナで作成したコードを初期化する
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()

        Me.Label182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.TopColor = System.Drawing.Color.Black
        Me.Label182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Height = 0.1968504!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 4.342107!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: left; "
        Me.Label182.Text = ") - cos("
        Me.Label182.Top = 1.377953!
        Me.Label182.Width = 0.5280512!
        '
        'Label184
        '
        Me.Label184.Border.BottomColor = System.Drawing.Color.Black
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.LeftColor = System.Drawing.Color.Black
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.RightColor = System.Drawing.Color.Black
        Me.Label184.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.TopColor = System.Drawing.Color.Black
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.DataField = "SFaiS11"
        Me.Label184.Height = 0.1968504!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 4.870159!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "text-align: center; "
        Me.Label184.Text = "0000.0"
        Me.Label184.Top = 1.377953!
        Me.Label184.Width = 0.4593174!
        '
        'Label185
        '
        Me.Label185.Border.BottomColor = System.Drawing.Color.Black
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.LeftColor = System.Drawing.Color.Black
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.RightColor = System.Drawing.Color.Black
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.TopColor = System.Drawing.Color.Black
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Height = 0.1968504!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 5.329476!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: left; "
        Me.Label185.Text = ") | ="
        Me.Label185.Top = 1.377953!
        Me.Label185.Width = 0.3895178!
        '
        'Label186
        '
        Me.Label186.Border.BottomColor = System.Drawing.Color.Black
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.Black
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.RightColor = System.Drawing.Color.Black
        Me.Label186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.Black
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Height = 0.1968504!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 4.342107!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: left; "
        Me.Label186.Text = ") - cos("
        Me.Label186.Top = 2.427821!
        Me.Label186.Width = 0.5280512!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.Black
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.Black
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.RightColor = System.Drawing.Color.Black
        Me.Label187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.Black
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.DataField = "SFaiS11"
        Me.Label187.Height = 0.1968504!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 4.870159!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "text-align: center; "
        Me.Label187.Text = "0000.0"
        Me.Label187.Top = 2.427821!
        Me.Label187.Width = 0.4593174!
        '
        'Label190
        '
        Me.Label190.Border.BottomColor = System.Drawing.Color.Black
        Me.Label190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.LeftColor = System.Drawing.Color.Black
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.RightColor = System.Drawing.Color.Black
        Me.Label190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.TopColor = System.Drawing.Color.Black
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Height = 0.1968504!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 5.329476!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: left; "
        Me.Label190.Text = ") | ="
        Me.Label190.Top = 2.427821!
        Me.Label190.Width = 0.3895178!
        '
        'Label234
        '
        Me.Label234.Border.BottomColor = System.Drawing.Color.Black
        Me.Label234.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.LeftColor = System.Drawing.Color.Black
        Me.Label234.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.RightColor = System.Drawing.Color.Black
        Me.Label234.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.TopColor = System.Drawing.Color.Black
        Me.Label234.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Height = 0.1968504!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 2.296588!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label234.Text = "-1"
        Me.Label234.Top = 0.984252!
        Me.Label234.Width = 0.1312336!
        '
        'Label235
        '
        Me.Label235.Border.BottomColor = System.Drawing.Color.Black
        Me.Label235.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.LeftColor = System.Drawing.Color.Black
        Me.Label235.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.RightColor = System.Drawing.Color.Black
        Me.Label235.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.TopColor = System.Drawing.Color.Black
        Me.Label235.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Height = 0.1968504!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 2.296588!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label235.Text = "-1"
        Me.Label235.Top = 2.034121!
        Me.Label235.Width = 0.1312336!
        '
        'Label239
        '
        Me.Label239.Border.BottomColor = System.Drawing.Color.Black
        Me.Label239.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.LeftColor = System.Drawing.Color.Black
        Me.Label239.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.RightColor = System.Drawing.Color.Black
        Me.Label239.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.TopColor = System.Drawing.Color.Black
        Me.Label239.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Height = 0.1239338!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 1.712271!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label239.Text = "f2"
        Me.Label239.Top = 2.493555!
        Me.Label239.Width = 0.1697835!
        '
        'Label240
        '
        Me.Label240.Border.BottomColor = System.Drawing.Color.Black
        Me.Label240.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.LeftColor = System.Drawing.Color.Black
        Me.Label240.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.RightColor = System.Drawing.Color.Black
        Me.Label240.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.TopColor = System.Drawing.Color.Black
        Me.Label240.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Height = 0.1239338!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 2.281987!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label240.Text = "f1'"
        Me.Label240.Top = 2.493555!
        Me.Label240.Width = 0.1697835!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
        '
        'Tyuukan
        '
        Me.Tyuukan.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.Label198, Me.Label199, Me.Label200, Me.Label201, Me.Label197, Me.Label202, Me.Label203, Me.Label204, Me.Label205, Me.Label206, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.Label214, Me.Label215, Me.Label216, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.Label222, Me.Label223, Me.Label242, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Label228, Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.Label233, Me.Label136, Me.Label172})
        Me.Tyuukan.Height = 2.229167!
        Me.Tyuukan.Name = "Tyuukan"
        Me.Tyuukan.NewPage = DataDynamics.ActiveReports.NewPage.After
        '
        'Label193
        '
        Me.Label193.Border.BottomColor = System.Drawing.Color.Black
        Me.Label193.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.LeftColor = System.Drawing.Color.Black
        Me.Label193.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.RightColor = System.Drawing.Color.Black
        Me.Label193.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Border.TopColor = System.Drawing.Color.Black
        Me.Label193.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label193.Height = 0.1968504!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 0.1312336!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "text-align: left; "
        Me.Label193.Text = "(2)水平縦荷重"
        Me.Label193.Top = 0.0!
        Me.Label193.Width = 1.44357!
        '
        'Label194
        '
        Me.Label194.Border.BottomColor = System.Drawing.Color.Black
        Me.Label194.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.LeftColor = System.Drawing.Color.Black
        Me.Label194.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.RightColor = System.Drawing.Color.Black
        Me.Label194.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Border.TopColor = System.Drawing.Color.Black
        Me.Label194.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label194.Height = 0.1968504!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 0.2624672!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "text-align: left; "
        Me.Label194.Text = "主索"
        Me.Label194.Top = 0.2624672!
        Me.Label194.Width = 0.7217848!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.Black
        Me.Label195.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.LeftColor = System.Drawing.Color.Black
        Me.Label195.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.RightColor = System.Drawing.Color.Black
        Me.Label195.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Border.TopColor = System.Drawing.Color.Black
        Me.Label195.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label195.Height = 0.1968504!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 0.3937007!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "text-align: left; "
        Me.Label195.Text = "Hys  ="
        Me.Label195.Top = 0.5249344!
        Me.Label195.Width = 0.5249344!
        '
        'Label196
        '
        Me.Label196.Border.BottomColor = System.Drawing.Color.Black
        Me.Label196.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Border.LeftColor = System.Drawing.Color.Black
        Me.Label196.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Border.RightColor = System.Drawing.Color.Black
        Me.Label196.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Border.TopColor = System.Drawing.Color.Black
        Me.Label196.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label196.Height = 0.1968504!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 0.9186351!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "text-align: left; "
        Me.Label196.Text = "μ  ・ V   + Te ・ | cosφ   - cosφ   |"
        Me.Label196.Top = 0.5249344!
        Me.Label196.Width = 2.887139!
        '
        'Label198
        '
        Me.Label198.Border.BottomColor = System.Drawing.Color.Black
        Me.Label198.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.LeftColor = System.Drawing.Color.Black
        Me.Label198.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.RightColor = System.Drawing.Color.Black
        Me.Label198.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Border.TopColor = System.Drawing.Color.Black
        Me.Label198.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label198.Height = 0.1968505!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 1.049869!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label198.Text = "1"
        Me.Label198.Top = 0.5249344!
        Me.Label198.Width = 0.06561688!
        '
        'Label199
        '
        Me.Label199.Border.BottomColor = System.Drawing.Color.Black
        Me.Label199.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.LeftColor = System.Drawing.Color.Black
        Me.Label199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.RightColor = System.Drawing.Color.Black
        Me.Label199.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.TopColor = System.Drawing.Color.Black
        Me.Label199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Height = 0.1968504!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 1.44357!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label199.Text = "S1"
        Me.Label199.Top = 0.5249344!
        Me.Label199.Width = 0.1312336!
        '
        'Label200
        '
        Me.Label200.Border.BottomColor = System.Drawing.Color.Black
        Me.Label200.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.LeftColor = System.Drawing.Color.Black
        Me.Label200.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.RightColor = System.Drawing.Color.Black
        Me.Label200.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Border.TopColor = System.Drawing.Color.Black
        Me.Label200.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label200.Height = 0.1343504!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 3.14854!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label200.Text = "S2"
        Me.Label200.Top = 0.5770176!
        Me.Label200.Width = 0.1312336!
        '
        'Label201
        '
        Me.Label201.Border.BottomColor = System.Drawing.Color.Black
        Me.Label201.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.LeftColor = System.Drawing.Color.Black
        Me.Label201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.RightColor = System.Drawing.Color.Black
        Me.Label201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.TopColor = System.Drawing.Color.Black
        Me.Label201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Height = 0.1343504!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 2.537155!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label201.Text = "S1"
        Me.Label201.Top = 0.5770176!
        Me.Label201.Width = 0.1312336!
        '
        'Label197
        '
        Me.Label197.Border.BottomColor = System.Drawing.Color.Black
        Me.Label197.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.LeftColor = System.Drawing.Color.Black
        Me.Label197.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.RightColor = System.Drawing.Color.Black
        Me.Label197.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Border.TopColor = System.Drawing.Color.Black
        Me.Label197.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label197.Height = 0.1968504!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0.3937007!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "text-align: left; "
        Me.Label197.Text = "     ="
        Me.Label197.Top = 0.7874015!
        Me.Label197.Width = 0.5249344!
        '
        'Label202
        '
        Me.Label202.Border.BottomColor = System.Drawing.Color.Black
        Me.Label202.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.LeftColor = System.Drawing.Color.Black
        Me.Label202.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.RightColor = System.Drawing.Color.Black
        Me.Label202.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.TopColor = System.Drawing.Color.Black
        Me.Label202.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Height = 0.1968504!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 0.2624672!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "text-align: left; "
        Me.Label202.Text = "復索"
        Me.Label202.Top = 1.115486!
        Me.Label202.Width = 0.7217848!
        '
        'Label203
        '
        Me.Label203.Border.BottomColor = System.Drawing.Color.Black
        Me.Label203.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.LeftColor = System.Drawing.Color.Black
        Me.Label203.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.RightColor = System.Drawing.Color.Black
        Me.Label203.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Border.TopColor = System.Drawing.Color.Black
        Me.Label203.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label203.Height = 0.1968504!
        Me.Label203.HyperLink = Nothing
        Me.Label203.Left = 0.3937007!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "text-align: left; "
        Me.Label203.Text = "Hyf  ="
        Me.Label203.Top = 1.377953!
        Me.Label203.Width = 0.5249344!
        '
        'Label204
        '
        Me.Label204.Border.BottomColor = System.Drawing.Color.Black
        Me.Label204.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.LeftColor = System.Drawing.Color.Black
        Me.Label204.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.RightColor = System.Drawing.Color.Black
        Me.Label204.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Border.TopColor = System.Drawing.Color.Black
        Me.Label204.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label204.Height = 0.1968504!
        Me.Label204.HyperLink = Nothing
        Me.Label204.Left = 0.3937007!
        Me.Label204.Name = "Label204"
        Me.Label204.Style = "text-align: left; "
        Me.Label204.Text = "     ="
        Me.Label204.Top = 1.64042!
        Me.Label204.Width = 0.5249344!
        '
        'Label205
        '
        Me.Label205.Border.BottomColor = System.Drawing.Color.Black
        Me.Label205.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.LeftColor = System.Drawing.Color.Black
        Me.Label205.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.RightColor = System.Drawing.Color.Black
        Me.Label205.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Border.TopColor = System.Drawing.Color.Black
        Me.Label205.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label205.Height = 0.1968505!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 1.049869!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label205.Text = "1"
        Me.Label205.Top = 1.377953!
        Me.Label205.Width = 0.06561688!
        '
        'Label206
        '
        Me.Label206.Border.BottomColor = System.Drawing.Color.Black
        Me.Label206.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.LeftColor = System.Drawing.Color.Black
        Me.Label206.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.RightColor = System.Drawing.Color.Black
        Me.Label206.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Border.TopColor = System.Drawing.Color.Black
        Me.Label206.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label206.Height = 0.1968504!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.9186351!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "text-align: left; "
        Me.Label206.Text = "μ  ・ V   + Te ・ | cosφ   - cosφ   |"
        Me.Label206.Top = 1.377953!
        Me.Label206.Width = 2.887139!
        '
        'Label210
        '
        Me.Label210.Border.BottomColor = System.Drawing.Color.Black
        Me.Label210.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.LeftColor = System.Drawing.Color.Black
        Me.Label210.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.RightColor = System.Drawing.Color.Black
        Me.Label210.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Border.TopColor = System.Drawing.Color.Black
        Me.Label210.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label210.Height = 0.1968504!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 1.44357!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label210.Text = "f1"
        Me.Label210.Top = 1.377953!
        Me.Label210.Width = 0.1312336!
        '
        'Label211
        '
        Me.Label211.Border.BottomColor = System.Drawing.Color.Black
        Me.Label211.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.LeftColor = System.Drawing.Color.Black
        Me.Label211.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.RightColor = System.Drawing.Color.Black
        Me.Label211.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Border.TopColor = System.Drawing.Color.Black
        Me.Label211.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label211.Height = 0.1343504!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 3.14854!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label211.Text = "f2"
        Me.Label211.Top = 1.430036!
        Me.Label211.Width = 0.1312336!
        '
        'Label212
        '
        Me.Label212.Border.BottomColor = System.Drawing.Color.Black
        Me.Label212.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.LeftColor = System.Drawing.Color.Black
        Me.Label212.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.RightColor = System.Drawing.Color.Black
        Me.Label212.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Border.TopColor = System.Drawing.Color.Black
        Me.Label212.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label212.Height = 0.1343504!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 2.537155!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label212.Text = "f1"
        Me.Label212.Top = 1.430036!
        Me.Label212.Width = 0.1312336!
        '
        'Label213
        '
        Me.Label213.Border.BottomColor = System.Drawing.Color.Black
        Me.Label213.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.LeftColor = System.Drawing.Color.Black
        Me.Label213.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.RightColor = System.Drawing.Color.Black
        Me.Label213.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Border.TopColor = System.Drawing.Color.Black
        Me.Label213.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label213.Height = 0.1968504!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 0.9186351!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "text-align: left; "
        Me.Label213.Text = "0.2 ×"
        Me.Label213.Top = 0.7874015!
        Me.Label213.Width = 0.4593176!
        '
        'Label214
        '
        Me.Label214.Border.BottomColor = System.Drawing.Color.Black
        Me.Label214.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.LeftColor = System.Drawing.Color.Black
        Me.Label214.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.RightColor = System.Drawing.Color.Black
        Me.Label214.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.TopColor = System.Drawing.Color.Black
        Me.Label214.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.DataField = "SVS1"
        Me.Label214.Height = 0.1968504!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 1.377953!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "text-align: center; "
        Me.Label214.Text = "0000.00"
        Me.Label214.Top = 0.7874015!
        Me.Label214.Width = 0.5249344!
        '
        'Label215
        '
        Me.Label215.Border.BottomColor = System.Drawing.Color.Black
        Me.Label215.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.LeftColor = System.Drawing.Color.Black
        Me.Label215.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.RightColor = System.Drawing.Color.Black
        Me.Label215.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Border.TopColor = System.Drawing.Color.Black
        Me.Label215.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label215.Height = 0.1968504!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 0.9186351!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "text-align: left; "
        Me.Label215.Text = "0.2 ×"
        Me.Label215.Top = 1.64042!
        Me.Label215.Width = 0.4593176!
        '
        'Label216
        '
        Me.Label216.Border.BottomColor = System.Drawing.Color.Black
        Me.Label216.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.LeftColor = System.Drawing.Color.Black
        Me.Label216.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.RightColor = System.Drawing.Color.Black
        Me.Label216.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.Border.TopColor = System.Drawing.Color.Black
        Me.Label216.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label216.DataField = "SVF1"
        Me.Label216.Height = 0.1968502!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 1.377953!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "text-align: center; "
        Me.Label216.Text = "0000.00"
        Me.Label216.Top = 1.64042!
        Me.Label216.Width = 0.5249344!
        '
        'Label217
        '
        Me.Label217.Border.BottomColor = System.Drawing.Color.Black
        Me.Label217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.LeftColor = System.Drawing.Color.Black
        Me.Label217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.RightColor = System.Drawing.Color.Black
        Me.Label217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.TopColor = System.Drawing.Color.Black
        Me.Label217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Height = 0.1968504!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 1.902887!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "text-align: center; "
        Me.Label217.Text = "+"
        Me.Label217.Top = 0.7874015!
        Me.Label217.Width = 0.1968503!
        '
        'Label218
        '
        Me.Label218.Border.BottomColor = System.Drawing.Color.Black
        Me.Label218.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.LeftColor = System.Drawing.Color.Black
        Me.Label218.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.RightColor = System.Drawing.Color.Black
        Me.Label218.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.Border.TopColor = System.Drawing.Color.Black
        Me.Label218.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label218.DataField = "OTT"
        Me.Label218.Height = 0.1968503!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 2.099737!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "text-align: center; "
        Me.Label218.Text = "000.00"
        Me.Label218.Top = 0.7874015!
        Me.Label218.Width = 0.4593177!
        '
        'Label219
        '
        Me.Label219.Border.BottomColor = System.Drawing.Color.Black
        Me.Label219.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.LeftColor = System.Drawing.Color.Black
        Me.Label219.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.RightColor = System.Drawing.Color.Black
        Me.Label219.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.Border.TopColor = System.Drawing.Color.Black
        Me.Label219.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label219.DataField = "OTT"
        Me.Label219.Height = 0.1968503!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 2.099737!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "text-align: center; "
        Me.Label219.Text = "000.00"
        Me.Label219.Top = 1.64042!
        Me.Label219.Width = 0.4593177!
        '
        'Label220
        '
        Me.Label220.Border.BottomColor = System.Drawing.Color.Black
        Me.Label220.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.LeftColor = System.Drawing.Color.Black
        Me.Label220.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.RightColor = System.Drawing.Color.Black
        Me.Label220.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Border.TopColor = System.Drawing.Color.Black
        Me.Label220.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label220.Height = 0.1968504!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 1.902887!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "text-align: center; "
        Me.Label220.Text = "+"
        Me.Label220.Top = 1.64042!
        Me.Label220.Width = 0.1968503!
        '
        'Label221
        '
        Me.Label221.Border.BottomColor = System.Drawing.Color.Black
        Me.Label221.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.LeftColor = System.Drawing.Color.Black
        Me.Label221.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.RightColor = System.Drawing.Color.Black
        Me.Label221.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Border.TopColor = System.Drawing.Color.Black
        Me.Label221.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label221.Height = 0.1968504!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 2.559055!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "text-align: left; "
        Me.Label221.Text = "× | cos("
        Me.Label221.Top = 0.7874015!
        Me.Label221.Width = 0.5967851!
        '
        'Label222
        '
        Me.Label222.Border.BottomColor = System.Drawing.Color.Black
        Me.Label222.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.LeftColor = System.Drawing.Color.Black
        Me.Label222.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.RightColor = System.Drawing.Color.Black
        Me.Label222.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Border.TopColor = System.Drawing.Color.Black
        Me.Label222.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label222.Height = 0.1968504!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 2.559055!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "text-align: left; "
        Me.Label222.Text = "× | cos("
        Me.Label222.Top = 1.64042!
        Me.Label222.Width = 0.5967851!
        '
        'Label223
        '
        Me.Label223.Border.BottomColor = System.Drawing.Color.Black
        Me.Label223.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.LeftColor = System.Drawing.Color.Black
        Me.Label223.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.RightColor = System.Drawing.Color.Black
        Me.Label223.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.Border.TopColor = System.Drawing.Color.Black
        Me.Label223.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label223.DataField = "SFaiS1"
        Me.Label223.Height = 0.1968504!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 3.15584!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "text-align: center; "
        Me.Label223.Text = "0000.0"
        Me.Label223.Top = 0.7874015!
        Me.Label223.Width = 0.4593175!
        '
        'Label242
        '
        Me.Label242.Border.BottomColor = System.Drawing.Color.Black
        Me.Label242.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.LeftColor = System.Drawing.Color.Black
        Me.Label242.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.RightColor = System.Drawing.Color.Black
        Me.Label242.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.Border.TopColor = System.Drawing.Color.Black
        Me.Label242.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label242.DataField = "SFaiF1"
        Me.Label242.Height = 0.1968503!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 3.15584!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "text-align: center; "
        Me.Label242.Text = "0000.0"
        Me.Label242.Top = 1.64042!
        Me.Label242.Width = 0.4593175!
        '
        'Label224
        '
        Me.Label224.Border.BottomColor = System.Drawing.Color.Black
        Me.Label224.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.LeftColor = System.Drawing.Color.Black
        Me.Label224.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.RightColor = System.Drawing.Color.Black
        Me.Label224.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Border.TopColor = System.Drawing.Color.Black
        Me.Label224.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label224.Height = 0.1968504!
        Me.Label224.HyperLink = Nothing

    End Sub

End Class
