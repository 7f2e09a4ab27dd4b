Partial Public Class Shityu_6_3_M
    Inherits Base_ShityuSI

    'NOTE: 次のプロシージャは Active Reports デザイナで必要です。
    'Active Reports デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Label152
        '
        Me.Label152.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.RightColor = System.Drawing.Color.Black
        Me.Label152.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Border.TopColor = System.Drawing.Color.Black
        Me.Label152.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label152.Height = 0.1239339!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 0.5145178!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: middle; "& _ 
            ""
        Me.Label152.Text = "f1'"
        Me.Label152.Top = 2.327837!
        Me.Label152.Width = 0.1802002!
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
        Me.Label153.Top = 2.165354!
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
        Me.Label154.Top = 2.230971!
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
        Me.Label155.Top = 2.165354!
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
        Me.Label156.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label156.Text = "1"
        Me.Label156.Top = 2.165354!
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
        Me.Label157.Top = 2.165354!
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
        Me.Label158.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label158.Text = "1"
        Me.Label158.Top = 2.362205!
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
        Me.Label159.Top = 2.362205!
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
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 1.377953!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 2.362205!
        Me.Line15.Width = 0.2624669!
        Me.Line15.X1 = 1.377953!
        Me.Line15.X2 = 1.64042!
        Me.Line15.Y1 = 2.362205!
        Me.Line15.Y2 = 2.362205!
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
        Me.Label160.Top = 2.165354!
        Me.Label160.Width = 0.1312337!
        '
        'Label161
        '
        Me.Label161.Border.BottomColor = System.Drawing.Color.Black
        Me.Label161.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.LeftColor = System.Drawing.Color.Black
        Me.Label161.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.RightColor = System.Drawing.Color.Black
        Me.Label161.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Border.TopColor = System.Drawing.Color.Black
        Me.Label161.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label161.Height = 0.3937008!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 1.771654!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "text-align: left; "
        Me.Label161.Text = "  ="
        Me.Label161.Top = 2.165354!
        Me.Label161.Width = 0.328084!
        '
        'Label162
        '
        Me.Label162.Border.BottomColor = System.Drawing.Color.Black
        Me.Label162.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.LeftColor = System.Drawing.Color.Black
        Me.Label162.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.RightColor = System.Drawing.Color.Black
        Me.Label162.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Border.TopColor = System.Drawing.Color.Black
        Me.Label162.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label162.Height = 0.3937008!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 2.099737!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "text-align: left; "
        Me.Label162.Text = "tan  "
        Me.Label162.Top = 2.165354!
        Me.Label162.Width = 0.328084!
        '
        'Label163
        '
        Me.Label163.Border.BottomColor = System.Drawing.Color.Black
        Me.Label163.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.LeftColor = System.Drawing.Color.Black
        Me.Label163.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.RightColor = System.Drawing.Color.Black
        Me.Label163.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Border.TopColor = System.Drawing.Color.Black
        Me.Label163.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label163.Height = 0.3937007!
        Me.Label163.HyperLink = Nothing
        Me.Label163.Left = 2.427821!
        Me.Label163.Name = "Label163"
        Me.Label163.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label163.Text = "("
        Me.Label163.Top = 2.165354!
        Me.Label163.Width = 0.1312336!
        '
        'Line16
        '
        Me.Line16.Border.BottomColor = System.Drawing.Color.Black
        Me.Line16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.LeftColor = System.Drawing.Color.Black
        Me.Line16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.RightColor = System.Drawing.Color.Black
        Me.Line16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Border.TopColor = System.Drawing.Color.Black
        Me.Line16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 2.559055!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 2.362205!
        Me.Line16.Width = 0.4593179!
        Me.Line16.X1 = 2.559055!
        Me.Line16.X2 = 3.018373!
        Me.Line16.Y1 = 2.362205!
        Me.Line16.Y2 = 2.362205!
        '
        'Label164
        '
        Me.Label164.Border.BottomColor = System.Drawing.Color.Black
        Me.Label164.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.LeftColor = System.Drawing.Color.Black
        Me.Label164.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.RightColor = System.Drawing.Color.Black
        Me.Label164.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Border.TopColor = System.Drawing.Color.Black
        Me.Label164.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label164.Height = 0.3937007!
        Me.Label164.HyperLink = Nothing
        Me.Label164.Left = 3.018373!
        Me.Label164.Name = "Label164"
        Me.Label164.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label164.Text = "）"
        Me.Label164.Top = 2.165354!
        Me.Label164.Width = 0.1312337!
        '
        'Label166
        '
        Me.Label166.Border.BottomColor = System.Drawing.Color.Black
        Me.Label166.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Border.LeftColor = System.Drawing.Color.Black
        Me.Label166.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Border.RightColor = System.Drawing.Color.Black
        Me.Label166.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Border.TopColor = System.Drawing.Color.Black
        Me.Label166.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label166.Height = 0.3937008!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 3.149606!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "text-align: left; "
        Me.Label166.Text = "  ="
        Me.Label166.Top = 2.165354!
        Me.Label166.Width = 0.328084!
        '
        'Label167
        '
        Me.Label167.Border.BottomColor = System.Drawing.Color.Black
        Me.Label167.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.LeftColor = System.Drawing.Color.Black
        Me.Label167.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.RightColor = System.Drawing.Color.Black
        Me.Label167.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.Border.TopColor = System.Drawing.Color.Black
        Me.Label167.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label167.DataField = "SFaiS11"
        Me.Label167.Height = 0.3937008!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 3.47769!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "text-align: left; "
        Me.Label167.Text = "0000.0"
        Me.Label167.Top = 2.165354!
        Me.Label167.Width = 0.4593175!
        '
        'Label168
        '
        Me.Label168.Border.BottomColor = System.Drawing.Color.Black
        Me.Label168.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.LeftColor = System.Drawing.Color.Black
        Me.Label168.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.RightColor = System.Drawing.Color.Black
        Me.Label168.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Border.TopColor = System.Drawing.Color.Black
        Me.Label168.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label168.Height = 0.3937008!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 4.002625!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "text-align: left; "
        Me.Label168.Text = "(°)"
        Me.Label168.Top = 2.165354!
        Me.Label168.Width = 0.328084!
        '
        'Label169
        '
        Me.Label169.Border.BottomColor = System.Drawing.Color.Black
        Me.Label169.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.LeftColor = System.Drawing.Color.Black
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.RightColor = System.Drawing.Color.Black
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.TopColor = System.Drawing.Color.Black
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Height = 0.1968504!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 0.3937007!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "text-align: left; "
        Me.Label169.Text = "Hyf  ="
        Me.Label169.Top = 2.624672!
        Me.Label169.Width = 0.5249344!
        '
        'Label170
        '
        Me.Label170.Border.BottomColor = System.Drawing.Color.Black
        Me.Label170.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.LeftColor = System.Drawing.Color.Black
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.RightColor = System.Drawing.Color.Black
        Me.Label170.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.TopColor = System.Drawing.Color.Black
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Height = 0.1968504!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.9186351!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "text-align: left; "
        Me.Label170.Text = "Tf' ・ | cosφ   - cosφ   | "
        Me.Label170.Top = 2.624672!
        Me.Label170.Width = 1.784123!
        '
        'Label171
        '
        Me.Label171.Border.BottomColor = System.Drawing.Color.Black
        Me.Label171.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.LeftColor = System.Drawing.Color.Black
        Me.Label171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.RightColor = System.Drawing.Color.Black
        Me.Label171.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.TopColor = System.Drawing.Color.Black
        Me.Label171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Height = 0.1968504!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 2.702758!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "text-align: center; "
        Me.Label171.Text = "="
        Me.Label171.Top = 2.624672!
        Me.Label171.Width = 0.2447506!
        '
        'Label173
        '
        Me.Label173.Border.BottomColor = System.Drawing.Color.Black
        Me.Label173.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.LeftColor = System.Drawing.Color.Black
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.RightColor = System.Drawing.Color.Black
        Me.Label173.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.TopColor = System.Drawing.Color.Black
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.DataField = "SHYFE"
        Me.Label173.Height = 0.1968504!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 0.9186351!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "text-align: left; "
        Me.Label173.Text = "0000.00"
        Me.Label173.Top = 2.821522!
        Me.Label173.Width = 0.5249343!
        '
        'Label174
        '
        Me.Label174.Border.BottomColor = System.Drawing.Color.Black
        Me.Label174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.LeftColor = System.Drawing.Color.Black
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.RightColor = System.Drawing.Color.Black
        Me.Label174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.TopColor = System.Drawing.Color.Black
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Height = 0.1968504!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 1.44357!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "text-align: left; "
        Me.Label174.Text = "(kN)"
        Me.Label174.Top = 2.821522!
        Me.Label174.Width = 0.3280842!
        '
        'Label175
        '
        Me.Label175.Border.BottomColor = System.Drawing.Color.Black
        Me.Label175.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.LeftColor = System.Drawing.Color.Black
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.RightColor = System.Drawing.Color.Black
        Me.Label175.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.TopColor = System.Drawing.Color.Black
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.DataField = "HChuTmaxMS"
        Me.Label175.Height = 0.1968504!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 2.947508!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "text-align: left; "
        Me.Label175.Text = "000.00"
        Me.Label175.Top = 1.377953!
        Me.Label175.Width = 0.4593177!
        '
        'Label176
        '
        Me.Label176.Border.BottomColor = System.Drawing.Color.Black
        Me.Label176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.LeftColor = System.Drawing.Color.Black
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.RightColor = System.Drawing.Color.Black
        Me.Label176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.TopColor = System.Drawing.Color.Black
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.DataField = "HChuTmaxMF"
        Me.Label176.Height = 0.1968503!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 2.947508!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "text-align: left; "
        Me.Label176.Text = "000.00"
        Me.Label176.Top = 2.624672!
        Me.Label176.Width = 0.4593177!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.Black
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.LeftColor = System.Drawing.Color.Black
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.RightColor = System.Drawing.Color.Black
        Me.Label177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.TopColor = System.Drawing.Color.Black
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Height = 0.1968504!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 3.406826!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "text-align: left; "
        Me.Label177.Text = "× | cos("
        Me.Label177.Top = 1.377953!
        Me.Label177.Width = 0.5967845!
        '
        'Label178
        '
        Me.Label178.Border.BottomColor = System.Drawing.Color.Black
        Me.Label178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.LeftColor = System.Drawing.Color.Black
        Me.Label178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.RightColor = System.Drawing.Color.Black
        Me.Label178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.TopColor = System.Drawing.Color.Black
        Me.Label178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Height = 0.1239339!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 2.423639!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label178.Text = "S1'"
        Me.Label178.Top = 1.440454!
        Me.Label178.Width = 0.1802002!
        '
        'Label179
        '
        Me.Label179.Border.BottomColor = System.Drawing.Color.Black
        Me.Label179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.LeftColor = System.Drawing.Color.Black
        Me.Label179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.RightColor = System.Drawing.Color.Black
        Me.Label179.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.TopColor = System.Drawing.Color.Black
        Me.Label179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Height = 0.1239339!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 1.798721!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label179.Text = "S2"
        Me.Label179.Top = 1.440454!
        Me.Label179.Width = 0.1802002!
        '
        'Label180
        '
        Me.Label180.Border.BottomColor = System.Drawing.Color.Black
        Me.Label180.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.LeftColor = System.Drawing.Color.Black
        Me.Label180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.RightColor = System.Drawing.Color.Black
        Me.Label180.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.TopColor = System.Drawing.Color.Black
        Me.Label180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.DataField = "SFaiS2"
        Me.Label180.Height = 0.1968504!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 4.003611!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "text-align: center; "
        Me.Label180.Text = "0000.0"
        Me.Label180.Top = 1.377953!
        Me.Label180.Width = 0.4593174!
        '
        'Label181
        '
        Me.Label181.Border.BottomColor = System.Drawing.Color.Black
        Me.Label181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.LeftColor = System.Drawing.Color.Black
        Me.Label181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.RightColor = System.Drawing.Color.Black
        Me.Label181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.TopColor = System.Drawing.Color.Black
        Me.Label181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Height = 0.1968504!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 3.406826!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: left; "
        Me.Label181.Text = "× | cos("
        Me.Label181.Top = 2.624672!
        Me.Label181.Width = 0.5967845!
        '
        'Label278
        '
        Me.Label278.Border.BottomColor = System.Drawing.Color.Black
        Me.Label278.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.LeftColor = System.Drawing.Color.Black
        Me.Label278.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.RightColor = System.Drawing.Color.Black
        Me.Label278.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.TopColor = System.Drawing.Color.Black
        Me.Label278.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.DataField = "SFaiF2"
        Me.Label278.Height = 0.1968503!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 4.003611!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "text-align: center; "
        Me.Label278.Text = "0000.0"
        Me.Label278.Top = 2.624672!
        Me.Label278.Width = 0.4593174!
        '
        'Label182
        '
        Me.Label182.Border.BottomColor = System.Drawing.Color.Black
        Me.Label182.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.LeftColor = System.Drawing.Color.Black
        Me.Label182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.RightColor = System.Drawing.Color.Black
        Me.Label182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.TopColor = System.Drawing.Color.Black
        Me.Label182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Height = 0.1968504!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 4.462928!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: left; "
        Me.Label182.Text = ") - cos("
        Me.Label182.Top = 1.377953!
        Me.Label182.Width = 0.528051!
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
        Me.Label184.Left = 4.990979!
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
        Me.Label185.Left = 5.450296!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: left; "
        Me.Label185.Text = ") | "
        Me.Label185.Top = 1.377953!
        Me.Label185.Width = 0.2624671!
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
        Me.Label186.Left = 4.462928!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: left; "
        Me.Label186.Text = ") - cos("
        Me.Label186.Top = 2.624672!
        Me.Label186.Width = 0.528051!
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
        Me.Label187.Left = 4.990979!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "text-align: center; "
        Me.Label187.Text = "0000.0"
        Me.Label187.Top = 2.624672!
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
        Me.Label190.Left = 5.450296!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: left; "
        Me.Label190.Text = ") | "
        Me.Label190.Top = 2.624672!
        Me.Label190.Width = 0.2624671!
        '
        'Label247
        '
        Me.Label247.Border.BottomColor = System.Drawing.Color.Black
        Me.Label247.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.LeftColor = System.Drawing.Color.Black
        Me.Label247.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.RightColor = System.Drawing.Color.Black
        Me.Label247.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Border.TopColor = System.Drawing.Color.Black
        Me.Label247.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label247.Height = 0.1968504!
        Me.Label247.HyperLink = Nothing
        Me.Label247.Left = 2.293307!
        Me.Label247.Name = "Label247"
        Me.Label247.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label247.Text = "-1"
        Me.Label247.Top = 0.9810534!
        Me.Label247.Width = 0.1312337!
        '
        'Label248
        '
        Me.Label248.Border.BottomColor = System.Drawing.Color.Black
        Me.Label248.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.LeftColor = System.Drawing.Color.Black
        Me.Label248.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.RightColor = System.Drawing.Color.Black
        Me.Label248.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.TopColor = System.Drawing.Color.Black
        Me.Label248.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Height = 0.1968504!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 2.296588!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label248.Text = "-1"
        Me.Label248.Top = 2.230971!
        Me.Label248.Width = 0.1312337!
        '
        'Label136
        '
        Me.Label136.Border.BottomColor = System.Drawing.Color.Black
        Me.Label136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.LeftColor = System.Drawing.Color.Black
        Me.Label136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.RightColor = System.Drawing.Color.Black
        Me.Label136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Border.TopColor = System.Drawing.Color.Black
        Me.Label136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label136.Height = 0.1968504!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.3937007!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "text-align: left; "
        Me.Label136.Text = "     ="
        Me.Label136.Top = 1.574803!
        Me.Label136.Width = 0.5249344!
        '
        'Label172
        '
        Me.Label172.Border.BottomColor = System.Drawing.Color.Black
        Me.Label172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.LeftColor = System.Drawing.Color.Black
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.RightColor = System.Drawing.Color.Black
        Me.Label172.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.TopColor = System.Drawing.Color.Black
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Height = 0.1968504!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 0.3937007!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "text-align: left; "
        Me.Label172.Text = "     ="

    End Sub
End Class
