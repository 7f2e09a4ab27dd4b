''' <summary>
''' The program as one whole: its start, which ends at TopMenu's hardware-key check, and behind that
''' check the screens TopMenu's buttons open, created as TopMenu creates them, with the ways back
''' (前へ, メインメニューへ, 終了 and the close box). A plain form stands for the top menu, as the
''' application's main form.
''' </summary>
Public Class TopMenuTests

    ''' <summary>The main form of the application, standing for TopMenu, shown.</summary>
    Friend Shared Function MainMenu() As Form
        Dim f As New Form
        junkan.My.MyProject.Application.ApplicationContext.MainForm = f
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartedAsItsUsersStartIt_EndsAtTheKeyCheckWithExitCode1()
        Dim psi As New ProcessStartInfo("mono", """" & GetType(TopMenu).Assembly.Location & """")
        psi.UseShellExecute = False
        psi.RedirectStandardError = True
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Dim err As String = p.StandardError.ReadToEnd()
            Assert.True(p.WaitForExit(60000))
            Assert.Equal(1, p.ExitCode)
            ' Nothing thrown: the process ended at the key check. (Xlib may warn about the locale.)
            Assert.DoesNotContain("Exception", err)
        End Using
    End Sub

    ''' <summary>Opens the screen as TopMenu does, hiding the menu; its 前へ must show the menu again.</summary>
    Private Shared Sub OpenAndGoBack(Of T As Form)(ByVal main As Form, ByVal target As T, ByVal back As Func(Of T, Button))
        Dim hidden As Boolean
        FormDriver.WhenShown(Of T)(Sub(f)
                                       hidden = Not main.Visible
                                       back(f).PerformClick()
                                   End Sub)
        Using target
            main.Visible = False
            target.ShowDialog(main)
        End Using
        Assert.True(hidden)
        Assert.True(main.Visible, target.Name)
    End Sub

    <Fact>
    Public Sub EachMenuTargetOpensAndGoesBackToTheMenu()
        Using main As Form = MainMenu(), m As New Messages
            ' ワイヤ及び離隔検討, 支柱の荷重計算 (with the chosen folder), 軌索の引留め基礎.
            OpenAndGoBack(main, New RikakuMenu, Function(f) f.btnPre)
            OpenAndGoBack(main, New ShityuSansyo(PoleTests.FolderWithStudy()), Function(f) f.btnBack)
            OpenAndGoBack(main, New KisakuMenu, Function(f) f.btnPre)
            Assert.Empty(m.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub MainMenuButton_AnsweredNoStays_AnsweredYesClosesEveryScreenAndShowsTheMenu()
        Using main As Form = MainMenu(), m As New Messages(DialogResult.No)
            Dim stayed As Boolean
            Dim screens As New List(Of Form)
            FormDriver.WhenShown(Of ShityuSansyo)(
                Sub(s)
                    FormDriver.WhenShown(Of ShityuMain)(
                        Sub(sm)
                            screens.AddRange({s, sm})
                            sm.btnMenu.PerformClick()
                            stayed = sm.Visible AndAlso Not main.Visible
                            m.Reply = DialogResult.Yes
                            sm.btnMenu.PerformClick()
                        End Sub)
                    s.btnSelect.PerformClick()
                End Sub)
            Using sansyo As New ShityuSansyo(PoleTests.FolderWithStudy())
                main.Visible = False
                sansyo.ShowDialog(main)
            End Using
            Assert.True(stayed)
            Assert.True(main.Visible)
            Assert.True(main.Enabled)
            Assert.Equal(2, screens.Count)
            Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(f) screens.Contains(f))
            Assert.Equal(2, m.Shown.Count)
        End Using
    End Sub

    ''' <summary>The program's application class, run with a plain form in TopMenu's place.</summary>
    Private Class Program
        Inherits junkan.My.MyApplication
        Public ReadOnly Main As New Form
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Main
        End Sub
    End Class

    ''' <summary>
    ''' 終了 answered Yes inside a screen two levels deep closes every screen, each raising its
    ''' FormClosed, and then the main form, which ends the program's message loop.
    ''' </summary>
    <Fact>
    Public Sub ExitAnsweredYesInsideAScreen_ClosesEveryScreenAndEndsTheProgram()
        Dim program As New Program
        ' In the program, My.Application is the application that runs.
        junkan.My.MyProject.Application.ApplicationContext.MainForm = program.Main
        Dim closed As Integer
        Dim timedOut As Boolean
        Dim limit As New Timer With {.Interval = 10000}
        AddHandler limit.Tick, Sub()
                                   ' A loop still running after 10 s: end it so that the test fails.
                                   limit.Stop()
                                   timedOut = True
                                   program.ApplicationContext.MainForm = Nothing
                                   Application.ExitThread()
                               End Sub
        AddHandler program.Main.Shown,
            Sub()
                limit.Start()
                FormDriver.WhenShown(Of KisakuMenu)(
                    Sub(k)
                        FormDriver.WhenShown(Of FrmConc)(
                            Sub(c)
                                AddHandler k.FormClosed, Sub() closed += 1
                                AddHandler c.FormClosed, Sub() closed += 1
                                AnchorTests.MenuItem(c, "tsmExit").PerformClick()
                            End Sub)
                        k.btnConc.PerformClick()
                    End Sub)
                Using kisaku As New KisakuMenu
                    program.Main.Visible = False
                    kisaku.ShowDialog(program.Main)
                End Using
            End Sub
        Using m As New Messages(DialogResult.Yes)
            program.Run(New String() {})
        End Using
        limit.Dispose()
        Assert.False(timedOut)
        Assert.Equal(2, closed)
        Assert.True(program.Main.IsDisposed)
    End Sub

    ''' <summary>
    ''' The close box, or a double click on the window icon (its command carries low bits), goes to
    ''' AppEnd, which asks first; answered No, everything stays open.
    ''' </summary>
    <Theory>
    <InlineData(&HF060)>
    <InlineData(&HF063)>
    Public Sub CloseBox_AsksFirst_AnsweredNoLeavesTheScreenOpen(ByVal command As Integer)
        Using main As Form = MainMenu(), m As New Messages(DialogResult.No)
            Dim stayed As Boolean
            FormDriver.WhenShown(Of KisakuMenu)(
                Sub(k)
                    Dim msg As System.Windows.Forms.Message = System.Windows.Forms.Message.Create(k.Handle, &H112, New IntPtr(command), IntPtr.Zero)
                    GetType(KisakuMenu).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(k, New Object() {msg})
                    stayed = k.Visible
                    k.btnPre.PerformClick()
                End Sub)
            Using kisaku As New KisakuMenu
                main.Visible = False
                kisaku.ShowDialog(main)
            End Using
            Assert.True(stayed)
            Assert.True(main.Visible)
            Assert.Single(m.Shown)
        End Using
    End Sub

End Class
