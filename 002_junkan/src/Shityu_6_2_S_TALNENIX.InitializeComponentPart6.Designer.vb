Partial Public Class Shityu_6_2_S_TALNENIX
    Inherits Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Me.Label161.Top = 2.230971!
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
        Me.Label162.Top = 2.230971!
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
        Me.Label163.Top = 2.230971!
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
        Me.Line16.Top = 2.427822!
        Me.Line16.Width = 0.4593179!
        Me.Line16.X1 = 2.559055!
        Me.Line16.X2 = 3.018373!
        Me.Line16.Y1 = 2.427822!
        Me.Line16.Y2 = 2.427822!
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
        Me.Label164.Top = 2.230971!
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
        Me.Label166.Top = 2.230971!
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
        Me.Label167.Top = 2.230971!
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
        Me.Label168.Top = 2.230971!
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
        Me.Label170.Text = "Tf ・ | cosφ  - cosφ  | "
        Me.Label170.Top = 2.624672!
        Me.Label170.Width = 1.600805!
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
        Me.Label171.Left = 2.51944!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "text-align: center; "
        Me.Label171.Text = "="
        Me.Label171.Top = 2.624672!
        Me.Label171.Width = 0.2760006!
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
        Me.Label173.Text = "000000.00"
        Me.Label173.Top = 2.887139!
        Me.Label173.Width = 0.656168!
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
        Me.Label175.DataField = "HChuTmaxS"
        Me.Label175.Height = 0.1968504!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 2.795439!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "text-align: left; "
        Me.Label175.Text = "00000.00"
        Me.Label175.Top = 1.377953!
        Me.Label175.Width = 0.5905513!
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
        Me.Label176.DataField = "Tmax1_f"
        Me.Label176.Height = 0.1968503!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 2.79544!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "text-align: left; "
        Me.Label176.Text = "00000.00"
        Me.Label176.Top = 2.624672!
        Me.Label176.Width = 0.5905513!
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
        Me.Label177.Left = 3.385992!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "text-align: left; "
        Me.Label177.Text = "× | cos("
        Me.Label177.Top = 1.377953!
        Me.Label177.Width = 0.5967846!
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
        Me.Label178.Height = 0.1239338!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 2.302821!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label178.Text = "S1'"
        Me.Label178.Top = 1.430036!
        Me.Label178.Width = 0.1697835!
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
        Me.Label179.Height = 0.1239338!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 1.722687!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label179.Text = "S2"
        Me.Label179.Top = 1.430036!
        Me.Label179.Width = 0.1697835!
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
        Me.Label180.Left = 3.982776!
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
        Me.Label181.Left = 3.385992!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "text-align: left; "
        Me.Label181.Text = "× | cos("
        Me.Label181.Top = 2.624672!
        Me.Label181.Width = 0.5967846!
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
        Me.Label278.Left = 3.982776!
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
        Me.Label182.Left = 4.442093!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "text-align: left; "
        Me.Label182.Text = ") - cos("
        Me.Label182.Top = 1.377953!
        Me.Label182.Width = 0.5384676!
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
        Me.Label184.Left = 4.980561!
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
        Me.Label185.Left = 5.439878!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "text-align: left; "
        Me.Label185.Text = ") | "
        Me.Label185.Top = 1.377953!
        Me.Label185.Width = 0.5249342!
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
        Me.Label186.Left = 4.442094!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "text-align: left; "
        Me.Label186.Text = ") - cos("
        Me.Label186.Top = 2.624672!
        Me.Label186.Width = 0.5384676!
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
        Me.Label187.Left = 4.980561!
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
        Me.Label190.Left = 5.439878!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "text-align: left; "
        Me.Label190.Text = ") | "
        Me.Label190.Top = 2.624672!
        Me.Label190.Width = 0.5249342!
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
        Me.Label234.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "& _ 
            ""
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
        Me.Label235.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "& _ 
            ""
        Me.Label235.Text = "-1"
        Me.Label235.Top = 2.296588!
        Me.Label235.Width = 0.1312336!
        '
        'Label18
        '
        Me.Label18.Border.BottomColor = System.Drawing.Color.Black
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.LeftColor = System.Drawing.Color.Black
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.RightColor = System.Drawing.Color.Black
        Me.Label18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.TopColor = System.Drawing.Color.Black
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Height = 0.1968504!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.3937007!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "text-align: left; "
        Me.Label18.Text = "     ="
        Me.Label18.Top = 1.64042!
        Me.Label18.Width = 0.5249344!
        '
        'Label19
        '
        Me.Label19.Border.BottomColor = System.Drawing.Color.Black
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.LeftColor = System.Drawing.Color.Black
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.RightColor = System.Drawing.Color.Black
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.TopColor = System.Drawing.Color.Black
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Height = 0.1968504!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.3937007!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "text-align: left; "
        Me.Label19.Text = "     ="
        Me.Label19.Top = 2.887139!
        Me.Label19.Width = 0.5249344!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.Black
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.LeftColor = System.Drawing.Color.Black
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.RightColor = System.Drawing.Color.Black
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.TopColor = System.Drawing.Color.Black
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Height = 0.1968503!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 1.64042!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "text-align: left; "
        Me.Label82.Text = "(kgf)"
        Me.Label82.Top = 2.887139!
        Me.Label82.Width = 0.5249344!
        '
        'Label88
        '
        Me.Label88.Border.BottomColor = System.Drawing.Color.Black
        Me.Label88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.LeftColor = System.Drawing.Color.Black
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.RightColor = System.Drawing.Color.Black
        Me.Label88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.TopColor = System.Drawing.Color.Black
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Height = 0.1239338!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 1.722687!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label88.Text = "f2"
        Me.Label88.Top = 2.681053!
        Me.Label88.Width = 0.1697835!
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
        Me.Label136.Height = 0.1239338!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 2.302821!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
        Me.Label136.Text = "f1'"
        Me.Label136.Top = 2.681053!
        Me.Label136.Width = 0.1697835!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0.0!
        Me.GroupFooter2.Name = "GroupFooter2"
        Me.GroupFooter2.Visible = False
        '
        'Tyuukan
        '
        Me.Tyuukan.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.Label198, Me.Label199, Me.Label200, Me.Label201, Me.Label197, Me.Label202, Me.Label203, Me.Label204, Me.Label205, Me.Label206, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.Label214, Me.Label215, Me.Label216, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.Label222, Me.Label223, Me.Label242, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Label228, Me.Label229, Me.Label230, Me.Label232, Me.Label233, Me.Label83, Me.Label85, Me.Label87})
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
        Me.Label196.Text = "μ  ・ V   + Te ・ | cosφ   - cosφ  |"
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
        Me.Label198.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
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
        Me.Label199.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "& _ 
            ""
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
        Me.Label200.Height = 0.1968504!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 3.169375!
    End Sub

End Class
