''' <summary>
''' Drives the compile buttons of a shown main window and checks the tool command each one writes,
''' through Compile, which clicks a button and returns the third line of compile.bat. DialogCloser
''' answers the message boxes of the two error cases, and those tests check that no compile.bat is
''' left behind.
''' </summary>
Public Class CompileTests
    <Fact>
    Sub RadiosityShowsTheThresholdAndWritesItsCommand()
        Using form As Main = ShownMain()
            ' Setting Value alone raises ValueChanged but not Scroll, so OnScroll is invoked to
            ' run the handler that fills txtThreshold; a value of 7 shows as 0.7.
            form.trbRad.Value = 7
            ' A drag of the slider raises Scroll.
            GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.trbRad, New Object() {EventArgs.Empty})
            Assert.Equal("Threshold is 0.7", form.txtThreshold.Text)
            ' From a scenario under tags, the command takes the path after tags without its
            ' extension, levels\test\test, and the file name, test.
            form.txtRad.Text = "C:\hce\tags\levels\test\test.scenario"
            ' rad0 adds the 0 before the threshold, and a slider value of 5 gives 0.5.
            form.rad0.Checked = True
            form.trbRad.Value = 5
            ' The tool reads a point as the decimal separator, whatever the user's locale.
            Dim culture = Threading.Thread.CurrentThread.CurrentCulture
            ' German formatting uses a comma, so a culture-bound format would write 0,5 here.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Try
                Assert.Equal("tool lightmaps ""levels\test\test"" ""test"" 0 0.5", Compile(form.btnRadiosityCompile))
            Finally
                ' Put back even when the assertion fails, so the German culture does not outlive
                ' the test.
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Each row gives a tab, a box, a button, the chosen file and the expected command; for
    ''' data\levels\test\models\test.jms, the command keeps levels\test and the name test.
    ''' </summary>
    <Theory>
    <InlineData("tbpLevel", "txtLevel", "btnLevelCompile", "C:\hce\data\levels\test\models\test.jms", "tool structure ""levels\test"" ""test""")>
    <InlineData("tbpBitmap", "txtBitmap", "btnBitmapCompile", "C:\hce\data\bitmaps\rock.tif", "tool bitmaps ""bitmaps""")>
    <InlineData("tbpModels", "txtCollision", "btnCollision", "C:\hce\data\scenery\rock\physics\rock.jms", "tool collision-geometry ""scenery\rock""")>
    <InlineData("tbpAniPhys", "txtAnimations", "btnAnimtions", "C:\hce\data\characters\cyborg\animations\run.jma", "tool animations ""characters\cyborg""")>
    <InlineData("tbpAniPhys", "txtPhysics", "btnPhysics", "C:\hce\data\scenery\rock\physics\rock.jms", "tool physics ""scenery\rock""")>
    <InlineData("tbpPackaging", "txtLevelCompile", "btnPackage", "C:\hce\tags\levels\my level\my level.scenario", "tool build-cache-file ""levels\my level\my level""")>
    Sub CompileButtonWritesItsCommand(ByVal tab As String, ByVal box As String, ByVal button As String, ByVal file As String, ByVal command As String)
        Using form As Main = ShownMain()
            form.tbcEditor.SelectTab(tab)
            form.Controls.Find(box, True)(0).Text = file
            Assert.Equal(command, Compile(CType(form.Controls.Find(button, True)(0), Button)))
        End Using
    End Sub

    <Fact>
    Sub CompileModelChecksItsOwnBox()
        Using form As Main = ShownMain()
            ' What a cancelled Browse leaves in the Level Compiling box.
            form.txtLevel.Text = ".jms"
            form.tbcEditor.SelectTab("tbpModels")
            form.txtModel.Text = "C:\hce\data\characters\cyborg\models\cyborg.jms"
            ' The command comes from txtModel's path alone, so the leftover .jms in txtLevel must
            ' not stop it.
            Assert.Equal("tool model ""characters\cyborg""", Compile(form.btnModel))
        End Using
    End Sub

    <Fact>
    Sub CompileWithNoFileChosenShowsItsMessage()
        Using form As Main = ShownMain(), closer As New DialogCloser(DialogResult.OK)
            form.btnLevelCompile.PerformClick()
            Assert.Equal("Please select a .jms file", closer.Message)
            ' Compile deletes compile.bat after each read, so its absence shows that the handler
            ' stopped before writing one.
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "compile.bat")))
        End Using
    End Sub

    <Fact>
    Sub RadiosityWithNoQualityAsksForOne()
        Using form As Main = ShownMain(), closer As New DialogCloser(DialogResult.OK)
            form.txtRad.Text = "C:\hce\tags\levels\test\test.scenario"
            form.btnRadiosityCompile.PerformClick()
            Assert.Equal("Please Select a Quality", closer.Message)
            Assert.False(File.Exists(Path.Combine(Application.StartupPath, "compile.bat")))
        End Using
    End Sub
End Class
