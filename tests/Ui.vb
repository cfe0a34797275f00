' The windows of one test must not open while another test's are up.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Helpers for the tests: the main window as a start shows it, a closer for the modal windows that
''' the handlers open, and the tool command that a compile button writes into compile.bat.
''' </summary>
Friend Module Ui
    Function ShownMain() As Main
        Dim form As New Main
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks a compile button and returns the line that compile.bat holds after its cd line.</summary>
    Function Compile(ByVal button As Button) As String
        Dim bat As String = Path.Combine(Application.StartupPath, "compile.bat")
        Try
            button.PerformClick()
        Catch ex As ComponentModel.Win32Exception
            ' Mono will not start a .bat file ("Access denied"), so compile.bat stays.
        End Try
        Dim lines() As String = File.ReadAllLines(bat)
        File.Delete(bat)
        Assert.Equal("cd /d " & Application.StartupPath, lines(1))
        Return lines(2)
    End Function
End Module

''' <summary>
''' Answers each modal window that opens while it lives (a message box or a file dialog) and keeps
''' the message that the last one showed.
''' </summary>
Friend Class DialogCloser
    Implements IDisposable
    Public Message As String
    Private ReadOnly answer As DialogResult
    Private WithEvents tmrPoll As New Timer With {.Interval = 100, .Enabled = True}

    Sub New(ByVal answer As DialogResult)
        Me.answer = answer
    End Sub

    Private Sub tmrPoll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrPoll.Tick
        For Each dialog As Form In Application.OpenForms
            If dialog.Modal Then
                ' Mono's message box draws its text itself and keeps it in this field.
                Dim textField = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Message = If(textField Is Nothing, dialog.Text, CStr(textField.GetValue(dialog)))
                ' A file dialog takes OK only from its own button, which also reads the chosen name.
                If answer = DialogResult.OK AndAlso dialog.AcceptButton IsNot Nothing Then
                    dialog.AcceptButton.PerformClick()
                Else
                    dialog.DialogResult = answer
                End If
                Return
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrPoll.Dispose()
    End Sub
End Class
