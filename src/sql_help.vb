''' <summary>
''' Hides itself when close_help is clicked, leaving the instance undisposed.
''' </summary>
Public Class sql_help

    Private Sub close_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_help.Click
        Me.Hide()

    End Sub
End Class
