''' <summary>
''' Starts the application as the launcher does, then clicks the main window's run buttons and its
''' Help, About and Exit menu items. The run test points the working folder at a stubs folder and
''' waits for the started programs to log their names. The missing-Sapien test points it at the base
''' folder and reads the error through DialogCloser.
''' </summary>
Public Class LauncherTests
    <Fact>
    Sub StartShowsTheMainWindowWithSixTabs()
        ' Run blocks in the message loop until the main form closes, so the timer started before
        ' Run does the looking from inside the loop.
        Dim app As New Global.HaloCeEditor.My.MyApplication()
        Dim title As String = Nothing, tabs As Integer
        Dim tmrLook As New Timer With {.Interval = 200}
        AddHandler tmrLook.Tick, Sub()
                                     ' Stopped first so that no second tick fires while the form
                                     ' closes.
                                     tmrLook.Stop()
                                     Dim form As Main = CType(app.ApplicationContext.MainForm, Main)
                                     title = form.Text
                                     tabs = form.tbcEditor.TabCount
                                     ' Closing the main form ends Run, after which the captured
                                     ' title and tab count are checked.
                                     form.Close()
                                 End Sub
        tmrLook.Start()
        app.Run(New String() {})
        Assert.Equal("Custom Edition Launcher", title)
        Assert.Equal(6, tabs)
    End Sub

    <Fact>
    Sub RunButtonsStartTheProgramsInTheWorkingFolder()
        Dim stubs As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "stubs")
        Dim log As String = Path.Combine(stubs, "stubs.log")
        Dim before As String = Directory.GetCurrentDirectory()
        ' The handlers start the programs from the current directory, which here holds the stubs.
        Directory.SetCurrentDirectory(stubs)
        Try
            Using form As Main = ShownMain(), closer As New DialogCloser(DialogResult.OK)
                form.btnSapien.PerformClick()
                form.btnGuerilla.PerformClick()
                form.btnHalo.PerformClick()
                ' No modal window opened, so no program was reported missing.
                Assert.Null(closer.Message)
            End Using
            ' The programs run on their own: wait for their three lines.
            Dim deadline As Date = Now.AddSeconds(10)
            Do Until (File.Exists(log) AndAlso File.ReadAllLines(log).Length = 3) OrElse Now > deadline
                Threading.Thread.Sleep(100)
            Loop
            Dim lines() As String = File.ReadAllLines(log)
            ' The programs finish in any order, so the lines are sorted before comparing.
            Array.Sort(lines)
            Assert.Equal(New String() {"guerilla_tool.exe", "haloce.exe", "sapien_tool.exe"}, lines)
        Finally
            Directory.SetCurrentDirectory(before)
            ' Deleting the log lets the next run start from no lines.
            File.Delete(log)
        End Try
    End Sub

    <Fact>
    Sub RunSapienWithoutItShowsItsMessage()
        Dim before As String = Directory.GetCurrentDirectory()
        ' The test expects no sapien_tool.exe in the base folder itself.
        Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
        Try
            Using form As Main = ShownMain(), closer As New DialogCloser(DialogResult.OK)
                form.btnSapien.PerformClick()
                Assert.Equal("Error Unable to find sapien_tool.exe in your Ce Dir.", closer.Message)
            End Using
        Finally
            Directory.SetCurrentDirectory(before)
        End Try
    End Sub

    <Fact>
    Sub AboutOpensTheAboutWindowAndOkClosesIt()
        Using form As Main = ShownMain()
            form.mnuAboutProgram.PerformClick()
            ' Single fails unless exactly one about window is open.
            Dim window As about = Application.OpenForms.OfType(Of about)().Single()
            Assert.Equal("ABOUT THIS PROGRAM", window.Text)
            Assert.NotNull(window.pnlPicture.BackgroundImage)
            window.btnOK.PerformClick()
            Assert.True(window.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub HelpOpensTheHelpWindow()
        Using form As Main = ShownMain()
            form.mnuHelp.PerformClick()
            ' Using disposes the help window, which the test does not close otherwise.
            Using window As help = Application.OpenForms.OfType(Of help)().Single()
                Assert.Equal("HELP", window.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Sub ExitClosesTheMainWindow()
        Dim form As Main = ShownMain()
        form.mnuExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
