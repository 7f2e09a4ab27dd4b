''' <summary>
''' Pole loads and print all (支柱の荷重計算, 一括印刷): ShityuSansyo lists the .jsk files of a
''' folder, ShityuMain takes the pole inputs, calculates, previews the pole report and opens
''' FrmAllPrint. ShityuSansyo is created with the folder and an owner form as TopMenu creates it.
''' </summary>
Public Class PoleTests

    ''' <summary>A new folder holding study.jsk: the computed wire study, saved as RikakuResult's 登録 saves it.</summary>
    Friend Shared Function FolderWithStudy() As String
        Dim folder As String = NewFolder("pole")
        CalcTests.NewWireStudy()
        Assert.Equal("OK", CalcTests.Calculate(Module1.TALNENIX))
        Using fs As New FileStream(Path.Combine(folder, "study.jsk"), FileMode.Create)
            Call New XmlSerializer(GetType(DataSetJunkan)).Serialize(fs, ComData.MyData)
        End Using
        ComData.MyData = New DataSetJunkan
        Return folder
    End Function

    ''' <summary>
    ''' Opens ShityuSansyo on the folder as TopMenu does, selects its one file and runs the action on
    ''' ShityuMain; then ShityuMain's 前へ must close it, whatever its boxes hold, and bring ShityuSansyo
    ''' back. A failure inside the action is raised once the screens have closed.
    ''' </summary>
    Private Shared Sub OnPoleScreen(ByVal action As Action(Of ShityuMain))
        Dim failure As Exception = Nothing
        Dim closed As Boolean, backAgain As Boolean
        Using owner As New Form, sansyo As New ShityuSansyo(FolderWithStudy())
            owner.Show()
            FormDriver.WhenShown(Of ShityuSansyo)(
                Sub(s)
                    FormDriver.WhenShown(Of ShityuMain)(
                        Sub(m)
                            Try
                                action(m)
                            Catch ex As Exception
                                failure = ex
                            End Try
                            m.btnPre.PerformClick()
                            closed = Not m.Visible
                            ' Should it stay open, filled boxes let it close: the test fails instead of waiting.
                            If Not closed Then TypeInputs(m, 0) : m.btnPre.PerformClick()
                        End Sub)
                    s.btnSelect.PerformClick()
                    backAgain = s.Visible
                    s.btnBack.PerformClick()
                End Sub)
            sansyo.ShowDialog(owner)
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.True(closed)
        Assert.True(backAgain)
    End Sub

    ''' <summary>
    ''' Types the pole inputs box by box as the user does (支柱番号 3, 水平角度 20, spans 60 / 100,
    ''' heights 6 / −4), picks the pole type unless it is -1, and moves on to the 計算 button.
    ''' </summary>
    Private Shared Sub TypeInputs(ByVal m As ShityuMain, ByVal type As Integer, Optional ByVal blank As TextBox = Nothing)
        Dim texts As String() = {"3", "20", "60", "100", "6", "-4"}
        Dim boxes As TextBox() = {m.txtNo, m.txtAngle, m.txtS1, m.txtS2, m.txth1, m.txth2}
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Focus()
            boxes(i).Text = If(boxes(i) Is blank, "", texts(i))
        Next
        m.cmbType.Focus()
        m.cmbType.SelectedIndex = type
        m.btnNext.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>The loads on the screen: Vs Vf Vsb Vfb Hys Hyf Hx Hxb and the unit.</summary>
    Private Shared Function Loads(ByVal m As ShityuMain) As String
        Return String.Join(" ", m.lblVs.Text, m.lblVf.Text, m.lblVsb.Text, m.lblVfb.Text, m.lblHys.Text, m.lblHyf.Text, _
                           m.lblHx.Text, m.lblHxb.Text, m.lblTani1.Text)
    End Function

    Private Shared Function Loads(ByVal r As DataSetJunkan.ShityuPrintRow, ByVal unit As String) As String
        Return String.Join(" ", Array.ConvertAll(New Double() {r.SVS, r.SVF, r.SVSB, r.SVFB, r.SHYSE, r.SHYFE, r.SHX, r.SHXB}, _
                                                 Function(v) Format(v, "0.00"))) & " " & unit
    End Function

    ''' <summary>
    ''' Answers the annotation dialog of the next 印刷 with OK and, in the Viewer it opens, takes the
    ''' text of each page, runs the further action and closes it.
    ''' </summary>
    Private Shared Sub WhenPreviewed(ByVal pages As List(Of List(Of String)), Optional ByVal more As Action(Of Viewer) = Nothing)
        FormDriver.WhenShown(Of dlgTyuusyaku)(Sub(d) d.AcceptButton.PerformClick())
        FormDriver.WhenShown(Of Viewer)(
            Sub(v)
                For Each page In v.Viewer1.Document.Pages.Items
                    pages.Add(page.Texts.ConvertAll(Function(t) t.Text))
                Next
                If more IsNot Nothing Then more(v)
                v.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub PoleLoadsOfASavedStudyAreCalculatedAndShownInEitherUnit()
        Dim name As String = Nothing, kgf As String = Nothing, kn As String = Nothing
        Dim locked As Boolean
        modPrint.PINF_setCalcFin(modPrint.calcType.SHITU, False)
        OnPoleScreen(
            Sub(m)
                name = m.lblSakuName.Text
                TypeInputs(m, 0)
                m.btnNext.PerformClick()
                kgf = Loads(m)
                locked = Not m.txtS1.Enabled AndAlso Not m.btnNext.Enabled AndAlso m.btnPrint.Enabled
                m.rdoSI.PerformClick()
                kn = Loads(m)
            End Sub)

        Assert.Equal("試験索道", name)
        Assert.True(locked)
        Assert.True(modPrint.PINF_getCalcFin(modPrint.calcType.SHITU))
        ' The same loads worked out on the study read from the file, with the inputs typed.
        CalcTests.CalculatePole(0, 20, 60, 100, 6, -4)
        Assert.Equal(Loads(ComData.MyData.ShityuPrint(1), "[kgf]"), kgf)
        Assert.Equal(Loads(ComData.MyData.ShityuPrint(0), "[kN]"), kn)
    End Sub

    <Fact>
    Public Sub PoleReportPreviewShowsItsEightPagesAndSavesThemAsPdf()
        Dim pages As New List(Of List(Of String))
        Dim pdf As String = Path.Combine(Path.GetTempPath(), "pole-" & Guid.NewGuid.ToString("N") & ".pdf")
        Dim svs As String = Nothing
        Using msgs As New Messages
            OnPoleScreen(
                Sub(m)
                    TypeInputs(m, 0)
                    m.btnNext.PerformClick()
                    svs = m.lblVs.Text
                    WhenPreviewed(pages,
                        Sub(v)
                            FormDriver.WhenDialog(pdf)
                            Dim strip As ToolStrip = v.Viewer1.Controls.OfType(Of ToolStrip).First
                            strip.Items.Cast(Of ToolStripItem).First(Function(it) it.Text = "PDFの保存").PerformClick()
                        End Sub)
                    m.btnPrint.PerformClick()
                End Sub)
            Assert.Equal({"PDF Export|" & pdf & vbNewLine & "に保存しました。"}, msgs.Shown)
        End Using

        Assert.Equal(8, pages.Count)
        Assert.Contains(pages, Function(p) p.Contains(svs))
        Assert.Equal("%PDF", File.ReadAllText(pdf).Substring(0, 4))
    End Sub

    ''' <summary>
    ''' From ShityuMain after its calculation both items can be chosen (the saved study holds the
    ''' wire results): together they give the wire report's 23 pages and the pole report's 8.
    ''' </summary>
    <Theory>
    <InlineData(True, True, True, 31)>
    <InlineData(True, True, False, 31)>
    <InlineData(True, False, False, 23)>
    <InlineData(False, True, True, 8)>
    Public Sub PrintAllAfterThePoleCalculationPrintsTheChosenReports(ByVal wire As Boolean, ByVal pole As Boolean, _
                                                                     ByVal si As Boolean, ByVal pageCount As Integer)
        Dim pages As New List(Of List(Of String))
        Dim closed As Boolean
        OnPoleScreen(
            Sub(m)
                TypeInputs(m, 1)
                m.btnNext.PerformClick()
                FormDriver.WhenShown(Of FrmAllPrint)(
                    Sub(a)
                        a.chkWire.Checked = wire
                        a.chkShityu.Checked = pole
                        a.rdoKn.Checked = si
                        a.rdoKgf.Checked = Not si
                        WhenPreviewed(pages)
                        a.btnPrint.PerformClick()
                        closed = Not a.Visible
                    End Sub)
                m.btnAllPrint.PerformClick()
            End Sub)

        Assert.Equal(pageCount, pages.Count)
        Assert.True(closed)
        ' The pole pages come last and carry the loads of the chosen unit.
        If pole Then Assert.Contains(Format(ComData.MyData.ShityuPrint(If(si, 0, 1)).SVS, "0.00"), pages.Last)
    End Sub

    ''' <summary>
    ''' Print all with nothing calculated closes at once; with a calculation, no unit or no item
    ''' chosen is refused and the screen stays for another choice.
    ''' </summary>
    <Fact>
    Public Sub PrintAllRefusesNothingCalculatedNoUnitAndNoItem()
        Dim stays As Boolean, poleOffered As Boolean = True
        Dim previewed As Boolean
        Dim guard As EventHandler = Sub(s, e)
                                        For Each d In Application.OpenForms.OfType(Of dlgTyuusyaku).ToList
                                            previewed = True : d.Close()
                                        Next
                                    End Sub
        AddHandler Application.Idle, guard
        Try
            Using msgs As New Messages, owner As New Form
                modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, False)
                modPrint.PINF_setCalcFin(modPrint.calcType.SHITU, False)
                Using f As New FrmAllPrint
                    f.ShowDialog(owner)
                End Using

                ' as RikakuMain leaves it after a wire calculation
                modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, True)
                FormDriver.WhenShown(Of FrmAllPrint)(
                    Sub(a)
                        poleOffered = a.chkShityu.Enabled
                        a.chkWire.Checked = True
                        a.rdoKgf.Checked = False
                        a.btnPrint.PerformClick()
                        a.rdoKn.Checked = True
                        a.chkWire.Checked = False
                        a.btnPrint.PerformClick()
                        stays = a.Visible
                        a.btnPre.PerformClick()
                    End Sub)
                Using f As New FrmAllPrint
                    f.ShowDialog(owner)
                End Using

                Assert.Equal({"一括印刷|計算が終了していないため、印刷できる項目がありません。", _
                              "一括印刷|印刷する単位系を選択してください。", _
                              "一括印刷|印刷する項目を選択してください。"}, msgs.Shown)
            End Using
        Finally
            RemoveHandler Application.Idle, guard
        End Try
        Assert.False(poleOffered)
        Assert.True(stays)
        Assert.False(previewed)
    End Sub

    ''' <summary>
    ''' After a pole calculation, another study chosen (選択) and left without 計算: print all, opened
    ''' as TopMenu opens it, does not offer 支柱, whose result belonged to the study before.
    ''' </summary>
    <Fact>
    Public Sub PrintAllAfterChoosingAnUncalculatedStudyDoesNotOfferThePole()
        Dim poleOffered As Boolean = True
        Using owner As New Form, sansyo As New ShityuSansyo(FolderWithStudy())
            owner.Show()
            FormDriver.WhenShown(Of ShityuSansyo)(
                Sub(s)
                    FormDriver.WhenShown(Of ShityuMain)(
                        Sub(m)
                            TypeInputs(m, 1)
                            m.btnNext.PerformClick()
                            m.btnPre.PerformClick()
                        End Sub)
                    s.btnSelect.PerformClick()
                    FormDriver.WhenShown(Of ShityuMain)(Sub(m) m.btnPre.PerformClick())
                    s.btnSelect.PerformClick()
                    s.btnBack.PerformClick()
                End Sub)
            sansyo.ShowDialog(owner)

            ' as RikakuMain leaves it after a wire calculation, so that print all opens
            modPrint.PINF_setCalcFin(modPrint.calcType.WIRE, True)
            FormDriver.WhenShown(Of FrmAllPrint)(
                Sub(a)
                    poleOffered = a.chkShityu.Enabled
                    a.btnPre.PerformClick()
                End Sub)
            Using f As New FrmAllPrint
                f.ShowDialog(owner)
            End Using
        End Using
        Assert.False(poleOffered)
    End Sub

    <Fact>
    Public Sub DamagedFileIsListedAsSuchAndRefused()
        Dim folder As String = FolderWithStudy()
        File.WriteAllText(Path.Combine(folder, "broken.jsk"), "broken")
        Using msgs As New Messages, owner As New Form, s As New ShityuSansyo(folder)
            s.Show(owner)
            Dim row As DataGridViewRow = s.dgvFiles.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "broken.jsk")
            s.dgvFiles.CurrentCell = row.Cells(0)

            s.btnSelect.PerformClick()

            Assert.Equal("ファイルが壊れています。", row.Cells(1).Value)
            Assert.Equal("ファイルが壊れています。", s.lblSakName.Text)
            Assert.Equal({"ファイルエラー|選択したファイルは壊れているため開けません。"}, msgs.Shown)
        End Using
    End Sub

    ''' <summary>計算 with a box or the pole type left empty names that field and calculates nothing.</summary>
    <Theory>
    <InlineData("txtAngle", "水平角度")>
    <InlineData("cmbType", "支柱種別")>
    Public Sub EmptyFieldStopsTheCalculationAndIsNamed(ByVal field As String, ByVal tag As String)
        Dim calculated As Boolean = True, focused As String = Nothing
        Using msgs As New Messages
            OnPoleScreen(
                Sub(m)
                    TypeInputs(m, If(field = "cmbType", -1, 0), If(field = "txtAngle", m.txtAngle, Nothing))
                    m.btnNext.PerformClick()
                    calculated = Not m.btnNext.Enabled OrElse m.lblVs.Text <> ""
                    focused = m.ActiveControl.Name
                End Sub)
            Assert.Equal({"入力エラー|" & tag & "が入力されていません。"}, msgs.Shown)
        End Using
        Assert.False(calculated)
        Assert.Equal(field, focused)
    End Sub

    ''' <summary>全ての入力値をクリア asks first: No keeps the inputs, Yes empties every box and the pole type.</summary>
    <Fact>
    Public Sub AllClearEmptiesThePoleInputsWhenConfirmed()
        Dim afterNo As String = Nothing, afterYes As String = Nothing
        Using msgs As New Messages
            OnPoleScreen(
                Sub(m)
                    Dim inputs As Func(Of String) = Function() String.Join(",", m.txtNo.Text, m.txtAngle.Text, m.txtS1.Text, m.txtS2.Text, _
                                                                           m.txth1.Text, m.txth2.Text, m.cmbType.SelectedIndex)
                    TypeInputs(m, 1)
                    msgs.Reply = DialogResult.No
                    m.msAllClear.PerformClick()
                    afterNo = inputs()
                    msgs.Reply = DialogResult.Yes
                    m.msAllClear.PerformClick()
                    afterYes = inputs()
                End Sub)
            Assert.Equal(2, msgs.Shown.Count)
        End Using
        Assert.Equal("3,20,60.0,100.0,6.0,-4.0,1", afterNo)
        Assert.Equal(",,,,,,-1", afterYes)
    End Sub

    ''' <summary>
    ''' The edit menu acts on the focused box: 短径間側径間長 copied into 長径間側径間長, then 短径間側
    ''' 支持点高低差 cut (the box, left empty, keeps the focus until a value is typed) into the other height.
    ''' </summary>
    <Fact>
    Public Sub CutCopyAndPasteActOnTheFocusedBox()
        Dim cut As String = Nothing, after As String = Nothing
        OnPoleScreen(
            Sub(m)
                TypeInputs(m, 0)
                m.txtS1.Focus() : m.txtS1.SelectAll() : m.msCopy.PerformClick()
                m.txtS2.Focus() : m.txtS2.SelectAll() : m.msPaste.PerformClick()
                m.txth1.Focus() : m.txth1.SelectAll() : m.msCut.PerformClick()
                cut = m.txth1.Text
                m.txth1.Text = "5"
                m.txth2.Focus() : m.txth2.SelectAll() : m.msPaste.PerformClick()
                after = String.Join(",", m.txtS1.Text, m.txtS2.Text, m.txth1.Text, m.txth2.Text)
            End Sub)
        Assert.Equal("", cut)
        Assert.Equal("60.0,60.0,5.0,6.0", after)
    End Sub
End Class
