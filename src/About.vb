''' <summary>
''' Closes this window when its OK button is clicked; no other logic.
''' </summary>
Public Class about

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
