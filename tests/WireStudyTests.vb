''' <summary>
''' The wire and clearance study (ワイヤ及び離隔検討) as the program joins it: RikakuMenu, opened
''' with the hidden top menu as owner as TopMenu opens it, its new study or saved data, RikakuMain
''' with its buttons and menu items, and the screens and dialogs they open.
''' </summary>
Public Class WireStudyTests

    Private Shared Sub Check(ByVal failure As Exception)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' RikakuMenu as TopMenu opens it; the action works on the menu and must leave it closed. A
    ''' failure inside the action is raised once the menu has closed.
    ''' </summary>
    Friend Shared Sub FromRikakuMenu(ByVal action As Action(Of RikakuMenu))
        Dim failure As Exception = Nothing
        Using owner As New Form, menu As New RikakuMenu
            FormDriver.WhenShown(Of RikakuMenu)(
                Sub(m)
                    Try
                        action(m)
                    Catch ex As Exception
                        failure = ex
                    End Try
                    If m.Visible Then m.btnPre.PerformClick()
                End Sub)
            menu.ShowDialog(owner)
        End Using
        Check(failure)
    End Sub

    ''' <summary>新規データ作成: the action works on the new study's RikakuMain, which then goes back (前へ).</summary>
    Friend Shared Sub NewStudy(ByVal action As Action(Of RikakuMain))
        FromRikakuMenu(Sub(m) OnMain(m.btnShinki, action))
    End Sub

    ''' <summary>Clicks the button that opens RikakuMain and runs the action on it; then 前へ.</summary>
    Friend Shared Sub OnMain(ByVal opener As Button, ByVal action As Action(Of RikakuMain))
        Dim failure As Exception = Nothing
        FormDriver.WhenShown(Of RikakuMain)(
            Sub(main)
                Try
                    action(main)
                Catch ex As Exception
                    failure = ex
                End Try
                main.btnRet.PerformClick()
            End Sub)
        opener.PerformClick()
        Check(failure)
    End Sub

    ''' <summary>
    ''' A study entered as the user enters it in SI: two spans, 250 m rising 20 m and 300 m falling
    ''' 10 m; one clearance point on span 2 at 150 m, h1 as given, h2 5 m; the ropes chosen from the
    ''' master (主索 φ<paramref name="syu"/>, 復索 φ16, 曳索 φ12 6×WS(26)) with modulus 98 kN/mm²;
    ''' S 0.05, P1 1000 kg, Ph1 100, P2 500, Ph2 100, ht 0, ℓ' 50, ⊿ℓ 0.1, t 10, Ah 0.5, v 60, η 80,
    ''' safety factors 2.7 / 2.7 / 4.0. The grids show their tables' rows: their cells are entered there.
    ''' </summary>
    Friend Shared Sub EnterStudy(ByVal main As RikakuMain, Optional ByVal h1 As Double = -30, Optional ByVal syu As Integer = 22)
        main.cmbJyudan.SelectedItem = "2"
        With ComData.MyData
            .Jyudan(0).L = 250 : .Jyudan(0).Koutei = 20
            .Jyudan(1).L = 300 : .Jyudan(1).Koutei = -10
            main.cmbRikaku.SelectedItem = 1
            .Rikaku(0).No = 2 : .Rikaku(0).LS = 150 : .Rikaku(0).HS1 = h1 : .Rikaku(0).HS2 = 5
            main.cmbSyu.SelectedIndex = main.cmbSyu.FindStringExact("6×Fi(29) B種 " & syu & "[mm]")
            main.cmbFuku.SelectedIndex = main.cmbFuku.FindStringExact("6×Fi(29) B種 16[mm]")
            main.cmbHiki.SelectedIndex = main.cmbHiki.FindStringExact("6×WS(26) G種 12[mm]")
            .WireSyu(0).Es = 98 : .WireFuku(0).Ef = 98 : .WireEi(0).Ee = 98
        End With
        Dim values As New Dictionary(Of TextBox, String) From {
            {main.txtName, "試験索道"}, {main.txtS, "0.05"}, {main.txtP1, "1000"}, {main.txtPh1, "100"},
            {main.txtP2, "500"}, {main.txtPh2, "100"}, {main.txtht, "0"}, {main.txtLd, "50"}, {main.txtL0, "0.1"},
            {main.txtt, "10"}, {main.txtAh, "0.5"}, {main.txtv, "60"}, {main.txtEta, "80"},
            {main.txtSyuSF, "2.7"}, {main.txtFukuSF, "2.7"}, {main.txtEiSF, "4.0"}}
        For Each kv In values
            kv.Key.Text = kv.Value
        Next
        ' Leaving each box writes it to the study and checks it.
        main.ValidateChildren()
    End Sub

    ''' <summary>
    ''' 計算 on an entered study. The screen it opens goes to the action when it is a T (the action
    ''' closes it), else it is closed with its 前へ. Gives the type name of that screen, or Nothing.
    ''' </summary>
    Friend Shared Function Calculate(Of T As Form)(ByVal main As RikakuMain, Optional ByVal action As Action(Of T) = Nothing) As String
        Dim opened As Form = Nothing
        Dim handler As EventHandler = Sub(s, e)
                                          For Each f As Form In Application.OpenForms
                                              If opened Is Nothing AndAlso f.Visible AndAlso f.Owner Is main Then
                                                  opened = f
                                                  If TypeOf f Is T AndAlso action IsNot Nothing Then
                                                      action(DirectCast(f, T))
                                                  Else
                                                      DirectCast(f.Controls.Find("btnBack", True)(0), Button).PerformClick()
                                                  End If
                                                  Exit For
                                              End If
                                          Next
                                      End Sub
        AddHandler Application.Idle, handler
        main.btnCalc.PerformClick()
        RemoveHandler Application.Idle, handler
        Return If(opened Is Nothing, Nothing, opened.GetType.Name)
    End Function

    Private Shared Function Texts(ByVal ParamArray labels() As Label) As String()
        Return Array.ConvertAll(labels, Function(l) l.Text)
    End Function

    ''' <summary>A new study, entered and calculated, opens the results screen in the input's unit; its unit buttons switch the figures.</summary>
    <Fact>
    Public Sub NewStudyCalculatesToTheResultsInBothUnits()
        Dim si As String() = Nothing, kgf As String() = Nothing, clearance As String = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main)
                         Assert.Equal("RikakuResult", Calculate(Of RikakuResult)(main,
                             Sub(r)
                                 si = Texts(r.lblTs1max, r.lblTsimax, r.lblTs, r.lblSF2s, r.lblSF3s, r.lblSyuSF1, r.lblTani1)
                                 clearance = CStr(r.dgvRikaku(6, 0).Value)
                                 r.rdoTALNENIX.PerformClick()
                                 kgf = Texts(r.lblTs1max, r.lblTsimax, r.lblTs, r.lblSF2s, r.lblSF3s, r.lblSyuSF1, r.lblTani1)
                                 r.btnBack.PerformClick()
                             End Sub))
                     End Sub)
            Assert.Empty(m.Shown)
        End Using

        ' 主索 φ22: T 285.6 kN / 29123 kgf; required factor 2.7.
        Assert.Equal({"56.3", "92.6", "285.600", "5.1", "3.1", "2.7", "[kN]"}, si)
        Assert.Equal({"5741", "9446", "29123", "5.1", "3.1", "2.7", "[kgf]"}, kgf)
        Assert.Equal("10.53", clearance)
    End Sub

    ''' <summary>A rope that fails its safety factor opens the main rope's NotOK screen, in the input's unit.</summary>
    <Fact>
    Public Sub WeakMainRopeOpensItsNotOKScreen()
        Dim shown As String() = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main, syu:=20)
                         Assert.Equal("SyuNotOK", Calculate(Of SyuNotOK)(main,
                             Sub(f)
                                 shown = Texts(f.lblSF2s, f.lblOK, f.lblSF3s, f.lblOkM, f.lblTani1)
                                 f.btnBack.PerformClick()
                             End Sub))
                     End Sub)
        End Using

        Assert.Equal({"4.4", "～ OK", "2.7", "～ Not OK", "[kN]"}, shown)
    End Sub

    ''' <summary>The return or haul rope failing the safety factor asked of it opens that rope's NotOK screen.</summary>
    <Theory>
    <InlineData("txtFukuSF", "FukuNotOK")>
    <InlineData("txtEiSF", "EiNotOK")>
    Public Sub WeakReturnOrHaulRopeOpensItsNotOKScreen(ByVal factorBox As String, ByVal screen As String)
        Dim opened As String = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main)
                         DirectCast(main.Controls.Find(factorBox, True)(0), TextBox).Text = "10.0"
                         main.ValidateChildren()
                         opened = Calculate(Of Form)(main)
                     End Sub)
        End Using

        Assert.Equal(screen, opened)
    End Sub

    ''' <summary>An obstacle too close to the rope opens the clearance NotOK screen with the point's span and clearance.</summary>
    <Fact>
    Public Sub ObstacleTooCloseOpensTheClearanceNotOKScreen()
        Dim shown As String() = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main, h1:=5)
                         Assert.Equal("RikakuNotOK", Calculate(Of RikakuNotOK)(main,
                             Sub(f)
                                 shown = Texts(f.lblKNO, f.lblC1)
                                 f.btnBack.PerformClick()
                             End Sub))
                     End Sub)
        End Using

        Assert.Equal({"2", "-24.5"}, shown)
    End Sub

    ''' <summary>
    ''' The results are saved as a .jsk (登録), found again through 登録データ使用 and the folder, and
    ''' reopened in CGS units: the study comes back with its ropes and spans, takes a changed
    ''' safety factor and calculates again.
    ''' </summary>
    <Fact>
    Public Sub SavedStudyReopensAndCalculatesAgain()
        Dim folder As String = NewFolder("wire")
        Dim listed As String = Nothing, reopened As String() = Nothing, unitLocked As Boolean = True
        Dim kgf As String() = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main)
                         Assert.Equal("RikakuResult", Calculate(Of RikakuResult)(main,
                             Sub(r)
                                 FormDriver.WhenDialog(Path.Combine(folder, "試験索道.jsk"))
                                 r.btnTouroku.PerformClick()
                                 r.btnBack.PerformClick()
                             End Sub))
                     End Sub)

            junkan.My.Settings.App_Root = folder
            FromRikakuMenu(
                Sub(menu)
                    FormDriver.WhenDialog()
                    FormDriver.WhenShown(Of RikakuSansyo)(
                        Sub(s)
                            listed = s.lblFileName.Text & "|" & s.lblSakName.Text
                            s.rdoTALNENIX.PerformClick()
                            OnMain(s.btnSelect,
                                   Sub(main)
                                       reopened = {main.cmbJyudan.Text, main.cmbRikaku.Text, main.cmbSyu.Text, main.cmbHiki.Text, main.txtS.Text}
                                       unitLocked = main.grpUnit.Enabled
                                       main.txtEiSF.Text = "5.0"
                                       main.ValidateChildren()
                                       Assert.Equal("RikakuResult", Calculate(Of RikakuResult)(main,
                                           Sub(r)
                                               kgf = Texts(r.lblTs1max, r.lblEiSF1, r.lblTani1)
                                               r.btnBack.PerformClick()
                                           End Sub))
                                   End Sub)
                            s.btnBack.PerformClick()
                        End Sub)
                    menu.btnTouroku.PerformClick()
                End Sub)
            Assert.Empty(m.Shown)
        End Using

        Assert.Equal("試験索道.jsk|試験索道", listed)
        Assert.Equal({"2", "1", "6×Fi(29) B種 22[mm]", "6×WS(26) G種 12[mm]", "0.050"}, reopened)
        Assert.False(unitLocked)
        Assert.Equal({"5741", "5.0", "[kgf]"}, kgf)
    End Sub

    ''' <summary>
    ''' Leaving a field empty stops 計算 with a message naming it: a text box, the rope grid's modulus,
    ''' a cell of the profile grid.
    ''' </summary>
    <Theory>
    <InlineData("txtP2", "入力エラー|運搬物重量(多荷重運搬時主索側)が入力されていません。")>
    <InlineData("Ef", "入力エラー|復索ワイヤーロープの【弾性係数】が未入力です。" & vbCrLf & "入力項目を確認してください。")>
    <InlineData("Koutei", "入力エラー|縦断条件の【2行目の 支持点高低差(m)】が未入力です。" & vbCrLf & "入力項目を確認してください。")>
    Public Sub EmptyFieldStopsTheCalculationWithItsName(ByVal field As String, ByVal message As String)
        Dim calculated As Boolean, screen As String = "?"
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main)
                         Select Case field
                             Case "txtP2" : main.txtP2.Text = ""
                             Case "Ef" : ComData.MyData.WireFuku(0)("Ef") = DBNull.Value
                             Case "Koutei" : ComData.MyData.Jyudan(1)("Koutei") = DBNull.Value
                         End Select
                         screen = Calculate(Of Form)(main)
                         calculated = Not ComData.MyData.WireKekaSyu(0).IsTmax1_sNull
                     End Sub)
            Assert.Equal({message}, m.Shown)
        End Using
        Assert.Null(screen)
        Assert.False(calculated)
    End Sub

    ''' <summary>The rope modulus is checked against the range of the input unit: ×10³ kgf/mm² in CGS, kN/mm² in SI.</summary>
    <Theory>
    <InlineData(0, "98", "98.00", Nothing)>
    <InlineData(1, "98", "", "入力値の規定オーバー|入力値が範囲外です。" & vbCrLf & "【入力可能範囲:1.000～20.000】")>
    Public Sub RopeModulusIsCheckedInTheUnitsRange(ByVal unit As Integer, ByVal typed As String, ByVal shownAfter As String, ByVal message As String)
        Dim cell As String = Nothing
        junkan.My.Settings.App_Unit = unit
        Using m As New Messages
            NewStudy(Sub(main)
                         main.cmbSyu.SelectedIndex = 0
                         main.dgvSyu.Focus()
                         main.dgvSyu.CurrentCell = main.dgvSyu(4, 0)
                         main.dgvSyu.BeginEdit(True)
                         main.dgvSyu.EditingControl.Text = typed
                         main.dgvSyu.CurrentCell = main.dgvSyu(0, 0)
                         cell = main.dgvSyu(4, 0).FormattedValue.ToString
                     End Sub)
            If message Is Nothing Then Assert.Empty(m.Shown) Else Assert.Equal({message.Replace(vbCrLf, Environment.NewLine)}, m.Shown)
        End Using
        Assert.Equal(shownAfter, cell)
    End Sub

    ''' <summary>The unit switch asks first; on Yes the inputs stay and the ropes must be chosen again.</summary>
    <Fact>
    Public Sub UnitSwitchAsksAndThenClearsTheRopes()
        Dim afterNo As Object() = Nothing, afterYes As Object() = Nothing, firstRope As Object() = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages(DialogResult.No)
            NewStudy(Sub(main)
                         EnterStudy(main)
                         main.rdoTALNENIX.PerformClick()
                         afterNo = {main.UNIT, main.rdoSI.Checked, main.cmbSyu.Text, ComData.MyData.WireSyu(0).Ds}
                         m.Reply = DialogResult.Yes
                         main.msUnitChange.PerformClick()
                         afterYes = {main.UNIT, main.rdoTALNENIX.Checked, main.msUnitChange.Text, main.cmbSyu.Text,
                                     ComData.MyData.WireSyu(0).IsDsNull, ComData.MyData.RikakuInput(1).S2, main.txtS.Text}
                         main.cmbSyu.SelectedIndex = 0
                         firstRope = {main.cmbSyu.Text, ComData.MyData.WireSyu(1).IsDsNull}
                     End Sub)
            Assert.Equal({"単位系の切替|単位系をCGS単位系[kgf]に切り替えますか？",
                          "単位系の切替|単位系をCGS単位系[kgf]に切り替えますか？"}, m.Shown)
        End Using

        Assert.Equal(New Object() {0, True, "6×Fi(29) B種 22[mm]", 22.0}, afterNo)
        Assert.Equal(New Object() {1, True, "SI単位系[kN]に切替", "", True, 0.05, "0.050"}, afterYes)
        Assert.Equal(New Object() {"6×Fi(29) B種 12[mm]", False}, firstRope)
    End Sub

    ''' <summary>
    ''' With 設定の自動保存 on, the unit in use when the screen closes is the unit the next study opens
    ''' with; with it off, the saved unit stays.
    ''' </summary>
    <Fact>
    Public Sub AutoSaveKeepsTheUnitForTheNextStudy()
        Dim opened As New List(Of Integer)
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main) main.rdoTALNENIX.PerformClick())
            NewStudy(Sub(main)
                         opened.Add(main.UNIT)
                         main.msAutoSave.PerformClick()
                         main.rdoSI.PerformClick()
                     End Sub)
            NewStudy(Sub(main) opened.Add(main.UNIT))
        End Using
        junkan.My.Settings.App_Unit = 0
        junkan.My.Settings.App_Save = True
        junkan.My.Settings.Save()

        Assert.Equal({1, 1}, opened)
    End Sub

    ''' <summary>
    ''' 設定の保存 keeps the unit in use and 設定の自動保存 turned off stays off: the next start, with
    ''' the settings read again, opens in that unit with auto-save off.
    ''' </summary>
    <Fact>
    Public Sub SavedSettingsAreTheNextStartsSettings()
        Dim opened As Object() = Nothing
        junkan.My.Settings.App_Unit = 0
        Try
            Using m As New Messages
                NewStudy(Sub(main)
                             main.msAutoSave.PerformClick()
                             main.rdoTALNENIX.PerformClick()
                             main.msSaveAppSetting.PerformClick()
                         End Sub)
                junkan.My.Settings.Reload()
                NewStudy(Sub(main) opened = {main.UNIT, main.rdoTALNENIX.Checked, main.msAutoSave.Checked})
            End Using
        Finally
            junkan.My.Settings.App_Unit = 0
            junkan.My.Settings.App_Save = True
            junkan.My.Settings.Save()
        End Try

        Assert.Equal(New Object() {1, True, False}, opened)
    End Sub

    ''' <summary>全ての入力値をクリア asks first; on Yes every input, the grids' rows and the ropes are emptied.</summary>
    <Fact>
    Public Sub AllClearAsksAndThenEmptiesTheInputs()
        Dim afterNo As String = Nothing, afterYes As Object() = Nothing, firstRope As Object() = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages(DialogResult.No)
            NewStudy(Sub(main)
                         EnterStudy(main)
                         main.msAllClear.PerformClick()
                         afterNo = main.txtS.Text
                         m.Reply = DialogResult.Yes
                         main.msAllClear.PerformClick()
                         With ComData.MyData
                             afterYes = {main.txtS.Text, main.txtName.Text, main.cmbJyudan.Text, main.cmbSyu.Text,
                                         .RikakuInput(0).IsS2Null, .Jyudan.Count, .Rikaku.Count, .WireSyu(0).IsEsNull, .WireSyu(0).IsDsNull}
                             main.cmbSyu.SelectedIndex = 0
                             firstRope = {main.cmbSyu.Text, .WireSyu(0).IsDsNull}
                         End With
                     End Sub)
            Assert.Equal(2, m.Shown.Count)
        End Using

        Assert.Equal("0.050", afterNo)
        Assert.Equal(New Object() {"", "", "", "", True, 0, 0, True, True}, afterYes)
        Assert.Equal(New Object() {"6×Fi(29) B種 12[mm]", False}, firstRope)
    End Sub

    ''' <summary>切り取り, コピー and 貼り付け act on the focused box through the clipboard.</summary>
    <Fact>
    Public Sub CutCopyAndPasteActOnTheFocusedBox()
        Dim steps As New List(Of String)
        junkan.My.Settings.App_Unit = 0
        NewStudy(Sub(main)
                     main.txtName.Text = "試験索道"
                     main.ActiveControl = main.txtName
                     main.txtName.SelectAll()
                     main.mmsCut.PerformClick()
                     steps.Add(main.txtName.Text & "|" & Clipboard.GetText)
                     main.msPaste.PerformClick()
                     main.txtName.Select(0, 2)
                     main.msCopy.PerformClick()
                     steps.Add(main.txtName.Text & "|" & Clipboard.GetText)
                 End Sub)

        Assert.Equal({"|試験索道", "試験索道|試験"}, steps)
    End Sub

    ''' <summary>
    ''' ワイヤ・ロープデータメンテナンス: a rope added on the master's screen (追加, typed cell by cell)
    ''' and saved is offered in the lists at once, and the ropes chosen before must be chosen again.
    ''' </summary>
    <Fact>
    Public Sub RopeAddedInTheMasterIsOfferedAtOnce()
        Dim master As String = DMWire.ClsDB.FilePath
        Dim kept As Byte() = File.ReadAllBytes(master)
        Dim before As Integer, after As Object() = Nothing
        junkan.My.Settings.App_Unit = 0
        Try
            NewStudy(Sub(main)
                         EnterStudy(main)
                         before = main.cmbSyu.Items.Count
                         FormDriver.WhenShown(Of DMWire.FrmWireMainte)(
                             Sub(f)
                                 ' 追加, then each cell typed and left with Tab, as a user adds a rope.
                                 Dim tabKey As Reflection.MethodInfo = GetType(DataGridView).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                 f.btnAdd.PerformClick()
                                 For Each typed As String In {"6×Fi(29)", "2", "24", "1.54", "216", "339.8", "34650", "2.16"}
                                     f.dgvWire.BeginEdit(True)
                                     f.dgvWire.EditingControl.Text = typed
                                     tabKey.Invoke(f.dgvWire, New Object() {Keys.Tab})
                                 Next
                                 f.btnSave.PerformClick()
                             End Sub)
                         main.msWireMente.PerformClick()
                         after = {main.cmbSyu.Items.Count, main.cmbHiki.GetItemText(main.cmbHiki.Items(before)), main.cmbSyu.Text,
                                  ComData.MyData.WireSyu(0).IsDsNull}
                     End Sub)
        Finally
            File.WriteAllBytes(master, kept)
        End Try

        Assert.Equal(New Object() {before + 1, "6×Fi(29) B種 24[mm]", "", True}, after)
    End Sub

    ''' <summary>
    ''' 印刷: the annotation dialog's Cancel shows nothing; OK previews the wire report in the unit
    ''' chosen on the results screen, with the annotation on its cover, and PDFの保存 writes it.
    ''' </summary>
    <Fact>
    Public Sub PrintPreviewsTheReportAndSavesItAsPdf()
        Dim pdf As String = Path.Combine(NewFolder("wire"), "wire.pdf")
        Dim viewers As Integer, pages As Integer, cover As List(Of String) = Nothing, units As List(Of String) = Nothing
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         EnterStudy(main)
                         Assert.Equal("RikakuResult", Calculate(Of RikakuResult)(main,
                             Sub(r)
                                 Dim guard As EventHandler = Sub(s, e)
                                                                 For Each v As Viewer In Application.OpenForms.OfType(Of Viewer).ToList
                                                                     viewers += 1
                                                                     v.Close()
                                                                 Next
                                                             End Sub
                                 AddHandler Application.Idle, guard
                                 FormDriver.WhenShown(Of dlgTyuusyaku)(Sub(d) d.Cancel_Button.PerformClick())
                                 r.btnPrint.PerformClick()
                                 RemoveHandler Application.Idle, guard
                                 FormDriver.WhenShown(Of dlgTyuusyaku)(
                                     Sub(d)
                                         d.txtTyu.Text = "試験用の注釈"
                                         d.OK_Button.PerformClick()
                                     End Sub)
                                 FormDriver.WhenShown(Of Viewer)(
                                     Sub(v)
                                         pages = v.Viewer1.Document.Pages.Items.Count
                                         cover = v.Viewer1.Document.Pages.Items(0).Texts.ConvertAll(Function(t) t.Text)
                                         units = v.Viewer1.Document.Pages.Items(3).Texts.ConvertAll(Function(t) t.Text)
                                         FormDriver.WhenDialog(pdf)
                                         v.Viewer1.Controls.OfType(Of ToolStrip).First.Items.Cast(Of ToolStripItem).First(Function(b) b.Text = "PDFの保存").PerformClick()
                                         v.Close()
                                     End Sub)
                                 r.rdoTALNENIX.PerformClick()
                                 r.btnPrint.PerformClick()
                                 r.btnBack.PerformClick()
                             End Sub))
                     End Sub)
            Assert.Equal({"PDF Export|" & pdf & vbCrLf & "に保存しました。"}, m.Shown)
        End Using

        Assert.Equal(0, viewers)
        Assert.Equal(23, pages)
        Assert.Contains("試験用の注釈", cover)
        Assert.Contains("(kgf)", units)
        Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(pdf), 0, 4))
    End Sub

    ''' <summary>単位変換電卓 converts with the library's conversions.</summary>
    <Fact>
    Public Sub UnitCalculatorConverts()
        Dim answer As String = Nothing
        junkan.My.Settings.App_Unit = 0
        NewStudy(Sub(main)
                     FormDriver.WhenShown(Of dlgTaniDentaku)(
                         Sub(d)
                             d.cmbType.SelectedItem = "kgf → kN"
                             d.txtValue.Text = "1000"
                             answer = d.lblAns.Text
                             d.btnClose.PerformClick()
                         End Sub)
                     main.msCaluclator.PerformClick()
                 End Sub)

        Assert.Equal("9.80665", answer)
    End Sub

    ''' <summary>参考図 opens one drawing beside the screen, which 計算 closes.</summary>
    <Fact>
    Public Sub ReferenceDrawingOpensOnceAndClosesOnCalculate()
        Dim open As New List(Of Integer)
        junkan.My.Settings.App_Unit = 0
        Using m As New Messages
            NewStudy(Sub(main)
                         main.btnSanko.PerformClick()
                         main.btnSanko.PerformClick()
                         open.Add(main.OwnedForms.OfType(Of dlgImage).Count)
                         Calculate(Of Form)(main)
                         open.Add(main.OwnedForms.OfType(Of dlgImage).Count)
                     End Sub)
        End Using

        Assert.Equal({1, 0}, open)
    End Sub

    ''' <summary>バージョン情報 opens the version box over the screen.</summary>
    <Fact>
    Public Sub VersionBoxOpensOverTheScreen()
        Dim owner As Form = Nothing, main As RikakuMain = Nothing
        junkan.My.Settings.App_Unit = 0
        NewStudy(Sub(f)
                     main = f
                     FormDriver.WhenShown(Of AboutBox1)(
                         Sub(a)
                             owner = a.Owner
                             a.OKButton.PerformClick()
                         End Sub)
                     f.msVersion.PerformClick()
                 End Sub)

        Assert.Same(main, owner)
    End Sub

End Class
