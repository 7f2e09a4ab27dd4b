' Attaches a newly created report object to each of the eight subreport controls when the
' DataInitialize event fires, pairing each control with its numbered report class.
Option Strict Off
Option Explicit On

Partial Public Class Wire_fuku_TALNENIX
    Private Sub Wire_fuku_TALNENIX_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' Each control receives its own new instance, so no two controls share a report object.
        SubReport1.Report = New Wire_4_1_TALNENIX
        SubReport2.Report = New Wire_4_2_TALNENIX
        SubReport3.Report = New Wire_4_3_TALNENIX
        SubReport4.Report = New Wire_4_4_TALNENIX
        SubReport5.Report = New Wire_4_5_TALNENIX
        SubReport6.Report = New Wire_4_6_TALNENIX
        SubReport7.Report = New Wire_4_7_TALNENIX
        SubReport8.Report = New Wire_4_8_TALNENIX
    End Sub
End Class
