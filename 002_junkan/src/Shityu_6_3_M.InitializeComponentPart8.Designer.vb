Partial Public Class Shityu_6_3_M
    Inherits Base_ShityuSI

#Region " Windows フォーム デザイナで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        '
        'Label232
        '
        Me.Label232.Border.RightColor = System.Drawing.Color.Black
        Me.Label232.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.Border.TopColor = System.Drawing.Color.Black
        Me.Label232.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label232.DataField = "SHYSC"
        Me.Label232.Height = 0.1968504!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 5.106627!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "text-align: left; "
        Me.Label232.Text = "0000.00"
        Me.Label232.Top = 0.7874014!
        Me.Label232.Width = 0.5874344!
        '
        'Label233
        '
        Me.Label233.Border.BottomColor = System.Drawing.Color.Black
        Me.Label233.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.LeftColor = System.Drawing.Color.Black
        Me.Label233.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.RightColor = System.Drawing.Color.Black
        Me.Label233.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.Border.TopColor = System.Drawing.Color.Black
        Me.Label233.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label233.DataField = "SHYFC"
        Me.Label233.Height = 0.1968504!
        Me.Label233.HyperLink = Nothing
        Me.Label233.Left = 5.106626!
        Me.Label233.Name = "Label233"
        Me.Label233.Style = "text-align: left; "
        Me.Label233.Text = "0000.00"
        Me.Label233.Top = 1.64042!
        Me.Label233.Width = 0.5874344!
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
        Me.Label15.Left = 0.9186351!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "text-align: left; "
        Me.Label15.Text = "( μ  =  0.2 )"
        Me.Label15.Top = 1.902887!
        Me.Label15.Width = 1.968504!
        '
        'Label246
        '
        Me.Label246.Border.BottomColor = System.Drawing.Color.Black
        Me.Label246.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.LeftColor = System.Drawing.Color.Black
        Me.Label246.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.RightColor = System.Drawing.Color.Black
        Me.Label246.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Border.TopColor = System.Drawing.Color.Black
        Me.Label246.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label246.Height = 0.1968505!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 1.181102!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label246.Text = "1"
        Me.Label246.Top = 1.902887!
        Me.Label246.Width = 0.06561688!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label132, Me.Label249, Me.Label133, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Label142, Me.Label143, Me.Label144, Me.Label165, Me.Label183, Me.Label188, Me.lblHys, Me.Label189, Me.Label191, Me.Label192, Me.Label207, Me.lblHyf, Me.Label208, Me.Label209, Me.Label234, Me.Label235, Me.Label236, Me.Label237, Me.Label238, Me.Label239, Me.Label240, Me.Label241, Me.Label243, Me.Label244, Me.Label245, Me.Line9})
        Me.GroupFooter2.Height = 1.65625!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label132
        '
        Me.Label132.Border.BottomColor = System.Drawing.Color.Black
        Me.Label132.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.LeftColor = System.Drawing.Color.Black
        Me.Label132.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.RightColor = System.Drawing.Color.Black
        Me.Label132.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Border.TopColor = System.Drawing.Color.Black
        Me.Label132.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label132.Height = 0.1968504!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 0!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "text-align: left; "
        Me.Label132.Text = "支柱にかかる荷重"
        Me.Label132.Top = 0!
        Me.Label132.Width = 1.44357!
        '
        'Label249
        '
        Me.Label249.Border.BottomColor = System.Drawing.Color.Black
        Me.Label249.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.LeftColor = System.Drawing.Color.Black
        Me.Label249.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.RightColor = System.Drawing.Color.Black
        Me.Label249.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Border.TopColor = System.Drawing.Color.Black
        Me.Label249.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label249.Height = 0.1968504!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 3.740157!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "text-align: right; "
        Me.Label249.Text = "( 単位：kN )"
        Me.Label249.Top = 0.1312337!
        Me.Label249.Width = 2.165354!
        '
        'Label133
        '
        Me.Label133.Border.BottomColor = System.Drawing.Color.Black
        Me.Label133.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.LeftColor = System.Drawing.Color.Black
        Me.Label133.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.RightColor = System.Drawing.Color.Black
        Me.Label133.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label133.Border.TopColor = System.Drawing.Color.Black
        Me.Label133.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Height = 0.262467!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 0.9186351!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = ""
        Me.Label133.Text = "作業時（16m風速）"
        Me.Label133.Top = 0.328084!
        Me.Label133.Width = 2.493438!
        '
        'Label138
        '
        Me.Label138.Border.BottomColor = System.Drawing.Color.Black
        Me.Label138.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.LeftColor = System.Drawing.Color.Black
        Me.Label138.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Border.RightColor = System.Drawing.Color.Black
        Me.Label138.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label138.Border.TopColor = System.Drawing.Color.Black
        Me.Label138.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label138.Height = 0.5249342!
        Me.Label138.HyperLink = Nothing
        Me.Label138.Left = 0.1312336!
        Me.Label138.Name = "Label138"
        Me.Label138.Style = "text-align: left; "
        Me.Label138.Text = "　　　　区分　　　　　　　項目"
        Me.Label138.Top = 0.328084!
        Me.Label138.Width = 0.7874015!
        '
        'Label139
        '
        Me.Label139.Border.BottomColor = System.Drawing.Color.Black
        Me.Label139.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.LeftColor = System.Drawing.Color.Black
        Me.Label139.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Border.RightColor = System.Drawing.Color.Black
        Me.Label139.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label139.Border.TopColor = System.Drawing.Color.Black
        Me.Label139.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label139.Height = 0.2624672!
        Me.Label139.HyperLink = Nothing
        Me.Label139.Left = 0.1312336!
        Me.Label139.Name = "Label139"
        Me.Label139.Style = ""
        Me.Label139.Text = "垂直荷重"
        Me.Label139.Top = 0.8530183!
        Me.Label139.Width = 0.7874016!
        '
        'Label140
        '
        Me.Label140.Border.BottomColor = System.Drawing.Color.Black
        Me.Label140.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label140.Border.LeftColor = System.Drawing.Color.Black
        Me.Label140.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.RightColor = System.Drawing.Color.Black
        Me.Label140.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Border.TopColor = System.Drawing.Color.Black
        Me.Label140.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label140.Height = 0.262467!
        Me.Label140.HyperLink = Nothing
        Me.Label140.Left = 3.412073!
        Me.Label140.Name = "Label140"
        Me.Label140.Style = ""
        Me.Label140.Text = "暴風時（55m風速）"
        Me.Label140.Top = 0.328084!
        Me.Label140.Width = 2.493438!
        '
        'Label141
        '
        Me.Label141.Border.BottomColor = System.Drawing.Color.Black
        Me.Label141.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.LeftColor = System.Drawing.Color.Black
        Me.Label141.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.RightColor = System.Drawing.Color.Black
        Me.Label141.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label141.Border.TopColor = System.Drawing.Color.Black
        Me.Label141.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.2624672!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0.1312336!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = ""
        Me.Label141.Text = "水平縦荷重"
        Me.Label141.Top = 1.115485!
        Me.Label141.Width = 0.7874016!
        '
        'Label142
        '
        Me.Label142.Border.BottomColor = System.Drawing.Color.Black
        Me.Label142.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.LeftColor = System.Drawing.Color.Black
        Me.Label142.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Border.RightColor = System.Drawing.Color.Black
        Me.Label142.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label142.Border.TopColor = System.Drawing.Color.Black
        Me.Label142.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label142.Height = 0.2624672!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 0.9186351!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = ""
        Me.Label142.Text = "Hys"
        Me.Label142.Top = 1.115485!
        Me.Label142.Width = 0.4593176!
        '
        'Label143
        '
        Me.Label143.Border.BottomColor = System.Drawing.Color.Black
        Me.Label143.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.LeftColor = System.Drawing.Color.Black
        Me.Label143.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightColor = System.Drawing.Color.Black
        Me.Label143.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label143.Border.TopColor = System.Drawing.Color.Black
        Me.Label143.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.2624672!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0.1312336!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = ""
        Me.Label143.Text = "水平横荷重"
        Me.Label143.Top = 1.377952!
        Me.Label143.Width = 0.7874016!
        '
        'Label144
        '
        Me.Label144.Border.BottomColor = System.Drawing.Color.Black
        Me.Label144.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.LeftColor = System.Drawing.Color.Black
        Me.Label144.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Border.RightColor = System.Drawing.Color.Black
        Me.Label144.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label144.Border.TopColor = System.Drawing.Color.Black
        Me.Label144.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label144.Height = 0.2624672!
        Me.Label144.HyperLink = Nothing
        Me.Label144.Left = 0.9186351!
        Me.Label144.Name = "Label144"
        Me.Label144.Style = ""
        Me.Label144.Text = "Hx"
        Me.Label144.Top = 1.377952!
        Me.Label144.Width = 0.4593176!
        '
        'Label165
        '
        Me.Label165.Border.BottomColor = System.Drawing.Color.Black
        Me.Label165.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.LeftColor = System.Drawing.Color.Black
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Border.RightColor = System.Drawing.Color.Black
        Me.Label165.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.TopColor = System.Drawing.Color.Black
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label165.Height = 0.262467!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.9186351!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = ""
        Me.Label165.Text = "主索側"
        Me.Label165.Top = 0.5905509!
        Me.Label165.Width = 1.246719!
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black
        Me.Label183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black
        Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.RightColor = System.Drawing.Color.Black
        Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.TopColor = System.Drawing.Color.Black
        Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Height = 0.2624672!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.9186351!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = ""
        Me.Label183.Text = "Vs"
        Me.Label183.Top = 0.8530183!
        Me.Label183.Width = 0.4593176!
        '
        'Label188
        '
        Me.Label188.Border.BottomColor = System.Drawing.Color.Black
        Me.Label188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.LeftColor = System.Drawing.Color.Black
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.RightColor = System.Drawing.Color.Black
        Me.Label188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.Black
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label188.DataField = "SVS"
        Me.Label188.Height = 0.2624672!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 1.377953!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = ""
        Me.Label188.Text = "SVS"
        Me.Label188.Top = 0.8530183!
        Me.Label188.Width = 0.7874016!
        '
        'lblHys
        '
        Me.lblHys.Border.BottomColor = System.Drawing.Color.Black
        Me.lblHys.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblHys.Border.LeftColor = System.Drawing.Color.Black
        Me.lblHys.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHys.Border.RightColor = System.Drawing.Color.Black
        Me.lblHys.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblHys.Border.TopColor = System.Drawing.Color.Black
        Me.lblHys.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHys.Height = 0.2624672!
        Me.lblHys.HyperLink = Nothing
        Me.lblHys.Left = 1.377953!
        Me.lblHys.Name = "lblHys"
        Me.lblHys.Style = ""
        Me.lblHys.Text = ""
        Me.lblHys.Top = 1.115485!
        Me.lblHys.Width = 0.7874016!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.Black
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.Black
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.RightColor = System.Drawing.Color.Black
        Me.Label189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.Black
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Height = 0.262467!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 2.165354!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = ""
        Me.Label189.Text = "復索側"
        Me.Label189.Top = 0.5905509!
        Me.Label189.Width = 1.246719!
        '
        'Label191
        '
        Me.Label191.Border.BottomColor = System.Drawing.Color.Black
        Me.Label191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.LeftColor = System.Drawing.Color.Black
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.RightColor = System.Drawing.Color.Black
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.Black
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Height = 0.2624672!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 2.165354!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = ""
        Me.Label191.Text = "Vf"
        Me.Label191.Top = 0.8530183!
        Me.Label191.Width = 0.4593176!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.Black
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.LeftColor = System.Drawing.Color.Black
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.RightColor = System.Drawing.Color.Black
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.TopColor = System.Drawing.Color.Black
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label192.DataField = "SVF"
        Me.Label192.Height = 0.2624672!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 2.624672!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = ""
        Me.Label192.Text = "SVF"
        Me.Label192.Top = 0.8530183!
        Me.Label192.Width = 0.7874016!
        '
        'Label207
        '
        Me.Label207.Border.BottomColor = System.Drawing.Color.Black
        Me.Label207.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.LeftColor = System.Drawing.Color.Black
        Me.Label207.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label207.Border.RightColor = System.Drawing.Color.Black
        Me.Label207.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label207.Border.TopColor = System.Drawing.Color.Black
        Me.Label207.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label207.Height = 0.2624672!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 2.165354!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = ""
        Me.Label207.Text = "Hyf"
        Me.Label207.Top = 1.115485!
        Me.Label207.Width = 0.4593176!
        '
        'lblHyf
        '
        Me.lblHyf.Border.BottomColor = System.Drawing.Color.Black
        Me.lblHyf.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblHyf.Border.LeftColor = System.Drawing.Color.Black
        Me.lblHyf.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHyf.Border.RightColor = System.Drawing.Color.Black
        Me.lblHyf.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblHyf.Border.TopColor = System.Drawing.Color.Black
        Me.lblHyf.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.lblHyf.Height = 0.2624672!
        Me.lblHyf.HyperLink = Nothing
        Me.lblHyf.Left = 2.624672!
        Me.lblHyf.Name = "lblHyf"
        Me.lblHyf.Style = ""
        Me.lblHyf.Text = ""
        Me.lblHyf.Top = 1.115485!
        Me.lblHyf.Width = 0.7874016!
        '
        'Label208
        '
        Me.Label208.Border.BottomColor = System.Drawing.Color.Black
        Me.Label208.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label208.Border.LeftColor = System.Drawing.Color.Black
        Me.Label208.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label208.Border.RightColor = System.Drawing.Color.Black
        Me.Label208.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label208.Border.TopColor = System.Drawing.Color.Black
        Me.Label208.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label208.DataField = "SHX"
        Me.Label208.Height = 0.2624675!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 1.377953!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = ""
        Me.Label208.Text = "SHX"
        Me.Label208.Top = 1.377952!
        Me.Label208.Width = 2.034121!
        '
        'Label209
        '
        Me.Label209.Border.BottomColor = System.Drawing.Color.Black
        Me.Label209.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.LeftColor = System.Drawing.Color.Black
        Me.Label209.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label209.Border.RightColor = System.Drawing.Color.Black
        Me.Label209.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label209.Border.TopColor = System.Drawing.Color.Black
        Me.Label209.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label209.Height = 0.262467!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 3.412073!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = ""
        Me.Label209.Text = "主索側"
        Me.Label209.Top = 0.5905509!
        Me.Label209.Width = 1.246719!
        '
        'Label234
        '
        Me.Label234.Border.BottomColor = System.Drawing.Color.Black
        Me.Label234.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.LeftColor = System.Drawing.Color.Black
        Me.Label234.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label234.Border.RightColor = System.Drawing.Color.Black
        Me.Label234.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label234.Border.TopColor = System.Drawing.Color.Black
        Me.Label234.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label234.Height = 0.2624672!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 3.412073!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = ""
        Me.Label234.Text = "Vsb"
        Me.Label234.Top = 0.8530183!
        Me.Label234.Width = 0.4593176!
        '
        'Label235
        '
        Me.Label235.Border.BottomColor = System.Drawing.Color.Black
        Me.Label235.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.LeftColor = System.Drawing.Color.Black
        Me.Label235.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label235.Border.RightColor = System.Drawing.Color.Black
        Me.Label235.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label235.Border.TopColor = System.Drawing.Color.Black
        Me.Label235.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label235.Height = 0.2624672!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 3.412073!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = ""
        Me.Label235.Text = ""
        Me.Label235.Top = 1.115485!
        Me.Label235.Width = 0.4593176!
        '
        'Label236
        '
        Me.Label236.Border.BottomColor = System.Drawing.Color.Black
        Me.Label236.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.LeftColor = System.Drawing.Color.Black
        Me.Label236.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label236.Border.RightColor = System.Drawing.Color.Black
        Me.Label236.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label236.Border.TopColor = System.Drawing.Color.Black
        Me.Label236.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label236.DataField = "SVSB"
        Me.Label236.Height = 0.2624672!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 3.871391!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = ""
        Me.Label236.Text = "SVSB"
        Me.Label236.Top = 0.8530183!
        Me.Label236.Width = 0.7874016!
        '
        'Label237
        '
        Me.Label237.Border.BottomColor = System.Drawing.Color.Black
        Me.Label237.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.LeftColor = System.Drawing.Color.Black
        Me.Label237.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label237.Border.RightColor = System.Drawing.Color.Black
        Me.Label237.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label237.Border.TopColor = System.Drawing.Color.Black
        Me.Label237.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label237.Height = 0.2624672!
        Me.Label237.HyperLink = Nothing
        Me.Label237.Left = 3.871391!
        Me.Label237.Name = "Label237"
        Me.Label237.Style = ""
        Me.Label237.Text = "-"
        Me.Label237.Top = 1.115485!
        Me.Label237.Width = 0.7874016!
        '
        'Label238
        '
        Me.Label238.Border.BottomColor = System.Drawing.Color.Black
        Me.Label238.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Border.LeftColor = System.Drawing.Color.Black
        Me.Label238.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Border.RightColor = System.Drawing.Color.Black
        Me.Label238.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label238.Border.TopColor = System.Drawing.Color.Black
        Me.Label238.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label238.Height = 0.2624672!
        Me.Label238.HyperLink = Nothing
        Me.Label238.Left = 3.412073!
        Me.Label238.Name = "Label238"
        Me.Label238.Style = ""
        Me.Label238.Text = "Hxb"
        Me.Label238.Top = 1.377952!
        Me.Label238.Width = 0.4593176!
        '
        'Label239
        '
        Me.Label239.Border.BottomColor = System.Drawing.Color.Black
        Me.Label239.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label239.Border.LeftColor = System.Drawing.Color.Black
        Me.Label239.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Border.RightColor = System.Drawing.Color.Black
        Me.Label239.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Border.TopColor = System.Drawing.Color.Black
        Me.Label239.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label239.Height = 0.262467!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 4.658792!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = ""
        Me.Label239.Text = "復索側"
        Me.Label239.Top = 0.5905509!
        Me.Label239.Width = 1.246719!
        '
        'Label240
        '
        Me.Label240.Border.BottomColor = System.Drawing.Color.Black
        Me.Label240.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.LeftColor = System.Drawing.Color.Black
        Me.Label240.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label240.Border.RightColor = System.Drawing.Color.Black
        Me.Label240.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label240.Border.TopColor = System.Drawing.Color.Black
        Me.Label240.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label240.Height = 0.2624672!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 4.658792!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = ""
        Me.Label240.Text = ""
        Me.Label240.Top = 1.115485!
        Me.Label240.Width = 0.4593176!
        '
        'Label241
        '
        Me.Label241.Border.BottomColor = System.Drawing.Color.Black
        Me.Label241.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label241.Border.LeftColor = System.Drawing.Color.Black
        Me.Label241.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label241.Border.RightColor = System.Drawing.Color.Black
        Me.Label241.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label241.Border.TopColor = System.Drawing.Color.Black
        Me.Label241.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label241.Height = 0.2624672!
        Me.Label241.HyperLink = Nothing
        Me.Label241.Left = 4.658792!
        Me.Label241.Name = "Label241"
        Me.Label241.Style = ""
        Me.Label241.Text = "Vfb"
        Me.Label241.Top = 0.8530183!
        Me.Label241.Width = 0.4593176!
        '
        'Label243
        '
        Me.Label243.Border.BottomColor = System.Drawing.Color.Black
        Me.Label243.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label243.Border.LeftColor = System.Drawing.Color.Black
        Me.Label243.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label243.Border.RightColor = System.Drawing.Color.Black
        Me.Label243.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label243.Border.TopColor = System.Drawing.Color.Black
        Me.Label243.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label243.DataField = "SVFB"
        Me.Label243.Height = 0.2624672!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 5.11811!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = ""
        Me.Label243.Text = "SVFB"
        Me.Label243.Top = 0.8530183!
        Me.Label243.Width = 0.7874016!
        '
        'Label244
        '
        Me.Label244.Border.BottomColor = System.Drawing.Color.Black
        Me.Label244.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label244.Border.LeftColor = System.Drawing.Color.Black
        Me.Label244.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label244.Border.RightColor = System.Drawing.Color.Black
        Me.Label244.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label244.Border.TopColor = System.Drawing.Color.Black
        Me.Label244.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label244.Height = 0.2624672!
        Me.Label244.HyperLink = Nothing
        Me.Label244.Left = 5.11811!
        Me.Label244.Name = "Label244"
        Me.Label244.Style = ""
        Me.Label244.Text = "-"
        Me.Label244.Top = 1.115485!
        Me.Label244.Width = 0.7874016!
        '
        'Label245
        '
        Me.Label245.Border.BottomColor = System.Drawing.Color.Black
        Me.Label245.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Border.LeftColor = System.Drawing.Color.Black
        Me.Label245.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Border.RightColor = System.Drawing.Color.Black
        Me.Label245.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label245.Border.TopColor = System.Drawing.Color.Black
        Me.Label245.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        Me.Label245.DataField = "SHXB"
        Me.Label245.Height = 0.2624675!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 3.871391!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = ""
        Me.Label245.Text = "SHXB"
        Me.Label245.Top = 1.377952!
        Me.Label245.Width = 2.034121!
        '
        'Line9
        '
        Me.Line9.Border.BottomColor = System.Drawing.Color.Black
        Me.Line9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.LeftColor = System.Drawing.Color.Black
        Me.Line9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.RightColor = System.Drawing.Color.Black
        Me.Line9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Border.TopColor = System.Drawing.Color.Black
        Me.Line9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line9.Height = 0.5249343!
        Me.Line9.Left = 0.1312336!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.328084!
        Me.Line9.Width = 0.7874014!
        Me.Line9.X1 = 0.1312336!
        Me.Line9.X2 = 0.918635!
        Me.Line9.Y1 = 0.328084!
        Me.Line9.Y2 = 0.8530183!
        '
        'Shityu_6_3_M
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Ryoutan)
        Me.Sections.Add(Me.Tyuukan)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; f"& _ 
            "ont-family: ""ＭＳ 明朝""; font-size: 9pt; text-align: center; vertical-align: middl"& _ 
            "e; ddo-char-set: 204; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
