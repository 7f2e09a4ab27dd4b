' Assembles a composite ActiveReports report whose eight subreport controls each get a new report
' instance when data initialization starts.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class Wire_fuku_SI

    ''' <summary>
    ''' DataInitialize fires before any data is read, so each subreport is in place before its
    ''' section is rendered.
    ''' </summary>
    Private Sub Wire_fuku_SI_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        Me.SubReport1.Report = New Wire_4_1_SI
        Me.SubReport2.Report = New Wire_4_2_SI
        Me.SubReport3.Report = New Wire_4_3_SI
        Me.SubReport4.Report = New Wire_4_4_SI
        Me.SubReport5.Report = New Wire_4_5_SI
        Me.SubReport6.Report = New Wire_4_6_SI
        Me.SubReport7.Report = New Wire_4_7_SI
        Me.SubReport8.Report = New Wire_4_8_SI

    End Sub

End Class
