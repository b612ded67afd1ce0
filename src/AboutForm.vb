''' <summary>
''' Clicking the form itself, not its child controls, closes it.
''' </summary>
Public Class AboutForm

    Private Sub AboutForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Close()
    End Sub
End Class
