''' <summary>
''' Works the script tab's New, Open and Save menu items against one temp file, answering their file
''' dialogs and message boxes with DialogCloser. Each test checks the accepted answer, and also that
''' a cancelled or declined one leaves the text or file unchanged.
''' </summary>
Public Class ScriptEditorTests
    ''' <summary>
    ''' One path shared by the tests, which run one after another as the assembly attribute in Ui
    ''' sets.
    ''' </summary>
    Private ReadOnly script As String = Path.Combine(Path.GetTempPath(), "test.hsc")

    <Fact>
    Sub OpenLoadsTheScriptAndShowsItsPath()
        File.WriteAllText(script, "(script startup begin)")
        Using form As Main = ShownMain()
            form.tbcEditor.SelectTab("tbpScript")
            ' The closer clicks the dialog's accept button, which takes this preset name as the
            ' chosen file.
            form.ofdOpen.FileName = script
            Using closer As New DialogCloser(DialogResult.OK)
                form.mnuOpen.PerformClick()
            End Using
            Assert.Equal("(script startup begin)", form.rtbScript.Text)
            Assert.Equal(script, form.txtScript.Text)
            ' A cancelled Open keeps the edits.
            form.rtbScript.Text = "(script startup end)"
            Using closer As New DialogCloser(DialogResult.Cancel)
                form.mnuOpen.PerformClick()
            End Using
            Assert.Equal("(script startup end)", form.rtbScript.Text)
        End Using
        File.Delete(script)
    End Sub

    <Fact>
    Sub SaveWritesTheTextToTheChosenFile()
        Using form As Main = ShownMain()
            form.tbcEditor.SelectTab("tbpScript")
            form.rtbScript.Text = "(script startup end)"
            ' The same preset-name route as Open, through the save dialog's accept button.
            form.SaveFileDialog1.FileName = script
            Using closer As New DialogCloser(DialogResult.OK)
                form.mnuSave.PerformClick()
            End Using
            ' A cancelled Save leaves the file as it was.
            form.rtbScript.Text = "(script startup begin)"
            Using closer As New DialogCloser(DialogResult.Cancel)
                form.mnuSave.PerformClick()
            End Using
        End Using
        ' Read after the form is gone: finding the text of the first save shows that the cancelled
        ' second one did not write.
        Assert.Equal("(script startup end)", File.ReadAllText(script))
        File.Delete(script)
    End Sub

    <Fact>
    Sub NewClearsTheScript()
        Using form As Main = ShownMain(), closer As New DialogCloser(DialogResult.No)
            form.rtbScript.Text = "(script startup begin)"
            form.txtScript.Text = script
            ' Modified is cleared so the text counts as saved and New asks nothing; a null Message
            ' confirms that no window opened.
            form.rtbScript.Modified = False
            form.mnuNew.PerformClick()
            Assert.Equal("", form.rtbScript.Text)
            Assert.Equal("", form.txtScript.Text)
            Assert.Null(closer.Message)
        End Using
    End Sub

    <Fact>
    Sub NewAsksFirstAfterAChange()
        Using form As Main = ShownMain()
            form.rtbScript.Text = "(script startup begin)"
            form.rtbScript.Modified = True
            ' Answering No to the unsaved-changes question keeps the text.
            Using closer As New DialogCloser(DialogResult.No)
                form.mnuNew.PerformClick()
                Assert.Equal("The current document has not been saved, would you like to continue without saving?", closer.Message)
            End Using
            Assert.Equal("(script startup begin)", form.rtbScript.Text)
            Using closer As New DialogCloser(DialogResult.Yes)
                form.mnuNew.PerformClick()
            End Using
            Assert.Equal("", form.rtbScript.Text)
        End Using
    End Sub
End Class
