''' <summary>
''' The wire report in SI units, printed through print all (一括印刷) as the top menu opens it, for
''' a computed study of two spans and two clearance points: its design-conditions page shows the
''' study's inputs, its clearance page one line per clearance point, and a sheet whose lost layout
''' was taken from its other-unit twin prints its figure. In kgf, after a wire study, it prints
''' the rope modulus in full; after the study is cleared or replaced it offers nothing, and after a
''' pole calculation alone only the pole report.
''' </summary>
Public Class ReportTests

    <Fact>
    Public Sub WireReportInSI_ShowsTheDesignInputsAndEachClearanceResult()
        ' The study as RikakuMain leaves it after 計算: CalcTests' study with a second clearance
        ' point on span 2.
        CalcTests.NewWireStudy()
        With ComData.MyData
            .Rikaku.setNewRow(2)
            .Rikaku(1).No = 2 : .Rikaku(1).LS = 40 : .Rikaku(1).HS1 = 2 : .Rikaku(1).HS2 = 20
            .RikakuInput(0).KEI1 = 2 : .RikakuInput(1).KEI1 = 2
        End With
        Assert.Equal("OK", CalcTests.Calculate(Module1.SI))
        modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, True)
        modPrint.PINF_setCalcFin(modPrint.calcType.SHITU, False)

        Dim pages As List(Of List(Of String)) = PrintAll(True)
        Dim conditions As List(Of String) = pages.Find(Function(p) p.Contains("1. 設計条件"))
        Dim clearance As List(Of String) = pages.Find(Function(p) p.Contains("b)障害物との離隔検討結果"))
        With ComData.MyData
            ' ⊿ℓ, and the spans' lengths one line each; ⊿ℓ once on the main rope's tension page too.
            Assert.Contains(Format(.RikakuInput(0).DL1, "0.00"), conditions)
            Assert.Single(pages.Find(Function(p) p.Contains("(2)主索強度検討のための高支持点張力")), Function(t) t = Format(.RikakuInput(0).DL1, "0.00"))
            Assert.Contains("200.0" & vbCrLf & "100.0" & vbCrLf, conditions)
            ' The clearances C1 of both points, one line each, and both judged OK.
            Assert.Contains(Format(.RikakuKeka(0).C1, "0.00") & vbCrLf & Format(.RikakuKeka(1).C1, "0.00") & vbCrLf, clearance)
            Assert.Contains("OK" & vbCrLf & "OK" & vbCrLf, clearance)
            ' The mid-pass maximum tension under many carriers, on the part of Wire_3_8_SI's layout
            ' that was taken from its TALNENIX twin.
            Assert.True(pages.Exists(Function(p) p.Contains(Format(.RikakuPrint(0).HChuTmaxMS, "0.00"))))
        End With
    End Sub

    ''' <summary>Print all (一括印刷) of the wire report in kN or kgf, as the top menu opens it: the text of each page.</summary>
    Private Shared Function PrintAll(ByVal kn As Boolean) As List(Of List(Of String))
        Dim pages As New List(Of List(Of String))
        Using owner As New Form, f As New FrmAllPrint
            FormDriver.WhenShown(Of FrmAllPrint)(
                Sub(a)
                    a.chkWire.Checked = True
                    a.rdoKn.Checked = kn
                    FormDriver.WhenShown(Of dlgTyuusyaku)(Sub(d) d.AcceptButton.PerformClick())
                    FormDriver.WhenShown(Of Viewer)(
                        Sub(v)
                            For Each page In v.Viewer1.Document.Pages.Items
                                pages.Add(page.Texts.ConvertAll(Function(t) t.Text))
                            Next
                            v.Close()
                        End Sub)
                    a.btnPrint.PerformClick()
                End Sub)
            f.ShowDialog(owner)
        End Using
        Return pages
    End Function

    ''' <summary>
    ''' Print all in kgf after a wire study prints the rope modulus in full, as the results screen's
    ''' report does (98 kN/mm² is 9993 kgf/mm²), and ⊿ℓ once on the main rope's tension page, however
    ''' RikakuMain is left after 計算: through the results screen's メインメニューへ, or back to the input screen (前へ) and then its 前へ or メインメニューへ.
    ''' </summary>
    <Theory>
    <InlineData("results screen's メインメニューへ")>
    <InlineData("前へ, 前へ")>
    <InlineData("前へ, メインメニューへ")>
    Public Sub WireReportInKgf_AfterTheStudy_PrintsTheFullRopeModulus(ByVal way As String)
        junkan.My.Settings.App_Unit = 0
        Using main As Form = TopMenuTests.MainMenu(), m As New Messages
            WireStudyTests.NewStudy(Sub(rm)
                                        WireStudyTests.EnterStudy(rm)
                                        If way.StartsWith("results") Then
                                            WireStudyTests.Calculate(Of RikakuResult)(rm, Sub(r) r.btnMainMenu.PerformClick())
                                        Else
                                            WireStudyTests.Calculate(Of RikakuResult)(rm)
                                            If way.EndsWith("メインメニューへ") Then rm.btnMeinMenu.PerformClick()
                                        End If
                                    End Sub)
            Dim pages As List(Of List(Of String)) = PrintAll(False)
            Assert.Contains("9993", pages.Find(Function(p) p.Contains("1. 設計条件")))
            Assert.Single(pages.Find(Function(p) p.Contains("(2)主索強度検討のための高支持点張力")), Function(t) t = Format(ComData.MyData.RikakuInput(1).DL1, "0.00"))
        End Using
    End Sub

    ''' <summary>
    ''' After a calculated wire and pole study, the study replaced (新規, 登録データ使用's 選択) or
    ''' cleared on the input screen (全解除, the unit switch, the rope master's 保存) and left without
    ''' 計算: print all, opened as TopMenu opens it, offers neither report and says that nothing is
    ''' calculated.
    ''' </summary>
    <Theory>
    <InlineData("新規")>
    <InlineData("全解除")>
    <InlineData("単位系の切替")>
    <InlineData("ワイヤ・ロープデータメンテナンスの保存")>
    <InlineData("登録データ使用の選択")>
    Public Sub PrintAllAfterTheStudyIsClearedOrReplaced_OffersNothing(ByVal way As String)
        Dim offered As Boolean = False
        Dim guard As EventHandler = Sub(s, e)
                                        For Each a In Application.OpenForms.OfType(Of FrmAllPrint).Where(Function(f) f.Visible).ToList
                                            offered = True : a.btnPre.PerformClick()
                                        Next
                                    End Sub
        junkan.My.Settings.App_Unit = 0
        If way = "登録データ使用の選択" Then junkan.My.Settings.App_Root = PoleTests.FolderWithStudy()
        ' as RikakuMain and ShityuMain leave them after 計算
        modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, True)
        modPrint.PINF_setCalcFin(modPrint.calcType.SHITU, True)
        Using New Messages
            If way = "登録データ使用の選択" Then
                WireStudyTests.FromRikakuMenu(
                    Sub(menu)
                        FormDriver.WhenDialog()
                        FormDriver.WhenShown(Of RikakuSansyo)(
                            Sub(s)
                                s.rdoTALNENIX.PerformClick()
                                WireStudyTests.OnMain(s.btnSelect, Sub(rm)
                                                                   End Sub)
                                s.btnBack.PerformClick()
                            End Sub)
                        menu.btnTouroku.PerformClick()
                    End Sub)
            Else
                WireStudyTests.NewStudy(
                    Sub(rm)
                        If way = "新規" Then Exit Sub
                        ' as 計算 on this screen leaves it (新規 cleared it)
                        modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, True)
                        Select Case way
                            Case "全解除" : rm.msAllClear.PerformClick()
                            Case "単位系の切替" : rm.msUnitChange.PerformClick()
                            Case Else
                                FormDriver.WhenShown(Of DMWire.FrmWireMainte)(Sub(f) f.btnSave.PerformClick())
                                rm.msWireMente.PerformClick()
                        End Select
                    End Sub)
            End If
        End Using
        AddHandler Application.Idle, guard
        Try
            Using owner As New Form, msgs As New Messages, f As New FrmAllPrint
                f.ShowDialog(owner)
                Assert.Equal({"一括印刷|計算が終了していないため、印刷できる項目がありません。"}, msgs.Shown)
            End Using
        Finally
            RemoveHandler Application.Idle, guard
        End Try
        Assert.False(offered)
    End Sub

    ''' <summary>
    ''' A pole calculation on a saved study, with no wire calculation in this run: print all offers
    ''' the pole report alone.
    ''' </summary>
    <Fact>
    Public Sub PrintAllAfterThePoleCalculationAlone_OffersThePoleReportAlone()
        Dim offered As Boolean() = Nothing
        modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, False)
        modPrint.PINF_setCalcFin(modPrint.calcType.SHITU, True)
        Using owner As New Form, f As New FrmAllPrint
            FormDriver.WhenShown(Of FrmAllPrint)(Sub(a)
                                                    offered = {a.chkWire.Enabled, a.chkShityu.Enabled}
                                                    a.btnPre.PerformClick()
                                                End Sub)
            f.ShowDialog(owner)
        End Using

        Assert.Equal({False, True}, offered)
    End Sub

End Class
