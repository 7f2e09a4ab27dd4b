''' <summary>
''' The printed reports (issue 4): the wire report TOP / TOP_TALNENIX and the pole report
''' ShiTop / ShiTop_TALNENIX run on a computed study, as the Viewer runs them.
''' </summary>
Public Class ReportTests

    ''' <summary>Runs the report as Viewer does and gives the text of each page.</summary>
    Private Shared Function RunPages(ByVal rpt As DataDynamics.ActiveReports.ActiveReport3) As List(Of List(Of String))
        rpt.Run()
        Dim pages As New List(Of List(Of String))
        For Each page In rpt.Document.Pages.Items
            pages.Add(page.Texts.ConvertAll(Function(t) t.Text))
        Next
        Return pages
    End Function

    Private Shared Function AnyPageHas(ByVal pages As List(Of List(Of String)), ByVal text As String) As Boolean
        Return pages.Exists(Function(p) p.Contains(text))
    End Function

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub WireReport_OnAComputedStudy_Has23PagesWithTheStudysFigures(ByVal unit As Integer)
        CalcTests.NewWireStudy()
        Assert.Equal("OK", CalcTests.Calculate(unit))
        Dim rpt As DataDynamics.ActiveReports.ActiveReport3
        If unit = junkan.Module1.SI Then rpt = New junkan.TOP Else rpt = New junkan.TOP_TALNENIX

        Dim pages = RunPages(rpt)

        Assert.Equal(23, pages.Count)
        ' The wait dialog closes after the 23rd page.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is DblSakuCal.dlgWait)
        With junkan.ComData.MyData
            Assert.True(AnyPageHas(pages, Format(.WireKekaSyu(unit).SF2s, "0.0")))
            Assert.True(AnyPageHas(pages, Format(.RikakuPrint(unit).Tmax1S, "0.00")))
        End With
        ' "n / N" on every page: the last page is numbered 23.
        Assert.True(pages(22).Contains("23"))
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    Public Sub PoleReport_OnAComputedPole_Has8PagesWithTheLoads(ByVal unit As Integer)
        CalcTests.NewWireStudy()
        CalcTests.Calculate(junkan.Module1.TALNENIX)
        CalcTests.CalculatePole(0, 20, 60, 100, 6, -4)
        Dim rpt As DataDynamics.ActiveReports.ActiveReport3
        If unit = junkan.Module1.SI Then rpt = New junkan.ShiTop Else rpt = New junkan.ShiTop_TALNENIX

        Dim pages = RunPages(rpt)

        Assert.Equal(8, pages.Count)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is DblSakuCal.dlgWait)
        With junkan.ComData.MyData.ShityuPrint(unit)
            Assert.True(AnyPageHas(pages, Format(.SVS, "0.00")))
            Assert.True(AnyPageHas(pages, Format(.SHX, "0.00")))
        End With
    End Sub

End Class
