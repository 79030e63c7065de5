''' <summary>
''' Options' Notes page: the notes saved by newnote, read-only.
''' </summary>
Public Class usernotes

    Private Sub usernotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        newnote.loadnotes(ListView1)
    End Sub
End Class
