Partial Public Class Shityu_3
    Inherits Global.junkan.Base_ShityuSI

    'メモ: 
    '以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label165.Border.BottomColor = System.Drawing.Color.Black
        Me.Label165.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.LeftColor = System.Drawing.Color.Black
        Me.Label165.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.RightColor = System.Drawing.Color.Black
        Me.Label165.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Border.TopColor = System.Drawing.Color.Black
        Me.Label165.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label165.Height = 0.3937007!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.3937007!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "text-align: left; "
        Me.Label165.Text = "     ="
        Me.Label165.Top = 9.711286!
        Me.Label165.Width = 0.5249344!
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
        Me.Label166.Height = 0.3937007!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 1.706037!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "text-align: center; "
        Me.Label166.Text = "1 +"
        Me.Label166.Top = 9.251968!
        Me.Label166.Width = 0.2624672!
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
        Me.Label180.Height = 0.1968504!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 0.9186351!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "text-align: center; "
        Me.Label180.Text = "1"
        Me.Label180.Top = 9.711286!
        Me.Label180.Width = 0.1312336!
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
        Me.Label181.Left = 0.9186351!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: center; "
        Me.Label181.Text = "2"
        Me.Label181.Top = 9.908136!
        Me.Label181.Width = 0.1312336!
        '
        'Line26
        '
        Me.Line26.Border.BottomColor = System.Drawing.Color.Black
        Me.Line26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.LeftColor = System.Drawing.Color.Black
        Me.Line26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.RightColor = System.Drawing.Color.Black
        Me.Line26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.TopColor = System.Drawing.Color.Black
        Me.Line26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Height = 0!
        Me.Line26.Left = 0.9186351!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 9.908136!
        Me.Line26.Width = 0.1312339!
        Me.Line26.X1 = 0.9186351!
        Me.Line26.X2 = 1.049869!
        Me.Line26.Y1 = 9.908136!
        Me.Line26.Y2 = 9.908136!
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
        Me.Label182.Height = 0.3937008!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 1.049869!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: center; "
        Me.Label182.Text = "×"
        Me.Label182.Top = 9.711286!
        Me.Label182.Width = 0.1968504!
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black
        Me.Label183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black
        Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.RightColor = System.Drawing.Color.Black
        Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.TopColor = System.Drawing.Color.Black
        Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Height = 0.3937007!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 1.377953!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "text-align: center; "
        Me.Label183.Text = "1 +"
        Me.Label183.Top = 9.711286!
        Me.Label183.Width = 0.2624672!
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
        Me.Label184.Height = 0.3937007!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 1.246719!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label184.Text = "{"
        Me.Label184.Top = 9.711286!
        Me.Label184.Width = 0.1312337!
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
        Me.Label185.Height = 0.3937007!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 1.771654!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: center; "
        Me.Label185.Text = "1 +"
        Me.Label185.Top = 9.711286!
        Me.Label185.Width = 0.2624672!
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
        Me.Label186.Height = 0.3937007!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 2.165354!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: center; "
        Me.Label186.Text = "1 +"
        Me.Label186.Top = 9.711286!
        Me.Label186.Width = 0.2624672!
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
        Me.Label187.Height = 0.3937006!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 2.034121!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label187.Text = "("
        Me.Label187.Top = 9.711286!
        Me.Label187.Width = 0.1312335!
        '
        'Label188
        '
        Me.Label188.Border.BottomColor = System.Drawing.Color.Black
        Me.Label188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.LeftColor = System.Drawing.Color.Black
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.RightColor = System.Drawing.Color.Black
        Me.Label188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.Black
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Height = 0.1968503!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 4.199475!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "text-align: left; "
        Me.Label188.Text = ")"
        Me.Label188.Top = 9.908136!
        Me.Label188.Width = 0.06561666!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.Black
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.Black
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.RightColor = System.Drawing.Color.Black
        Me.Label189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.Black
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Height = 0.3937007!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 4.265092!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label189.Text = "）"
        Me.Label189.Top = 9.711286!
        Me.Label189.Width = 0.1312337!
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
        Me.Label190.Height = 0.3937008!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 4.396326!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: center; "
        Me.Label190.Text = "×"
        Me.Label190.Top = 9.711286!
        Me.Label190.Width = 0.1968505!
        '
        'Label191
        '
        Me.Label191.Border.BottomColor = System.Drawing.Color.Black
        Me.Label191.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.LeftColor = System.Drawing.Color.Black
        Me.Label191.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.RightColor = System.Drawing.Color.Black
        Me.Label191.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.Border.TopColor = System.Drawing.Color.Black
        Me.Label191.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label191.DataField = "DeleBF"
        Me.Label191.Height = 0.3937007!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 4.593176!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "text-align: left; "
        Me.Label191.Text = "00.00000"
        Me.Label191.Top = 9.711286!
        Me.Label191.Width = 0.5905512!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.Black
        Me.Label192.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.LeftColor = System.Drawing.Color.Black
        Me.Label192.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.RightColor = System.Drawing.Color.Black
        Me.Label192.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Border.TopColor = System.Drawing.Color.Black
        Me.Label192.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label192.Height = 0.3937009!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 5.31496!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "text-align: left; "
        Me.Label192.Text = "  ="
        Me.Label192.Top = 9.711286!
        Me.Label192.Width = 0.328084!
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
        Me.Label193.DataField = "EEBF"
        Me.Label193.Height = 0.3937008!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 5.643045!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "text-align: left; "
        Me.Label193.Text = "00.000"
        Me.Label193.Top = 9.711286!
        Me.Label193.Width = 0.6853673!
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
        Me.Label203.Left = 2.427821!
        Me.Label203.Name = "Label203"
        Me.Label203.Style = "text-align: center; "
        Me.Label203.Text = "3"
        Me.Label203.Top = 9.711286!
        Me.Label203.Width = 1.83727!
        '
        'Line27
        '
        Me.Line27.Border.BottomColor = System.Drawing.Color.Black
        Me.Line27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.LeftColor = System.Drawing.Color.Black
        Me.Line27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.RightColor = System.Drawing.Color.Black
        Me.Line27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.TopColor = System.Drawing.Color.Black
        Me.Line27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Height = 0!
        Me.Line27.Left = 2.427821!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 9.908136!
        Me.Line27.Width = 1.837271!
        Me.Line27.X1 = 2.427821!
        Me.Line27.X2 = 4.265092!
        Me.Line27.Y1 = 9.908136!
        Me.Line27.Y2 = 9.908136!
        '
        'Line44
        '
        Me.Line44.Border.BottomColor = System.Drawing.Color.Black
        Me.Line44.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.LeftColor = System.Drawing.Color.Black
        Me.Line44.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.RightColor = System.Drawing.Color.Black
        Me.Line44.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Border.TopColor = System.Drawing.Color.Black
        Me.Line44.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line44.Height = 0!
        Me.Line44.Left = 1.771654!
        Me.Line44.LineWeight = 1.0!
        Me.Line44.Name = "Line44"
        Me.Line44.Top = 9.711287!
        Me.Line44.Width = 3.412073!
        Me.Line44.X1 = 1.771654!
        Me.Line44.X2 = 5.183727!
        Me.Line44.Y1 = 9.711287!
        Me.Line44.Y2 = 9.711287!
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
        Me.Label216.Height = 0.3937007!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 5.183727!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label216.Text = "}"
        Me.Label216.Top = 9.711286!
        Me.Label216.Width = 0.1312337!
        '
        'Line32
        '
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Height = 0!
        Me.Line32.Left = 0.9770341!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 6.75418!
        Me.Line32.Width = 0!
        Me.Line32.X1 = 0.9770341!
        Me.Line32.X2 = 0.9770341!
        Me.Line32.Y1 = 6.75418!
        Me.Line32.Y2 = 6.75418!
        '
        'Line33
        '
        Me.Line33.Border.BottomColor = System.Drawing.Color.Black
        Me.Line33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.LeftColor = System.Drawing.Color.Black
        Me.Line33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.RightColor = System.Drawing.Color.Black
        Me.Line33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.TopColor = System.Drawing.Color.Black
        Me.Line33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Height = 0.02371073!
        Me.Line33.Left = 0.9773621!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 6.764111!
        Me.Line33.Width = 0.01264191!
        Me.Line33.X1 = 0.9773621!
        Me.Line33.X2 = 0.990004!
        Me.Line33.Y1 = 6.787822!
        Me.Line33.Y2 = 6.764111!
        '
        'Line34
        '
        Me.Line34.Border.BottomColor = System.Drawing.Color.Black
        Me.Line34.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Border.LeftColor = System.Drawing.Color.Black
        Me.Line34.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Border.RightColor = System.Drawing.Color.Black
        Me.Line34.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Border.TopColor = System.Drawing.Color.Black
        Me.Line34.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line34.Height = 0.04166985!
        Me.Line34.Left = 0.9889802!
        Me.Line34.LineWeight = 1.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Top = 6.765791!
        Me.Line34.Width = 0.01562488!
        Me.Line34.X1 = 0.9889802!
        Me.Line34.X2 = 1.004605!
        Me.Line34.Y1 = 6.765791!
        Me.Line34.Y2 = 6.807461!
        '
        'Line35
        '
        Me.Line35.Border.BottomColor = System.Drawing.Color.Black
        Me.Line35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.LeftColor = System.Drawing.Color.Black
        Me.Line35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.RightColor = System.Drawing.Color.Black
        Me.Line35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.TopColor = System.Drawing.Color.Black
        Me.Line35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Height = 0.166666!
        Me.Line35.Left = 1.004603!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 6.625164!
        Me.Line35.Width = 0.04166603!
        Me.Line35.X1 = 1.046269!
        Me.Line35.X2 = 1.004603!
        Me.Line35.Y1 = 6.625164!
        Me.Line35.Y2 = 6.79183!
        '
        'Line36
        '
        Me.Line36.Border.BottomColor = System.Drawing.Color.Black
        Me.Line36.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Border.LeftColor = System.Drawing.Color.Black
        Me.Line36.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Border.RightColor = System.Drawing.Color.Black
        Me.Line36.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Border.TopColor = System.Drawing.Color.Black
        Me.Line36.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line36.Height = 0!
        Me.Line36.Left = 3.164534!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Top = 6.75418!
        Me.Line36.Width = 0!
        Me.Line36.X1 = 3.164534!
        Me.Line36.X2 = 3.164534!
        Me.Line36.Y1 = 6.75418!
        Me.Line36.Y2 = 6.75418!
        '
        'Line37
        '
        Me.Line37.Border.BottomColor = System.Drawing.Color.Black
        Me.Line37.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.LeftColor = System.Drawing.Color.Black
        Me.Line37.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.RightColor = System.Drawing.Color.Black
        Me.Line37.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Border.TopColor = System.Drawing.Color.Black
        Me.Line37.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line37.Height = 0.02371073!
        Me.Line37.Left = 3.164862!
        Me.Line37.LineWeight = 1.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 6.764111!
        Me.Line37.Width = 0.01264215!
        Me.Line37.X1 = 3.164862!
        Me.Line37.X2 = 3.177504!
        Me.Line37.Y1 = 6.787822!
        Me.Line37.Y2 = 6.764111!
        '
        'Line38
        '
        Me.Line38.Border.BottomColor = System.Drawing.Color.Black
        Me.Line38.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.LeftColor = System.Drawing.Color.Black
        Me.Line38.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.RightColor = System.Drawing.Color.Black
        Me.Line38.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Border.TopColor = System.Drawing.Color.Black
        Me.Line38.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line38.Height = 0.04166985!
        Me.Line38.Left = 3.17648!
        Me.Line38.LineWeight = 1.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Top = 6.765791!
        Me.Line38.Width = 0.015625!
        Me.Line38.X1 = 3.17648!
        Me.Line38.X2 = 3.192105!
        Me.Line38.Y1 = 6.765791!
        Me.Line38.Y2 = 6.807461!
        '
        'Line39
        '
        Me.Line39.Border.BottomColor = System.Drawing.Color.Black
        Me.Line39.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Border.LeftColor = System.Drawing.Color.Black
        Me.Line39.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Border.RightColor = System.Drawing.Color.Black
        Me.Line39.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Border.TopColor = System.Drawing.Color.Black
        Me.Line39.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line39.Height = 0.166666!
        Me.Line39.Left = 3.192103!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Top = 6.625164!
        Me.Line39.Width = 0.04166603!
        Me.Line39.X1 = 3.233769!
        Me.Line39.X2 = 3.192103!
        Me.Line39.Y1 = 6.625164!
        Me.Line39.Y2 = 6.79183!
        '
        'Line52
        '
        Me.Line52.Border.BottomColor = System.Drawing.Color.Black
        Me.Line52.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Border.LeftColor = System.Drawing.Color.Black
        Me.Line52.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Border.RightColor = System.Drawing.Color.Black
        Me.Line52.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Border.TopColor = System.Drawing.Color.Black
        Me.Line52.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line52.Height = 0.3333368!
        Me.Line52.Left = 1.681359!
        Me.Line52.LineWeight = 1.0!
        Me.Line52.Name = "Line52"
        Me.Line52.Top = 9.715633!
        Me.Line52.Width = 0.09374893!
        Me.Line52.X1 = 1.775108!
        Me.Line52.X2 = 1.681359!
        Me.Line52.Y1 = 9.715633!
        Me.Line52.Y2 = 10.04897!
        '
        'Line53
        '
        Me.Line53.Border.BottomColor = System.Drawing.Color.Black
        Me.Line53.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Border.LeftColor = System.Drawing.Color.Black
        Me.Line53.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Border.RightColor = System.Drawing.Color.Black
        Me.Line53.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Border.TopColor = System.Drawing.Color.Black
        Me.Line53.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line53.Height = 0.04166985!
        Me.Line53.Left = 1.665736!
        Me.Line53.LineWeight = 1.0!
        Me.Line53.Name = "Line53"
        Me.Line53.Top = 10.02293!
        Me.Line53.Width = 0.015625!
        Me.Line53.X1 = 1.665736!
        Me.Line53.X2 = 1.681361!
        Me.Line53.Y1 = 10.02293!
        Me.Line53.Y2 = 10.0646!
        '
        'Line54
        '
        Me.Line54.Border.BottomColor = System.Drawing.Color.Black
        Me.Line54.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Border.LeftColor = System.Drawing.Color.Black
        Me.Line54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Border.RightColor = System.Drawing.Color.Black
        Me.Line54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Border.TopColor = System.Drawing.Color.Black
        Me.Line54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line54.Height = 0.02371025!
        Me.Line54.Left = 1.654117!
        Me.Line54.LineWeight = 1.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Top = 10.02125!
        Me.Line54.Width = 0.01264298!
        Me.Line54.X1 = 1.654117!
        Me.Line54.X2 = 1.66676!
        Me.Line54.Y1 = 10.04496!
        Me.Line54.Y2 = 10.02125!
        '
        'Line55
        '
        Me.Line55.Border.BottomColor = System.Drawing.Color.Black
        Me.Line55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Border.LeftColor = System.Drawing.Color.Black
        Me.Line55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Border.RightColor = System.Drawing.Color.Black
        Me.Line55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Border.TopColor = System.Drawing.Color.Black
        Me.Line55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line55.Height = 0!
        Me.Line55.Left = 1.709154!
        Me.Line55.LineWeight = 1.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Top = 9.252954!
        Me.Line55.Width = 2.099573!
        Me.Line55.X1 = 1.709154!
        Me.Line55.X2 = 3.808727!
        Me.Line55.Y1 = 9.252954!
        Me.Line55.Y2 = 9.252954!
        '
        'Line56
        '
        Me.Line56.Border.BottomColor = System.Drawing.Color.Black
        Me.Line56.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Border.LeftColor = System.Drawing.Color.Black
        Me.Line56.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Border.RightColor = System.Drawing.Color.Black
        Me.Line56.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Border.TopColor = System.Drawing.Color.Black
        Me.Line56.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line56.Height = 0.3333359!
        Me.Line56.Left = 1.618859!
        Me.Line56.LineWeight = 1.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Top = 9.246883!
        Me.Line56.Width = 0.09374893!
        Me.Line56.X1 = 1.712608!
        Me.Line56.X2 = 1.618859!
        Me.Line56.Y1 = 9.246883!
        Me.Line56.Y2 = 9.580219!
        '
        'Line57
        '
        Me.Line57.Border.BottomColor = System.Drawing.Color.Black
        Me.Line57.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Border.LeftColor = System.Drawing.Color.Black
        Me.Line57.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Border.RightColor = System.Drawing.Color.Black
        Me.Line57.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Border.TopColor = System.Drawing.Color.Black
        Me.Line57.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line57.Height = 0.04166985!
        Me.Line57.Left = 1.603236!
        Me.Line57.LineWeight = 1.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Top = 9.55418!
        Me.Line57.Width = 0.015625!
        Me.Line57.X1 = 1.603236!
        Me.Line57.X2 = 1.618861!
        Me.Line57.Y1 = 9.55418!
        Me.Line57.Y2 = 9.59585!
        '
        'Line58
        '
        Me.Line58.Border.BottomColor = System.Drawing.Color.Black
        Me.Line58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Border.LeftColor = System.Drawing.Color.Black
        Me.Line58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Border.RightColor = System.Drawing.Color.Black
        Me.Line58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Border.TopColor = System.Drawing.Color.Black
        Me.Line58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line58.Height = 0.02371025!
        Me.Line58.Left = 1.591617!
        Me.Line58.LineWeight = 1.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Top = 9.552502!
        Me.Line58.Width = 0.01264298!
        Me.Line58.X1 = 1.591617!
        Me.Line58.X2 = 1.60426!
        Me.Line58.Y1 = 9.576212!
        Me.Line58.Y2 = 9.552502!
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
        Me.Label119.DataField = "Arufa"
        Me.Label119.Height = 0.328084!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 4.527559!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = ""
        Me.Label119.Text = "00.00"
        Me.Label119.Top = 8.39895!
        Me.Label119.Width = 0.3937008!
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
        Me.Label148.Height = 0.1968505!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 5.052494!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label148.Text = "2"
        Me.Label148.Top = 8.464566!
        Me.Label148.Width = 0.1312336!
        '
        'Line20
        '
        Me.Line20.Border.BottomColor = System.Drawing.Color.Black
        Me.Line20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.LeftColor = System.Drawing.Color.Black
        Me.Line20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.RightColor = System.Drawing.Color.Black
        Me.Line20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.TopColor = System.Drawing.Color.Black
        Me.Line20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Height = 0!
        Me.Line20.Left = 2.952756!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 8.464567!
        Me.Line20.Width = 2.230971!
        Me.Line20.X1 = 2.952756!
        Me.Line20.X2 = 5.183727!
        Me.Line20.Y1 = 8.464567!
        Me.Line20.Y2 = 8.464567!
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
        Me.Label149.Height = 0.3937005!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 1.64042!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "text-align: center; "
        Me.Label149.Text = "・"
        Me.Label149.Top = 7.874016!
        Me.Label149.Width = 0.1968503!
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
        Me.Label150.Height = 0.1968505!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 3.083989!
        Me.Label150.Name = "Label150"
    End Sub

End Class
