''' <summary>
''' Acts as the main window of a front end for a set of command-line and editor tools: it starts the
''' tool programs, builds command lines from files the user picks, and opens and saves script text.
''' Each asset area pairs a browse handler with a compile handler. The browse handler shows an
''' OpenFileDialog and copies the chosen path into a text box and into currentFile. The compile
''' handler cuts that text box's path at fixed offsets into the relative form the tool takes, writes
''' it into compile.bat in the application folder and starts that batch. Because the compile
''' handlers read only their text boxes, a path must be browsed or typed there first. The File menu
''' handlers load and save rtbScript and keep its Modified flag in step with the disk.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Holds the last file picked in any browse dialog or opened from the File menu. Every browse
    ''' handler overwrites it, while the compile handlers read their own text boxes instead.
    ''' </summary>
    Dim currentFile As String
    Dim fName As String
    Public Shared RTFBox As RichTextBox
    Private checkPrint As Integer
#Region "Halo Ce Editor"
#Region "Menu Strip"
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()

    End Sub

    Private Sub mnuAboutProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAboutProgram.Click
        Dim AboutProgram As New about
        AboutProgram.Show()
    End Sub
    Private Sub mnuHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelp.Click
        Dim HelpProgram As New help
        HelpProgram.Show()
    End Sub
#End Region

    ''' <summary>
    ''' Process.Start looks up the bare file name from the working directory and the system path.
    ''' Any failure to start it lands in the Catch and shows the message.
    ''' </summary>
    Private Sub btnSapien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSapien.Click
        Try
            Process.Start("sapien_tool.exe")
        Catch ex As Exception
            MsgBox("Error Unable to find sapien_tool.exe in your Ce Dir.")

        End Try
    End Sub
    Private Sub btnGuerilla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuerilla.Click
        Try
            Process.Start("guerilla_tool.exe")
        Catch ex As Exception
            MsgBox("Error Unable to find guerilla_tool.exe in your Ce Dir.")
        End Try

    End Sub
    Private Sub btnHalo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHalo.Click
        Try
            Process.Start("haloce.exe")
        Catch ex As Exception
            MsgBox("Error Unable to find haloce.exe in your Ce Dir.")
        End Try
    End Sub

#Region "Scenarios/Radiosity"


    Private Sub btnRadBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRadBrowse.Click
        'Sets the default folder
        ofdScenario.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdScenario.Title = "Radiosity"
        ofdScenario.DefaultExt = ".scenario"
        ofdScenario.Filter = "Scenario|*.scenario"
        ofdScenario.FilterIndex = 1
        ofdScenario.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdScenario.FileName
            Case ".scenerio"


            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdScenario.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".scenario"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdScenario.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try

                ' This runs whether or not the reader step above threw, because that exception is
                ' swallowed. So txtRad always receives the dialog's current FileName, which
                ' btnRadiosityCompile_Click then reads.
                txtRad.Text = ofdScenario.FileName
                currentFile = ofdScenario.FileName

        End Select
    End Sub
    ''' <summary>
    ''' Builds a "tool lightmaps" command from txtRad's path, the quality radio buttons and the
    ''' trackbar, then runs it through compile.bat. Text that is exactly ".scenario" does nothing.
    ''' </summary>
    Private Sub btnRadiosityCompile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRadiosityCompile.Click
        ' The trackbar range is set on each click before its Value is read, so the threshold below
        ' always comes from a value between 0 and 10.
        trbRad.Minimum = 0
        trbRad.Maximum = 10
        trbRad.TickFrequency = 1
        trbRad.SmallChange = 0
        trbRad.LargeChange = 0
        Select Case txtRad.Text
            Case ".scenario"
            Case Else
                Dim tagDir As String = txtRad.Text
                Dim path, level, quality, threshold, compile As String
                path = ""
                level = ""
                quality = ""
                ' The / operator yields a Double, so track values 0 to 10 become 0 to 1 in steps
                ' of 0.1. The string form always uses a point as the decimal separator.
                threshold = (trbRad.Value / 10).ToString(Globalization.CultureInfo.InvariantCulture)

                compile = ""
                Try

                    ' Takes the text from the last "levels" up to, but not including, the last
                    ' backslash. For C:\ce\tags\levels\test\test.scenario, "levels" is at index 11
                    ' and the last backslash at 22, so Mid starts at character 12 and takes 23 -
                    ' 12 = 11 characters, giving levels\test. If "levels" is absent, Start becomes
                    ' 0 and Mid throws, which goes to the Catch.
                    path = Mid(tagDir, tagDir.LastIndexOf("levels") + 1, tagDir.LastIndexOf("\") + 1 - tagDir.LastIndexOf("evels"))
                    ' Takes the file name without its extension. It starts one past the last
                    ' backslash and stops before the last dot, so the same path gives 27 - 22 - 1
                    ' = 4 characters, test. With no dot after the last backslash the length is
                    ' negative, Mid throws, and the Catch runs.
                    level = Mid(tagDir, tagDir.LastIndexOf("\") + 2, tagDir.LastIndexOf(".") - tagDir.LastIndexOf("\") - 1)


                    If rad0.Checked = True Then
                        quality = "0"
                    ElseIf rad1.Checked = True Then
                        quality = "1"
                    Else
                        MsgBox("Please Select a Quality")
                        ' Exit Try still runs Finally, but compile is still empty there, so no
                        ' batch is written.
                        Exit Try
                    End If

                    ' Arguments go in the order scenario path, bsp name, quality, threshold. In
                    ' the example, Quality 0 and a track value of 5 give "levels\test\test" "test"
                    ' 0 0.5.
                    compile = """" & path & "\" & level & """ """ & level & """ " & quality & " " & threshold

                Catch ex As Exception
                    MsgBox("Please Select a file then choose the qualty and the threshold desired.")
                Finally

                    If compile <> "" Then
                        ' The Finally block runs after the Catch too, so the batch is written and
                        ' started only once all the arguments were built. The array has four slots,
                        ' and slot 0 is left empty, so the batch begins with a blank line.
                        Dim RadiosityBat(3) As String
                        ' Changing to the application folder, and its drive, lets cmd find the tool
                        ' there, whatever directory the process was started in.
                        RadiosityBat(1) = "cd /d " & Application.StartupPath
                        RadiosityBat(2) = "tool lightmaps " & compile
                        ' This line runs after the tool returns, so the batch deletes itself once
                        ' the command has finished.
                        RadiosityBat(3) = "del compile.bat"
                        ' WriteAllLines replaces any existing compile.bat. Every compile button on
                        ' this form therefore shares the one file and overwrites it.
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", RadiosityBat)

                        ' Process.Start returns without waiting for the batch, so the tool runs in
                        ' its own console while the form stays usable.
                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If
                End Try

        End Select
    End Sub

    Private Sub trbRad_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trbRad.Scroll
        Dim radVal As String
        ' This must use the same division as the threshold, so the displayed value equals what is
        ' passed to the tool, written in the user's number format. A track value of 7 shows
        ' "Threshold is 0.7".
        radVal = "Threshold is " & (trbRad.Value / 10)
        txtThreshold.Text = radVal

    End Sub
#End Region

#Region "Level Compile"

    Private Sub btnLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLevel.Click
        'Sets the default folder
        ofdCompile.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdCompile.Title = "Level Compiling"
        ofdCompile.DefaultExt = ".jms"
        ofdCompile.Filter = "JMS|*.jms"
        ofdCompile.FilterIndex = 1
        ofdCompile.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdScenario.FileName
            Case ".jms"

            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdCompile.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".jms"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdCompile.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try
                txtLevel.Text = ofdCompile.FileName
                currentFile = ofdCompile.FileName

        End Select
    End Sub


    ''' <summary>
    ''' Builds a "tool structure" command from the folder path starting at "levels" and the .jms
    ''' file's name, then runs it through compile.bat.
    ''' </summary>
    Private Sub btnLevelCompile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLevelCompile.Click
        Select Case txtLevel.Text
            Case ".jms"
            Case Else
                Dim tagDir As String = txtLevel.Text
                Dim path, level, compile As String
                path = ""
                level = ""
                compile = ""
                Try
                    ' This gets the file name without extension, just as the radiosity handler
                    ' does.
                    level = Mid(tagDir, tagDir.LastIndexOf("\") + 2, tagDir.LastIndexOf(".") - tagDir.LastIndexOf("\") - 1)
                    ' The length is (last backslash) - (index of "levels" + 1) - 6, so the slice
                    ' ends seven characters before the last backslash and drops a folder such as
                    ' \models. For C:\ce\data\levels\test\models\test.jms, "levels" is at 11 and
                    ' the last backslash at 29, so 29 - 12 - 6 = 11 characters from index 11 give
                    ' levels\test. A negative length throws into the Catch.
                    path = Mid(tagDir, tagDir.LastIndexOf("levels") + 1, tagDir.LastIndexOf("\") - tagDir.LastIndexOf("evels") - 6)
                    ' Both values are quoted, here "levels\test" "test", so spaces in folder or
                    ' file names stay inside one argument.
                    compile = """" & path & """ """ & level & """"
                Catch ex As Exception
                    MsgBox("Please select a .jms file")
                Finally

                    If compile <> "" Then
                        Dim LevelCompileBat(3) As String
                        LevelCompileBat(1) = "cd /d " & Application.StartupPath
                        LevelCompileBat(2) = "tool structure " & compile
                        LevelCompileBat(3) = "del compile.bat"
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", LevelCompileBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If
                End Try

        End Select

    End Sub

#End Region

#Region "Bitmaps"
    Private Sub btnBitBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitBrowse.Click
        'Sets the default folder
        ofdBitmaps.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdBitmaps.Title = "Bitmap Compiling"
        ofdBitmaps.DefaultExt = "Tiff"
        ofdBitmaps.Filter = "TIFF|*.tiff|TIF|*.tif"
        ofdBitmaps.FilterIndex = 1
        ofdBitmaps.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdScenario.FileName
            Case ".tiff"


            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdBitmaps.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".tiff"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdBitmaps.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try

                txtBitmap.Text = ofdBitmaps.FileName
                currentFile = ofdBitmaps.FileName

        End Select

    End Sub
    ''' <summary>
    ''' Runs "tool bitmaps" on the folder that holds the chosen image, relative to the data folder.
    ''' </summary>
    Private Sub btnBitmapCompile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBitmapCompile.Click
        '\hpc\trunk\data\levels\halo boss battle\dispsplosion-01.jms
        Select Case txtBitmap.Text
            Case ".tif"
            Case Else

                Dim imgDir As String = txtBitmap.Text
                Dim compile As String
                compile = ""


                Try
                    compile = Mid(imgDir, imgDir.LastIndexOf("\") + 2, imgDir.LastIndexOf(".") - imgDir.LastIndexOf("\") - 1)

                    ' Starting at character D+6, where D is the index of the last "data", skips
                    ' "data\". The length stops just before the last backslash, so only the folder
                    ' part remains. For C:\ce\data\levels\test\bitmaps\grass.tif, D is 6 and the
                    ' last backslash is at 30, giving 30 - 6 - 5 = 19 characters,
                    ' levels\test\bitmaps. LastIndexOf picks the last match, so a later folder
                    ' name that contains "data" would become the anchor.
                    compile = Mid(imgDir, imgDir.LastIndexOf("data") + 6, imgDir.LastIndexOf("\") - imgDir.LastIndexOf("data") - 5)

                Catch ex As Exception
                    MsgBox("Please select a .tif file")
                    ' If the first Mid succeeded and the second threw, compile would still hold a
                    ' file name. Clearing it keeps Finally from writing a batch after the failure.
                    compile = ""
                Finally

                    If compile <> "" Then
                        Dim BitmapsBat(3) As String
                        BitmapsBat(1) = "cd /d " & Application.StartupPath
                        BitmapsBat(2) = "tool bitmaps """ & compile & """"
                        BitmapsBat(3) = "del compile.bat"
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", BitmapsBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If

                End Try

        End Select

    End Sub
#End Region

#Region "Packaging"
    Private Sub btnLevelBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLevelBrowse.Click
        'Sets the default folder
        ofdPackaging.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdPackaging.Title = "Scenario to .Map"
        ofdPackaging.DefaultExt = "Scenario"
        ofdPackaging.Filter = "Scenario|*.scenario"
        ofdPackaging.FilterIndex = 1
        ofdPackaging.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdPackaging.FileName
            Case ".Scenario"


            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdPackaging.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".Scenario"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdPackaging.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try

                txtLevelCompile.Text = ofdPackaging.FileName
                currentFile = ofdPackaging.FileName

        End Select
    End Sub

    ''' <summary>
    ''' Runs "tool build-cache-file" on the chosen scenario, given relative to the tags folder and
    ''' without its extension.
    ''' </summary>
    Private Sub btnPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPackage.Click
        Select Case txtLevelCompile.Text
            Case ".scenario"
            Case Else
                'tags\levels\your level.map
                Dim tagDir As String = txtLevelCompile.Text
                Dim path As String
                path = ""
                Try

                    ' The slice keeps everything between "tags\" and the extension. Start is five
                    ' past the last "tags", and the length, dot - tags - 5, stops just before the
                    ' last dot. For C:\ce\tags\levels\test\test.scenario that is 27 - 6 - 5 = 16
                    ' characters, levels\test\test. With no "tags" in the path, Start is 5 and the
                    ' slice begins in the drive part.
                    path = Mid(tagDir, tagDir.LastIndexOf("tags") + 6, tagDir.LastIndexOf(".") - 7 - tagDir.LastIndexOf("tags") + 2)

                Catch ex As Exception
                    MsgBox("Please select a .scenario file")
                Finally

                    If path <> "" Then
                        Dim LevelPackageBat(3) As String
                        LevelPackageBat(1) = "cd /d " & Application.StartupPath
                        LevelPackageBat(2) = "tool build-cache-file """ & path & """"
                        LevelPackageBat(3) = "del compile.bat"
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", LevelPackageBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If

                End Try

        End Select

    End Sub

#End Region

#Region "Model Editing / Compiling"
    'Model Compiling
    Private Sub btnBrowseModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseModel.Click
        'Sets the default folder
        ofdModel.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdModel.Title = "Model"
        ofdModel.DefaultExt = "JMS"
        ofdModel.Filter = "JMS|*.jms"
        ofdModel.FilterIndex = 1
        ofdModel.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdModel.FileName
            Case ".Jms"


            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdModel.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".jms"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdModel.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try

                txtModel.Text = ofdModel.FileName
                currentFile = ofdModel.FileName

        End Select

    End Sub
    ''' <summary>
    ''' Runs "tool model" on a folder taken from txtModel, relative to the data folder.
    ''' </summary>
    Private Sub btnModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModel.Click
        Select Case txtModel.Text
            Case ".jms"
            Case Else
                Dim tagDir As String = txtModel.Text
                Dim model As String
                model = ""

                Try
                    ' The slice starts after "data\" and ends seven characters before the last
                    ' backslash, dropping a folder such as \models. For
                    ' C:\ce\data\characters\elite\models\elite.jms, the last backslash is at 34,
                    ' so 34 - 6 - 12 = 16 characters give characters\elite.
                    model = Mid(tagDir, tagDir.LastIndexOf("data") + 6, tagDir.LastIndexOf("\") - tagDir.LastIndexOf("data") - 12)


                Catch ex As Exception
                    MsgBox("Please select a .jms file")
                Finally

                    ' An empty slice, including one of length zero when the remaining folder is
                    ' exactly seven characters, writes no batch.
                    If model <> "" Then
                        'Writes compile.bat

                        Dim ModelCompileBat(3) As String
                        ModelCompileBat(1) = "cd /d " & Application.StartupPath
                        ModelCompileBat(2) = "tool model """ & model & """"
                        ModelCompileBat(3) = "del compile.bat"
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", ModelCompileBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If
                End Try

        End Select

    End Sub
    'Collision Compiling
    Private Sub btnBrowseCollision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseCollision.Click
        'Sets the default folder
        ofdCollision.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdCollision.Title = "Collision"
        ofdCollision.DefaultExt = "JMS"
        ofdCollision.Filter = "JMS|*.jms"
        ofdCollision.FilterIndex = 1
        ofdCollision.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdCollision.FileName
            Case "*.jms"
            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdCollision.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".jms"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdCollision.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try

                txtCollision.Text = ofdCollision.FileName
                currentFile = ofdCollision.FileName

        End Select

    End Sub
    ''' <summary>
    ''' Runs "tool collision-geometry" on a folder taken from txtCollision, relative to the data
    ''' folder.
    ''' </summary>
    Private Sub btnCollision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCollision.Click
        'tags\levels\yourlevel\bsp\*.jms 
        Select Case txtCollision.Text
            Case ".jms"
            Case Else
                Dim tagDir As String = txtCollision.Text
                Dim collision As String
                collision = ""

                Try

                    ' The slice starts after "data\" and ends eight characters before the last
                    ' backslash, dropping a folder such as \physics. For
                    ' C:\ce\data\vehicles\hog\physics\hog.jms, the last backslash is at 31, so 31
                    ' - 6 - 13 = 12 characters give vehicles\hog.
                    collision = Mid(tagDir, tagDir.LastIndexOf("data") + 6, tagDir.LastIndexOf("\") - tagDir.LastIndexOf("data") - 13)

                Catch ex As Exception
                    MsgBox("Please select a .jms file")
                Finally


                    If collision <> "" Then
                        Dim CollisionCompileBat(3) As String
                        CollisionCompileBat(1) = "cd /d " & Application.StartupPath
                        CollisionCompileBat(2) = "tool collision-geometry """ & collision & """"
                        CollisionCompileBat(3) = "del compile.bat"
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", CollisionCompileBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If
                End Try

        End Select
    End Sub
#End Region

#End Region
#Region "File Menu"
    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        'Filters the file browse
        ofdOpen.Title = "HSC - Open File"
        ofdOpen.DefaultExt = "hsc"
        ofdOpen.Filter = "HSC|*.hsc"
        ofdOpen.FilterIndex = 1
        ' Cancelling the dialog returns before the box, currentFile or txtScript change.
        If ofdOpen.ShowDialog() <> DialogResult.OK Then Exit Sub

        'Try-Catch to handle a file that cannot be read
        Try
            'Sets the file to open as the one chosen by the user
            If ofdOpen.FileName = "" Then
                Exit Sub
            End If

            Dim strFileExtension As String = System.IO.Path.GetExtension(ofdOpen.FileName)
            strFileExtension = strFileExtension.ToUpper()
            ' GetExtension returns the dot with the extension, and ToUpper makes the match ignore
            ' case. So both test.hsc and TEST.HSC load through LoadFile as plain text.
            Select Case strFileExtension
                Case ".HSC"
                    'Loads the file using loadFile
                    rtbScript.LoadFile(ofdOpen.FileName, RichTextBoxStreamType.PlainText)

                ' Any other extension is read whole through a StreamReader, and the caret is then
                ' moved to the start with nothing selected.
                Case Else
                    Dim objStreamReader As New System.IO.StreamReader(ofdOpen.FileName)
                    rtbScript.Text = objStreamReader.ReadToEnd()

                    'Clears the reader
                    objStreamReader.Close()
                    objStreamReader = Nothing

                    rtbScript.SelectionStart = 0
                    rtbScript.SelectionLength = 0
            End Select
        Catch ex As Exception
            ' A read failure shows its message and returns, so currentFile, the Modified flag and
            ' txtScript keep their earlier values.
            MsgBox(ex.Message)
            Exit Sub
        End Try


        ' These run only when the load succeeded.
        currentFile = ofdOpen.FileName
        rtbScript.Modified = False
        txtScript.Text = currentFile

    End Sub

    ''' <summary>
    ''' Asks before discarding text only when rtbScript.Modified is set. Answering No leaves both
    ''' the text and txtScript unchanged.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Dim intSaveChanges As Integer
        'Checks if the text box already has data

        If rtbScript.Modified = True Then
            'Asks whether to continue without saving, if yes, then the current data is cleared
            intSaveChanges = MessageBox.Show("The current document has not been saved, would you like to continue without saving?", "Unsaved Document", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If intSaveChanges = DialogResult.Yes Then
                rtbScript.Clear()
            Else
                Exit Sub
            End If
        Else
            rtbScript.Clear()
        End If
        txtScript.Text = ""

    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFileDialog1.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        SaveFileDialog1.Title = "HSC - Save File"
        SaveFileDialog1.DefaultExt = "hsc"
        SaveFileDialog1.Filter = "HSC|*.hsc"
        SaveFileDialog1.FilterIndex = 1
        ' Cancelling returns before anything is written and before Modified is cleared.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        'Exits if no file is chosen
        If SaveFileDialog1.FileName = "" Then
            Exit Sub
        End If

        'Gets the extension of the file
        Dim strFileExtension As String = System.IO.Path.GetExtension(SaveFileDialog1.FileName)

        'Makes the extension upper case - sanitises input
        strFileExtension = strFileExtension.ToUpper()

        'Sets options for either plain or rich text file
        Select Case strFileExtension
            Case ".hsc"
                'Save as a rich text file
                rtbScript.SaveFile(SaveFileDialog1.FileName, RichTextBoxStreamType.RichText)
            ' Writes the box's plain text through a StreamWriter, which replaces any existing file
            ' at that path.
            Case Else
                'Saves as a standard stream writer file
                Dim objStreamWriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)

                objStreamWriter.Write(rtbScript.Text)

                objStreamWriter.Close()
                objStreamWriter = Nothing

                rtbScript.SelectionStart = 0
                rtbScript.SelectionLength = 0

        End Select
        ' Clearing Modified lets mnuNew_Click clear the box without asking, until the next edit
        ' sets the flag again.
        rtbScript.Modified = False

    End Sub
#End Region

#Region "Collision/Animations/Physics"
    'Animations
    Private Sub btnBrowseAnimations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseAnimations.Click
        'Sets the default folder
        ofdAnimations.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdAnimations.Title = "Animations"
        ofdAnimations.DefaultExt = "JMA|JMM|JMT|JMR|JMO"
        ofdAnimations.Filter = "JMA|*.jma|JMM|*.jmm|JMT|*.jmt|JMR|*.jmr|JMO|*.jmo"
        ofdAnimations.FilterIndex = 1
        ofdAnimations.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdAnimations.FileName
            Case ".jma|.jmm|.jmt|.jmr|.jmo"

            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdAnimations.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".jma|.jmm|.jmt|.jmr|.jmo"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdAnimations.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try
                txtAnimations.Text = ofdAnimations.FileName
                currentFile = ofdAnimations.FileName

        End Select

    End Sub

    ''' <summary>
    ''' Runs "tool animations" on a folder taken from txtAnimations, relative to the data folder.
    ''' </summary>
    Private Sub btnAnimations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnimtions.Click
        'tags\levels\yourlevel\bsp\*.jms (must have corresponding .jma\mma file of the same name in (tags/animations))
        Select Case txtAnimations.Text
            Case ".jma|.jmm|.jmt|.jmr|.jmo"
                'do nothing
            Case Else
                Dim tagDir As String = txtAnimations.Text
                Dim Animations As String
                Animations = ""


                Try

                    ' The slice starts after "data\" and ends eleven characters before the last
                    ' backslash, dropping a folder such as \animations. For
                    ' C:\ce\data\characters\elite\animations\elite.jma, the last backslash is at
                    ' 38, so 38 - 6 - 16 = 16 characters give characters\elite.
                    Animations = Mid(tagDir, tagDir.LastIndexOf("data") + 6, tagDir.LastIndexOf("\") - tagDir.LastIndexOf("data") - 16)

                Catch ex As Exception
                    MsgBox("Please select a .jma|.jmm|.jmt|.jmr|.jmo file")
                Finally

                    If Animations <> "" Then
                        Dim AnimationsBat(3) As String
                        AnimationsBat(1) = "cd /d " & Application.StartupPath
                        AnimationsBat(2) = "tool animations """ & Animations & """"
                        AnimationsBat(3) = "del compile.bat"
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", AnimationsBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If
                End Try

        End Select
    End Sub


    'Physics
    Private Sub btnBrowsePhysics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowsePhysics.Click
        'Sets the default folder
        ofdPhysics.InitialDirectory = System.IO.Directory.GetCurrentDirectory

        'Filters the file browse
        ofdPhysics.Title = "Physics"
        ofdPhysics.DefaultExt = "JMS"
        ofdPhysics.Filter = "JMS|*.jms"
        ofdPhysics.FilterIndex = 1
        ofdPhysics.ShowDialog()

        'Makes sure file is the right type
        Select Case ofdPhysics.FileName
            Case ".jms"

            Case Else
                Try
                    'Makes sure the file is the correct extension

                    Dim strFileExtension As String = System.IO.Path.GetExtension(ofdPhysics.FileName)
                    'Makes sure it is upper case
                    strFileExtension = strFileExtension.ToUpper()
                    Select Case strFileExtension
                        Case ".jms"
                        Case Else
                            Dim objStreamReader As New System.IO.StreamReader(ofdPhysics.FileName)
                            objStreamReader.Close()
                            objStreamReader = Nothing
                    End Select
                Catch ex As Exception

                End Try
                txtPhysics.Text = ofdPhysics.FileName
                currentFile = ofdPhysics.FileName

        End Select
    End Sub

    ''' <summary>
    ''' Runs "tool physics" on a folder taken from txtPhysics, relative to the data folder.
    ''' </summary>
    Private Sub btnPhysics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhysics.Click
        'tags\levels\yourlevel\bsp\*.jms (must have corresponding .jma\mma file of the same name in (tags/animations))
        Select Case txtPhysics.Text
            Case ".jms"
            Case Else
                Dim tagDir As String = txtPhysics.Text
                Dim physics As String
                physics = ""

                Try

                    ' This uses the same offsets as the collision handler and drops the eight
                    ' characters before the last backslash, so
                    ' C:\ce\data\vehicles\hog\physics\hog.jms gives vehicles\hog.
                    physics = Mid(tagDir, tagDir.LastIndexOf("data") + 6, tagDir.LastIndexOf("\") - tagDir.LastIndexOf("data") - 13)

                Catch ex As Exception
                    MsgBox("Please select a .jms file")
                Finally

                    If physics <> "" Then
                        Dim PhysicsBat(3) As String
                        PhysicsBat(1) = "cd /d " & Application.StartupPath
                        PhysicsBat(2) = "tool physics """ & physics & """"
                        ' This batch has no delete line, so compile.bat stays in the application
                        ' folder until another compile overwrites it.
                        System.IO.File.WriteAllLines(Application.StartupPath & "\compile.bat", PhysicsBat)

                        Process.Start(Application.StartupPath & "\compile.bat")
                    End If
                End Try

        End Select
    End Sub

#End Region
End Class
