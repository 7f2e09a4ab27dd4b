Partial Public Class Shityu_6_1_S_TALNENIX
    Inherits junkan.Base_ShityuTALNENIX

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label40
        '
        Me.Label40.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Border.LeftColor = System.Drawing.Color.Black
        Me.Label40.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Border.RightColor = System.Drawing.Color.Black
        Me.Label40.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Border.TopColor = System.Drawing.Color.Black
        Me.Label40.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label40.Height = 0.3937007!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.32441!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "ddo-char-set: 128; text-align: right; font-size: 20.25pt; "
        Me.Label40.Text = "("
        Me.Label40.Top = 2.318487!
        Me.Label40.Width = 0.1312336!
        '
        'Label41
        '
        Me.Label41.Border.BottomColor = System.Drawing.Color.Black
        Me.Label41.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label41.Border.LeftColor = System.Drawing.Color.Black
        Me.Label41.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label41.Border.RightColor = System.Drawing.Color.Black
        Me.Label41.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label41.Border.TopColor = System.Drawing.Color.Black
        Me.Label41.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label41.DataField = "SSW"
        Me.Label41.Height = 0.1968503!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 4.455642!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "text-align: center; "
        Me.Label41.Text = "000.0"
        Me.Label41.Top = 2.515338!
        Me.Label41.Width = 0.4593177!
    End Sub
End Class
