Partial Public Class Shityu_6_2_M
    Inherits Base_ShityuSI

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label257.HyperLink = Nothing
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Name = "Label257"
        Me.Label257.Style = "text-align: left; "
        Me.Label257.Text = " h"
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Top = 3.79224!
        CType(Me.Label257, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        '
        'Label258
        '
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label258.HyperLink = Nothing
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Left = 3.083989!
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Name = "Label258"
        Me.Label258.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: bottom; "
        Me.Label258.Text = "2"
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Top = 3.989091!
        CType(Me.Label258, DataDynamics.ActiveReports.ARControl).Width = 0.06561688!
        '
        'Label259
        '
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label259.HyperLink = Nothing
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Name = "Label259"
        Me.Label259.Style = "text-align: left; "
        Me.Label259.Text = " S"
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Top = 3.989091!
        CType(Me.Label259, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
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
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Left = 2.952756!
        Me.Line30.LineWeight = 1.0!
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Name = "Line30"
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Top = 3.989091!
        CType(Me.Line30, DataDynamics.ActiveReports.ARControl).Width = 0.2624671!
        Me.Line30.X1 = 2.952756!
        Me.Line30.X2 = 3.215223!
        Me.Line30.Y1 = 3.989091!
        Me.Line30.Y2 = 3.989091!
        '
        'Label260
        '
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Height = 0.3937008!
        Me.Label260.HyperLink = Nothing
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Left = 0.5249344!
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Name = "Label260"
        Me.Label260.Style = "text-align: left; "
        Me.Label260.Text = "     ="
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Top = 4.251558!
        CType(Me.Label260, DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        '
        'Label261
        '
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label261.HyperLink = Nothing
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Left = 1.049869!
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Name = "Label261"
        Me.Label261.Style = "text-align: left; "
        Me.Label261.Text = "tan"
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Top = 4.251558!
        CType(Me.Label261, DataDynamics.ActiveReports.ARControl).Width = 0.328084!
        '
        'Label262
        '
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label262.HyperLink = Nothing
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Left = 1.246719!
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Name = "Label262"
        Me.Label262.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label262.Text = "-1"
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Top = 4.317175!
        CType(Me.Label262, DataDynamics.ActiveReports.ARControl).Width = 0.1312336!
    End Sub
End Class
