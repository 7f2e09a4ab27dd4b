Partial Public Class Wire_3_4_TALNENIX
    Inherits Base_WireTALNENIX
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Height = 0.2624671!
        Me.Label136.HyperLink = Nothing
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Left = 0.7874015!
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Name = "Label136"
        Me.Label136.Style = "text-align: center; "
        Me.Label136.Text = "0.15 ～ 0.18"
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Top = 9.055118!
        CType(Me.Label136,DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Height = 0.04167008!
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Left = 1.255302!
        Me.Line10.LineWeight = 1.0!
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Name = "Line10"
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Top = 2.628901!
        CType(Me.Line10,DataDynamics.ActiveReports.ARControl).Width = 0.015625!
        Me.Line10.X1 = 1.255302!
        Me.Line10.X2 = 1.270927!
        Me.Line10.Y1 = 2.628901!
        Me.Line10.Y2 = 2.670571!
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Height = 0.02371097!
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Left = 1.243684!
        Me.Line11.LineWeight = 1.0!
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Name = "Line11"
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Top = 2.627221!
        CType(Me.Line11,DataDynamics.ActiveReports.ARControl).Width = 0.01264191!
        Me.Line11.X1 = 1.243684!
        Me.Line11.X2 = 1.256326!
        Me.Line11.Y1 = 2.650932!
        Me.Line11.Y2 = 2.627221!
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Height = 0.1666679!
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Left = 1.270925!
        Me.Line12.LineWeight = 1.0!
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Name = "Line12"
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Top = 2.488271!
        CType(Me.Line12,DataDynamics.ActiveReports.ARControl).Width = 0.04166698!
        Me.Line12.X1 = 1.312592!
        Me.Line12.X2 = 1.270925!
        Me.Line12.Y1 = 2.488271!
        Me.Line12.Y2 = 2.654939!
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Height = 0.02371097!
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Left = 3.149935!
        Me.Line13.LineWeight = 1.0!
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Name = "Line13"
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Top = 2.627221!
        CType(Me.Line13,DataDynamics.ActiveReports.ARControl).Width = 0.01264095!
        Me.Line13.X1 = 3.149935!
        Me.Line13.X2 = 3.162576!
        Me.Line13.Y1 = 2.650932!
        Me.Line13.Y2 = 2.627221!
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Height = 0.04167008!
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Left = 3.161552!
        Me.Line15.LineWeight = 1.0!
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Name = "Line15"
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Top = 2.628901!
        CType(Me.Line15,DataDynamics.ActiveReports.ARControl).Width = 0.015625!
        Me.Line15.X1 = 3.161552!
        Me.Line15.X2 = 3.177177!
        Me.Line15.Y1 = 2.628901!
        Me.Line15.Y2 = 2.670571!
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Height = 0.1666679!
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Left = 3.177176!
        Me.Line16.LineWeight = 1.0!
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Name = "Line16"
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Top = 2.488271!
        CType(Me.Line16,DataDynamics.ActiveReports.ARControl).Width = 0.04166603!
        Me.Line16.X1 = 3.218842!
        Me.Line16.X2 = 3.177176!
        Me.Line16.Y1 = 2.488271!
        Me.Line16.Y2 = 2.654939!
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        Me.Line17.LineWeight = 1.0!
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Name = "Line17"
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Top = 2.493438!
        CType(Me.Line17,DataDynamics.ActiveReports.ARControl).Width = 1.377953!
        Me.Line17.X1 = 1.312336!
        Me.Line17.X2 = 2.690289!
        Me.Line17.Y1 = 2.493438!
        Me.Line17.Y2 = 2.493438!
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).DataField = "Arufa"
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label199.HyperLink = Nothing
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Left = 3.018373!
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Name = "Label199"
        Me.Label199.Style = ""
        Me.Label199.Text = "00.00"
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Top = 0.8530183!
        CType(Me.Label199,DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label70.HyperLink = Nothing
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Left = 2.887139!
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Name = "Label70"
        Me.Label70.Style = "ddo-char-set: 128; text-align: left; font-size: 6.75pt; vertical-align: top; "
        Me.Label70.Text = "4"
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Top = 0.8530183!
        CType(Me.Label70,DataDynamics.ActiveReports.ARControl).Width = 0.06561672!
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Left = 1.574803!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Name = "Line2"
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Top = 0.8530183!
        CType(Me.Line2,DataDynamics.ActiveReports.ARControl).Width = 1.902887!
        Me.Line2.X1 = 1.574803!
        Me.Line2.X2 = 3.47769!
        Me.Line2.Y1 = 0.8530183!
        Me.Line2.Y2 = 0.8530183!
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).DataField = "Arufa"
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Height = 0.1968504!
        Me.Label50.HyperLink = Nothing
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Left = 4.790026!
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Name = "Label50"
        Me.Label50.Style = ""
        Me.Label50.Text = "00.00"
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Top = 2.493438!
        CType(Me.Label50,DataDynamics.ActiveReports.ARControl).Width = 0.3937009!
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Left = 3.083989!
        Me.Line4.LineWeight = 1.0!
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Name = "Line4"
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Top = 2.690289!
        CType(Me.Line4,DataDynamics.ActiveReports.ARControl).Width = 2.362205!
        Me.Line4.X1 = 3.083989!
        Me.Line4.X2 = 5.446194!
        Me.Line4.Y1 = 2.690289!
        Me.Line4.Y2 = 2.690289!
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Left = 3.215223!
        Me.Line9.LineWeight = 1.0!
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Name = "Line9"
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Top = 2.493438!
        CType(Me.Line9,DataDynamics.ActiveReports.ARControl).Width = 2.165354!
        Me.Line9.X1 = 3.215223!
        Me.Line9.X2 = 5.380577!
        Me.Line9.Y1 = 2.493438!
        Me.Line9.Y2 = 2.493438!
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label60.HyperLink = Nothing
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Left = 2.624672!
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Name = "Label60"
        Me.Label60.Style = "text-align: left; vertical-align: middle; "
        Me.Label60.Text = "("
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Top = 2.952756!
        CType(Me.Label60,DataDynamics.ActiveReports.ARControl).Width = 0.1312335!
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Height = 0.1968503!
        Me.Label140.HyperLink = Nothing
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Left = 5.643045!
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Name = "Label140"
        Me.Label140.Style = "text-align: left; "
        Me.Label140.Text = "(kgf)"
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Top = 2.952756!
        CType(Me.Label140,DataDynamics.ActiveReports.ARControl).Width = 0.3937007!
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Height = 0.3937007!
        Me.Label37.HyperLink = Nothing
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Left = 0.656168!
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Name = "Label37"
        Me.Label37.Style = "text-align: left; vertical-align: middle; "
        Me.Label37.Text = "φ ' ="
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Top = 2.493438!
        CType(Me.Label37,DataDynamics.ActiveReports.ARControl).Width = 0.5249344!
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Height = 0!
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Left = 1.181102!
        Me.Line3.LineWeight = 1.0!
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Name = "Line3"
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Top = 2.690289!
        CType(Me.Line3,DataDynamics.ActiveReports.ARControl).Width = 1.574803!
        Me.Line3.X1 = 1.181102!
        Me.Line3.X2 = 2.755905!
        Me.Line3.Y1 = 2.690289!
        Me.Line3.Y2 = 2.690289!
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.BottomColor = System.Drawing.Color.Black
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.LeftColor = System.Drawing.Color.Black
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.RightColor = System.Drawing.Color.Black
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.TopColor = System.Drawing.Color.Black
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Height = 0.1968505!
        Me.Label38.HyperLink = Nothing
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Left = 1.312336!
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Name = "Label38"
        Me.Label38.Style = "text-align: center; vertical-align: middle; "
        Me.Label38.Text = "8S '"
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Top = 2.690289!
        CType(Me.Label38,DataDynamics.ActiveReports.ARControl).Width = 1.377953!
        Me.MasterReport = false
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69!
        Me.PageSettings.PaperWidth = 8.27!
        Me.PrintWidth = 7.086614!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; color: Black; fo"& _ 
                    "nt-family: """&Global.Microsoft.VisualBasic.ChrW(65325)&Global.Microsoft.VisualBasic.ChrW(65331)&Global.Microsoft.VisualBasic.ChrW(32)&Global.Microsoft.VisualBasic.ChrW(26126)&Global.Microsoft.VisualBasic.ChrW(26397)&"""; ddo-char-set: 204"& _ 
                    "; font-size: 9pt; text-align: center; vertical-align: middle; ", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
        CType(Me.Label94,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label95,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label138,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label137,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label87,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label195,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label97,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label188,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label197,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label185,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label218,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label210,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label130,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label117,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label67,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label69,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label71,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label72,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label73,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label74,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label75,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label76,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label77,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label78,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label79,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label80,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label81,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label124,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label106,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label107,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label108,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label82,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label213,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label83,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label84,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label85,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label109,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label86,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label111,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label112,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label113,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label115,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label118,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label214,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label88,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label89,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label90,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label91,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label110,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label114,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label206,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label116,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label92,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label93,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label96,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label98,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label99,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label100,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label101,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label102,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label103,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label104,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label105,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label120,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label121,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label122,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label123,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label127,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label128,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label129,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label131,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label132,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label133,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label134,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label135,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label136,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label199,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label70,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label140,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit
    End Sub
End Class
