Partial Public Class Wire_3_5_TALNENIX
    Inherits Base_WireTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).DataField = "Arufa"
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label176.HyperLink = Nothing
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Left = 4.199475!
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Name = "Label176"
        Me.Label176.Style = ""
        Me.Label176.Text = "00.00"
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label176, DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        '
        'Label174
        '
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label174.HyperLink = Nothing
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Left = 3.608924!
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Name = "Label174"
        Me.Label174.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label174.Text = "2"
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label174, DataDynamics.ActiveReports.ARControl).Width = 0.06561681!
        '
        'Label173
        '
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).DataField = "S2"
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label173.HyperLink = Nothing
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Left = 3.149606!
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Name = "Label173"
        Me.Label173.Style = "text-align: center; "
        Me.Label173.Text = "0.0000"
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label173, DataDynamics.ActiveReports.ARControl).Width = 0.4593177!
        '
        'Label91
        '
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Height = 0.1968502!
        Me.Label91.HyperLink = Nothing
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Left = 2.821522!
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Name = "Label91"
        Me.Label91.Style = "text-align: left; "
        Me.Label91.Text = "8 × "
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label91, DataDynamics.ActiveReports.ARControl).Width = 0.3280841!
        '
        'Label92
        '
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label92.HyperLink = Nothing
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Name = "Label92"
        Me.Label92.Style = "text-align: left; "
        Me.Label92.Text = "     ="
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label92, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label165
        '
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label165.HyperLink = Nothing
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Name = "Label165"
        Me.Label165.Style = "text-align: center; "
        Me.Label165.Text = "1"
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label165, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label166
        '
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label166.HyperLink = Nothing
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Name = "Label166"
        Me.Label166.Style = "text-align: center; "
        Me.Label166.Text = "2"
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label166, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Line20
        '
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        Me.Line20.LineWeight = 1.0!
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Name = "Line20"
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Line20, DataDynamics.ActiveReports.ARControl).Width = 0.131234!
        Me.Line20.X1 = 1.312336!
        Me.Line20.X2 = 1.44357!
        Me.Line20.Y1 = 5.839895!
        Me.Line20.Y2 = 5.839895!
        '
        'Label167
        '
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label167.HyperLink = Nothing
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Left = 1.44357!
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Name = "Label167"
        Me.Label167.Style = "text-align: center; "
        Me.Label167.Text = "×"
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label167, DataDynamics.ActiveReports.ARControl).Width = 0.1968504!
        '
        'Label168
        '
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label168.HyperLink = Nothing
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Left = 1.771654!
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Name = "Label168"
        Me.Label168.Style = "text-align: center; "
        Me.Label168.Text = "1 +"
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label168, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label169
        '
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label169.HyperLink = Nothing
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Left = 1.64042!
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Name = "Label169"
        Me.Label169.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label169.Text = "{"
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label169, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label170
        '
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label170.HyperLink = Nothing
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Left = 2.165354!
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Name = "Label170"
        Me.Label170.Style = "text-align: center; "
        Me.Label170.Text = "1 +"
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label170, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label94
        '
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label94.HyperLink = Nothing
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Left = 2.559055!
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Name = "Label94"
        Me.Label94.Style = "text-align: center; "
        Me.Label94.Text = "1 +"
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label94, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label175
        '
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label175.HyperLink = Nothing
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Left = 3.674541!
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Name = "Label175"
        Me.Label175.Style = "text-align: left; "
        Me.Label175.Text = "× cos ( "
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label175, DataDynamics.ActiveReports.ARControl).Width = 0.5905513!
        '
        'Label178
        '
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label178.HyperLink = Nothing
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Left = 4.593176!
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Name = "Label178"
        Me.Label178.Style = "text-align: left; "
        Me.Label178.Text = ")"
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Label178, DataDynamics.ActiveReports.ARControl).Width = 0.06561666!
        '
        'Label179
        '
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label179.HyperLink = Nothing
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Left = 4.658792!
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Name = "Label179"
        Me.Label179.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label179.Text = "）"
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label179, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label180
        '
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label180.HyperLink = Nothing
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Left = 4.790026!
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Name = "Label180"
        Me.Label180.Style = "text-align: center; "
        Me.Label180.Text = "×"
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label180, DataDynamics.ActiveReports.ARControl).Width = 0.1968505!
        '
        'Label182
        '
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).DataField = "DeleM"
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label182.HyperLink = Nothing
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Left = 4.986876!
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Name = "Label182"
        Me.Label182.Style = "text-align: left; "
        Me.Label182.Text = "00.00000"
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label182, DataDynamics.ActiveReports.ARControl).Width = 0.5905512!
        '
        'Label184
        '
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label184.HyperLink = Nothing
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Left = 5.708662!
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Name = "Label184"
        Me.Label184.Style = "text-align: left; "
        Me.Label184.Text = "  ="
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label184, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label185
        '
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).DataField = "EEM"
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label185.HyperLink = Nothing
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Left = 6.036745!
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Name = "Label185"
        Me.Label185.Style = "text-align: left; "
        Me.Label185.Text = "00.000"
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label185, DataDynamics.ActiveReports.ARControl).Width = 0.7270339!
        '
        'Label203
        '
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label203.HyperLink = Nothing
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Left = 2.821522!
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Name = "Label203"
        Me.Label203.Style = "text-align: center; "
        Me.Label203.Text = "3"
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label203, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        '
        'Line22
        '
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Left = 2.821522!
        Me.Line22.LineWeight = 1.0!
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Name = "Line22"
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Top = 5.839895!
        CType(Me.Line22, DataDynamics.ActiveReports.ARControl).Width = 1.83727!
        Me.Line22.X1 = 2.821522!
        Me.Line22.X2 = 4.658792!
        Me.Line22.Y1 = 5.839895!
        Me.Line22.Y2 = 5.839895!
        '
        'Label216
        '
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label216.HyperLink = Nothing
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Left = 5.577427!
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Name = "Label216"
        Me.Label216.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label216.Text = "}"
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Label216, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Line16
        '
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Left = 2.165354!
        Me.Line16.LineWeight = 1.0!
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Name = "Line16"
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Top = 5.643045!
        CType(Me.Line16, DataDynamics.ActiveReports.ARControl).Width = 3.412073!
        Me.Line16.X1 = 2.165354!
        Me.Line16.X2 = 5.577427!
        Me.Line16.Y1 = 5.643045!
        Me.Line16.Y2 = 5.643045!
        '
        'Label98
        '
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label98.HyperLink = Nothing
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Left = 2.559055!
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label98.Text = "4"
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Top = 7.152231!
        CType(Me.Label98, DataDynamics.ActiveReports.ARControl).Width = 0.06561681!
        '
        'Label99
        '
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label99.HyperLink = Nothing
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Left = 2.034121!
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: top; "
        Me.Label99.Text = "2"
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Top = 7.152231!
        CType(Me.Label99, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
        '
        'Label97
        '
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label97.HyperLink = Nothing
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Name = "Label97"
        Me.Label97.Style = "text-align: center; "
        Me.Label97.Text = "8S  ・ cos α"
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Top = 7.152231!
        CType(Me.Label97, DataDynamics.ActiveReports.ARControl).Width = 0.8530183!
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
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label95.HyperLink = Nothing
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Name = "Label95"
        Me.Label95.Style = "text-align: left; "
        Me.Label95.Text = "ⅱ)支点変位による補正係数算出"
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Top = 6.233595!
        CType(Me.Label95, DataDynamics.ActiveReports.ARControl).Width = 2.690289!
        '
        'Label96
        '
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label96.HyperLink = Nothing
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Name = "Label96"
        Me.Label96.Style = "text-align: left; "
        Me.Label96.Text = "⊿d  ="
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label96, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label100
        '
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Height = 0.3937005!
        Me.Label100.HyperLink = Nothing
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Name = "Label100"
        Me.Label100.Style = "text-align: left; vertical-align: middle; "
        Me.Label100.Text = "εd  ="
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Top = 7.152231!
        CType(Me.Label100, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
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
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Height = 0.1968501!
        Me.Label101.HyperLink = Nothing
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Left = 1.574803!
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom;" & " "
        Me.Label101.Text = "0"
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label101, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label102
        '
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Height = 0.1968501!
        Me.Label102.HyperLink = Nothing
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Name = "Label102"
        Me.Label102.Style = "text-align: center; "
        Me.Label102.Text = "⊿ℓ"
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label102, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Label105
        '
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Height = 0.1968501!
        Me.Label105.HyperLink = Nothing
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Name = "Label105"
        Me.Label105.Style = "ddo-char-set: 128; text-align: center; font-size: 6.75pt; vertical-align: bottom;" & " "
        Me.Label105.Text = "0"
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Top = 6.692913!
        CType(Me.Label105, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
        '
        'Label106
        '
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Height = 0.1968507!
        Me.Label106.HyperLink = Nothing
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Name = "Label106"
        Me.Label106.Style = "text-align: center; "
        Me.Label106.Text = "ℓ"
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Top = 6.692913!
        CType(Me.Label106, DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        '
        'Line21
        '
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        Me.Line21.LineWeight = 1.0!
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Name = "Line21"
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Top = 6.692914!
        CType(Me.Line21, DataDynamics.ActiveReports.ARControl).Width = 0.3937011!
        Me.Line21.X1 = 1.312336!
        Me.Line21.X2 = 1.706037!
        Me.Line21.Y1 = 6.692914!
        Me.Line21.Y2 = 6.692914!
        '
        'Label107
        '
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Height = 0.3937009!
        Me.Label107.HyperLink = Nothing
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Left = 1.706037!
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Name = "Label107"
        Me.Label107.Style = "text-align: left; "
        Me.Label107.Text = "  ="
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Top = 6.496063!
        CType(Me.Label107, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label108
        '
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label108.HyperLink = Nothing
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Left = 1.64042!
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Name = "Label108"
        Me.Label108.Style = "text-align: center; "
        Me.Label108.Text = "1 +"
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Top = 6.95538!
        CType(Me.Label108, DataDynamics.ActiveReports.ARControl).Width = 0.2624672!
        '
        'Label109
        '
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Height = 0.3937006!
        Me.Label109.HyperLink = Nothing
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Left = 1.509186!
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label109.Text = "("
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Top = 6.95538!
        CType(Me.Label109, DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        '
        'Label110
        '
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label110.HyperLink = Nothing
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Name = "Label110"
        Me.Label110.Style = "text-align: center; "
        Me.Label110.Text = "3"
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Top = 6.95538!
        CType(Me.Label110, DataDynamics.ActiveReports.ARControl).Width = 0.8530183!
        '
        'Line23
        '
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Left = 1.902887!
        Me.Line23.LineWeight = 1.0!
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Name = "Line23"
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Top = 7.152231!
        CType(Me.Line23, DataDynamics.ActiveReports.ARControl).Width = 0.8530179!
        Me.Line23.X1 = 1.902887!
        Me.Line23.X2 = 2.755905!
        Me.Line23.Y1 = 7.152231!
        Me.Line23.Y2 = 7.152231!
        '
        'Label112
        '
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label112.HyperLink = Nothing
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Left = 3.215223!
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Name = "Label112"
        Me.Label112.Style = "ddo-char-set: 128; text-align: center; font-size: 20.25pt; "
        Me.Label112.Text = "）"
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Top = 6.95538!
        CType(Me.Label112, DataDynamics.ActiveReports.ARControl).Width = 0.1312337!
    End Sub

End Class
