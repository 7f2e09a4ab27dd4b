''' <summary>
''' Anchor foundations (軌索の引留め基礎): the log anchor screen and its total load lookup, and the
''' concrete block screen with its reference, report, save and load. Every job starts at KisakuMenu,
''' created with an owner form as TopMenu creates it.
''' </summary>
Public Class AnchorTests

    ''' <summary>
    ''' A .jsk as RikakuResult saves it (DataSetJunkan as XML; row 0 SI, row 1 TALNENIX), with the
    ''' maximum tensions of the main, return and haul ropes: the "1" set and the "i" set.
    ''' </summary>
    Private Shared Sub WriteJsk(ByVal file As String)
        ' Rows 0 and 1 of these tables are written to without being added here, so this needs each
        ' table to hold at least two rows as soon as DataSetJunkan is created.
        Dim ds As New DataSetJunkan
        ds.RikakuInput(0).Name = "テスト索道"
        ' Ts, Tf, Te of set 1, then of set i: SI [kN], TALNENIX [kgf]
        Dim t As Double()() = {New Double() {20, 15, 10, 21, 14, 11}, New Double() {2000, 1500, 1000, 2100, 1400, 1100}}
        For r As Integer = 0 To 1
            ' Each line takes one rope's set-1 value from index 0–2 of t(r) and its set-i value
            ' from three places later; for example, row 1 of the main rope gets Tmax1_s = 2000 and
            ' Tmaxi_s = 2100.
            ds.WireKekaSyu(r).Tmax1_s = t(r)(0) : ds.WireKekaSyu(r).Tmaxi_s = t(r)(3)
            ds.WireKekaFuku(r).Tmax1_f = t(r)(1) : ds.WireKekaFuku(r).Tmaxi_f = t(r)(4)
            ds.WireKekaEi(r).Tmax1_e = t(r)(2) : ds.WireKekaEi(r).Tmaxi_e = t(r)(5)
        Next
        ' FileMode.Create replaces any file of the same name, so the folder always holds exactly
        ' this content.
        Using fs As New FileStream(file, FileMode.Create)
            Call New XmlSerializer(GetType(DataSetJunkan)).Serialize(fs, ds)
        End Using
    End Sub

    ''' <summary>
    ''' An .ent as FrmConSansyo reads it: a DataSet through BinaryFormatter with the cableway name and
    ''' the rope tensions Tsmax, Tomax, Tmmax (row 0 TALNENIX [kgf], row 1 SI [kN]).
    ''' </summary>
    Private Shared Sub WriteEnt(ByVal file As String)
        Dim ds As New DataSet
        ds.Tables.Add("索道名").Columns.Add("索道名")
        ds.Tables("索道名").Rows.Add("テスト索道")
        Dim tbl As DataTable = ds.Tables.Add("ワイヤ検討結果")
        tbl.Columns.Add("HSAKUTMAX", GetType(Double))
        tbl.Columns.Add("TSMAX1", GetType(Double))
        tbl.Columns.Add("TNMAX", GetType(Double))
        ' Row 1 repeats row 0 in kN (2000 kgf × 0.00980665 ≈ 19.6). The expected 6.00 therefore
        ' comes from row 0, while row 1 would give (19.6 + 2·14.7 + 9.8) / 1000 ≈ 0.06.
        tbl.Rows.Add(2000, 1500, 1000)
        tbl.Rows.Add(19.6, 14.7, 9.8)
        Using fs As New FileStream(file, FileMode.Create)
            Call New BinaryFormatter().Serialize(fs, ds)
        End Using
    End Sub

    ''' <summary>
    ''' Searches only one level down each top menu of MainMenuStrip and returns the first item whose
    ''' Name matches, or Nothing. Items placed directly on the strip or nested deeper are not found,
    ''' and a strip item that is not a ToolStripMenuItem fails the cast in the For Each.
    ''' </summary>
    Friend Shared Function MenuItem(ByVal frm As Form, ByVal name As String) As ToolStripItem
        For Each top As ToolStripMenuItem In frm.MainMenuStrip.Items
            For Each it As ToolStripItem In top.DropDownItems
                If it.Name = name Then Return it
            Next
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Opens KisakuMenu as TopMenu does and, through its button, the anchor screen T; the action ends
    ''' with that screen's 前へ, which must bring KisakuMenu back.
    ''' </summary>
    Private Shared Sub FromKisakuMenu(Of T As Form)(ByVal action As Action(Of T))
        ' Holds KisakuMenu's Visible as read right after the anchor-screen button's click returns,
        ' which is after the action has pressed that screen's 前へ.
        Dim backAgain As Boolean
        Using owner As New Form, menu As New KisakuMenu
            owner.Show()
            ' Set up before menu.ShowDialog, which blocks until KisakuMenu closes, so the whole
            ' lambda runs while the menu is open.
            FormDriver.WhenShown(Of KisakuMenu)(
                Sub(k)
                    ' Registered before the click that opens T, so the action is ready when T
                    ' appears.
                    FormDriver.WhenShown(Of T)(action)
                    ' Only FrmMaruta goes through btnMaruta; any other T is opened through
                    ' btnConc.
                    If GetType(T) Is GetType(FrmMaruta) Then k.btnMaruta.PerformClick() Else k.btnConc.PerformClick()
                    backAgain = k.Visible
                    ' Presses KisakuMenu's own 前へ, which is what lets the ShowDialog call below
                    ' return.
                    k.btnPre.PerformClick()
                End Sub)
            menu.ShowDialog(owner)
        End Using
        Assert.True(backAgain)
    End Sub

    <Fact>
    Public Sub LogAnchorScreenOpensWithItsHelpItems()
        Dim items As New List(Of String)
        FromKisakuMenu(Of FrmMaruta)(
            Sub(m)
                ' The help menu is found as the top item that holds tsmSansyo rather than by its
                ' own name.
                Dim help As ToolStripMenuItem = m.MainMenuStrip.Items.OfType(Of ToolStripMenuItem).First(
                    Function(top) top.DropDownItems.Contains(MenuItem(m, "tsmSansyo")))
                For Each it As ToolStripItem In help.DropDownItems
                    ' Hidden items (Available False) and separators are skipped, so only the texts
                    ' a user sees are compared, in menu order.
                    If it.Available AndAlso Not TypeOf it Is ToolStripSeparator Then items.Add(it.Text)
                Next
                m.btnPre.PerformClick()
            End Sub)
        Assert.Equal(New String() {"根枷に加わる全荷重Ｔ参照", "バージョン情報(&A)..."}, items)
    End Sub

    <Fact>
    Public Sub LoadLookupShowsTheLargerSetOfASavedStudy()
        Dim folder As String = NewFolder("anchor")
        WriteJsk(Path.Combine(folder, "study.jsk"))
        ' Points the lookup at the folder that holds the single study.jsk.
        junkan.My.MySettings.Default.App_Root = folder
        Dim shown As String = Nothing
        Dim enabledAgain As Boolean
        FromKisakuMenu(Of FrmMaruta)(
            Sub(m)
                FormDriver.WhenShown(Of FrmMaruSansyo)(
                    Sub(s)
                        ' The labels are joined with | so one Assert checks them all; 2100.0 is
                        ' the main-rope tension of set i, the set with the larger total.
                        shown = s.lblsakuName.Text & "|" & s.lblTsmax.Text & "|" & s.lblKaju.Text & s.lblTani4.Text
                        s.btnMenu.PerformClick()
                        ' Read after btnMenu has been pressed on the lookup, so tsmSansyo must be
                        ' enabled again at that point.
                        enabledAgain = MenuItem(m, "tsmSansyo").Enabled
                        m.btnPre.PerformClick()
                    End Sub)
                FormDriver.WhenDialog()
                MenuItem(m, "tsmSansyo").PerformClick()
            End Sub)
        ' TALNENIX: set 1 = 2000+1500+2·1000 = 5500, set i = 2100+1400+2·1100 = 5700
        Assert.Equal("テスト索道|2100.0|5700.0[kgf]", shown)
        Assert.True(enabledAgain)
    End Sub

    <Fact>
    Public Sub ExitAnsweredNoLeavesTheAnchorScreensOpen()
        Dim stillOpen As New List(Of Boolean)
        ' Every message is answered No, so the exit question is declined.
        Using msgs As New Messages(DialogResult.No)
            FromKisakuMenu(Of FrmMaruta)(
                Sub(m)
                    MenuItem(m, "tsmExit").PerformClick()
                    ' Read straight after the exit click: True means declining the question left
                    ' the screen open.
                    stillOpen.Add(m.Visible)
                    m.btnPre.PerformClick()
                End Sub)
            FromKisakuMenu(Of FrmConc)(
                Sub(c)
                    MenuItem(c, "tsmExit").PerformClick()
                    stillOpen.Add(c.Visible)
                    c.btnPre.PerformClick()
                End Sub)
            ' the exit question, once from each screen
            Assert.Equal(2, msgs.Shown.Count)
        End Using
        Assert.Equal(New Boolean() {True, True}, stillOpen)
    End Sub

    <Fact>
    Public Sub ConcreteBlockTakesTheLoadOfAReferenceFile()
        Dim folder As String = NewFolder("anchor")
        WriteEnt(Path.Combine(folder, "design.ent"))
        ' Points FrmConSansyo at the folder that holds design.ent.
        DblSakuCal.My.MySettings.Default.FolderPass = folder
        Dim listed As String = Nothing
        Dim kaju As String = Nothing
        FromKisakuMenu(Of FrmConc)(
            Sub(c)
                FormDriver.WhenShown(Of FrmConSansyo)(
                    Sub(s)
                        ' The first grid row gives the file name in column 0 and the cableway name
                        ' in column 1, and lblKaju gives the load taken from row 0 of ワイヤ検討結果.
                        With s.DataGridView_Cust1.Rows(0)
                            listed = .Cells(0).Value & "|" & .Cells(1).Value & "|" & s.lblKaju.Text
                        End With
                        ' 選択 carries the load into FrmConc, so txtKaju is read only after this
                        ' click.
                        s.btnSentaku.PerformClick()
                        kaju = c.txtKaju.Text
                        c.btnPre.PerformClick()
                    End Sub)
                FormDriver.WhenDialog()
                MenuItem(c, "tsmConSansyo").PerformClick()
            End Sub)
        ' TALNENIX: (2000 + 2·1500 + 1000) / 1000 [tf]
        Assert.Equal("design.ent|テスト索道|6.00", listed)
        Assert.Equal("6.00", kaju)
    End Sub

    <Fact>
    Public Sub LoadLookupFromTheConcreteBlockScreenIsInTonnes()
        Dim folder As String = NewFolder("anchor")
        WriteJsk(Path.Combine(folder, "study.jsk"))
        junkan.My.MySettings.Default.App_Root = folder
        Dim shown As String = Nothing
        FromKisakuMenu(Of FrmConc)(
            Sub(c)
                FormDriver.WhenShown(Of FrmMaruSansyo)(
                    Sub(s)
                        shown = s.lblKaju.Text & s.lblTani4.Text
                        s.btnMenu.PerformClick()
                        c.btnPre.PerformClick()
                    End Sub)
                FormDriver.WhenDialog()
                MenuItem(c, "tsmSansyo").PerformClick()
            End Sub)
        ' 5700 kgf / 1000 = 5.70. This is the same larger set the log-anchor screen shows, but in
        ' tf when opened from the concrete block screen.
        Assert.Equal("5.70[tf]", shown)
    End Sub

    <Fact>
    Public Sub ConcreteBlockInputsComeBackFromASavedCalFile()
        Dim file As String = Path.Combine(NewFolder("anchor"), "block.cal")
        Dim back As String = Nothing
        FromKisakuMenu(Of FrmConc)(
            Sub(c)
                ' SI, 58.8 and the anchor check are saved, and all three are then changed, so only
                ' the open can bring them back.
                c.rdoTaniSI.Checked = True
                c.txtKaju.Text = "58.8"
                c.chkAnka.Checked = True
                ' The same path is handed to WhenDialog before each menu click, once for the save
                ' and once for the open.
                FormDriver.WhenDialog(file)
                MenuItem(c, "tsmSave").PerformClick()
                c.rdoTaniTalnenix.Checked = True
                c.txtKaju.Text = "1"
                c.chkAnka.Checked = False
                FormDriver.WhenDialog(file)
                MenuItem(c, "tsmOpen").PerformClick()
                back = c.rdoTaniSI.Checked & "|" & c.txtKaju.Text & "|" & c.chkAnka.Checked
                c.btnPre.PerformClick()
            End Sub)
        Assert.True(IO.File.Exists(file))
        ' Concatenating a Boolean with & gives "True", so the string compares unit, load and
        ' anchor together.
        Assert.Equal("True|58.8|True", back)
    End Sub

    <Fact>
    Public Sub ConcreteBlockReportRunsToThreePagesWithTheLoadAndSavesThemAsPdf()
        Dim pages As New List(Of List(Of String))
        Dim pdf As String = Path.Combine(NewFolder("anchor"), "con.pdf")
        Using m As New Messages
            FromKisakuMenu(Of FrmConc)(
                Sub(c)
                    c.txtKaju.Text = "6.00"
                    c.chkAnka.Checked = True
                    FormDriver.WhenShown(Of FrmConActRpt)(
                        Sub(r)
                            For Each page In r.Viewer1.Document.Pages.Items
                                pages.Add(page.Texts.ConvertAll(Function(t) t.Text))
                            Next
                            FormDriver.WhenDialog(pdf)
                            ' The PDF button is found by its text on the viewer's first ToolStrip.
                            r.Viewer1.Controls.OfType(Of ToolStrip).First.Items.Cast(Of ToolStripItem).First(Function(b) b.Text = "PDFの保存").PerformClick()
                            r.Close()
                        End Sub)
                    c.btnPrint.PerformClick()
                    c.btnPre.PerformClick()
                End Sub)
            ' Each entry of Shown is caption|text, and the PDF save confirmation is the only
            ' message raised.
            Assert.Equal({"PDF Export|" & pdf & vbCrLf & "に保存しました。"}, m.Shown)
        End Using
        ' A PDF file begins with the bytes %PDF, so this checks that a real PDF was written and
        ' not just that the message appeared.
        Assert.Equal("%PDF", Text.Encoding.ASCII.GetString(File.ReadAllBytes(pdf), 0, 4))
        ' 1st and 2nd place on a page each; the 3rd place and the anchor (4th) on the last page
        Assert.Equal(3, pages.Count)
        ' No dlgWait form may still be open once the report has closed.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is dlgWait)
        Assert.Contains("コンクリートブロックの検討（4カ所目）", pages(2))
        ' Every page carries the load 6.00.
        Assert.All(pages, Sub(p) Assert.Contains("6.00", p))
    End Sub

    <Fact>
    Public Sub DamagedReferenceFilesAreMarked()
        Dim folder As String = NewFolder("anchor")
        ' The text "broken" is neither the XML of a DataSetJunkan nor a BinaryFormatter stream.
        IO.File.WriteAllText(Path.Combine(folder, "broken.jsk"), "broken")
        IO.File.WriteAllText(Path.Combine(folder, "broken.ent"), "broken")
        junkan.My.MySettings.Default.App_Root = folder
        FormDriver.WhenDialog()
        Using s As New FrmMaruSansyo
            ' The row is read straight after New without the form being shown; the indexer is
            ' (column, row), so this is the second column of the first row.
            Assert.Equal("ファイルが壊れています。", s.fileView(1, 0).Value)
        End Using
        Using s As New FrmConSansyo
            Dim cnt As Integer
            ' FrmConSansyo's list is filled by these two calls in this order: the paths and count
            ' from GetInsideFolderFilePaths go into SakudouNameShow.
            s.SakudouNameShow(s.GetInsideFolderFilePaths(folder, cnt), cnt)
            Assert.Equal("ファイルが壊れています。", s.DataGridView_Cust1(1, 0).Value)
        End Using
    End Sub

    ''' <summary>Some other object than a DataSet, saved by BinaryFormatter: counts each time it is made again from a file.</summary>
    <Serializable>
    Private Class NotADataSet
        ''' <summary>
        ''' Shared, so it counts across all instances. OnDeserialized runs only when BinaryFormatter
        ''' rebuilds an object, so any count above 0 means a file was read into an object.
        ''' </summary>
        Public Shared Made As Integer
        <Runtime.Serialization.OnDeserialized>
        Private Sub Deserialized(ByVal context As Runtime.Serialization.StreamingContext)
            Made += 1
        End Sub
    End Class

    ''' <summary>
    ''' A reference .ent or a .cal that holds some other object than a DataSet: the reference list
    ''' marks it broken, 開く refuses it, and the object is never made.
    ''' </summary>
    <Fact>
    Public Sub FilesOfAnotherObjectAreRefusedUnread()
        Dim folder As String = NewFolder("anchor")
        ' The same object is written under both extensions, so both the reference list (.ent) and
        ' 開く (.cal) are exercised.
        For Each name As String In {"other.ent", "other.cal"}
            Using fs As New FileStream(Path.Combine(folder, name), FileMode.Create)
                Call New BinaryFormatter().Serialize(fs, New NotADataSet)
            End Using
        Next
        ' Reset after the writes, since serializing never raises OnDeserialized, so the count
        ' starts from 0 whatever ran before.
        NotADataSet.Made = 0
        Using s As New FrmConSansyo
            Dim cnt As Integer
            s.SakudouNameShow(s.GetInsideFolderFilePaths(folder, cnt), cnt)
            Assert.Equal("ファイルが壊れています。", s.DataGridView_Cust1(1, 0).Value)
        End Using
        Using msgs As New Messages
            FromKisakuMenu(Of FrmConc)(
                Sub(c)
                    FormDriver.WhenDialog(Path.Combine(folder, "other.cal"))
                    MenuItem(c, "tsmOpen").PerformClick()
                    c.btnPre.PerformClick()
                End Sub)
            Assert.Equal({"ファイル選択エラー|ファイルが壊れているか、関連性のないENTファイルを選択しています。"}, msgs.Shown)
        End Using
        ' Still 0, so neither the list nor 開く rebuilt the object: both refused the files before
        ' deserializing them.
        Assert.Equal(0, NotADataSet.Made)
    End Sub

    <Fact>
    Public Sub FolderWithoutReferenceFilesSaysSo()
        Dim folder As String = NewFolder("anchor")
        junkan.My.MySettings.Default.App_Root = folder
        DblSakuCal.My.MySettings.Default.FolderPass = folder
        Using msgs As New Messages
            FormDriver.WhenDialog()
            ' Creating FrmMaruSansyo over the empty folder is enough to raise the first message;
            ' the second comes from the concrete block screen's reference.
            Using s As New FrmMaruSansyo
            End Using
            FromKisakuMenu(Of FrmConc)(
                Sub(c)
                    FormDriver.WhenDialog()
                    MenuItem(c, "tsmConSansyo").PerformClick()
                    c.btnPre.PerformClick()
                End Sub)
            Assert.Equal(2, msgs.Shown.Count)
            ' Both messages carry the caption 参照ファイルなし, one from each reference screen.
            Assert.All(msgs.Shown, Sub(m) Assert.StartsWith("参照ファイルなし|", m))
        End Using
    End Sub

End Class
