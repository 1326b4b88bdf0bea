Public Class topGames

    ''' <summary>
    ''' Reads the saved top scores each time the list is shown, best first. Each is saved as the
    ''' score, a space and the name.
    ''' </summary>
    Private Sub topGames_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        lbScores.Items.Clear()
        For Each entry As String In My.Settings.topScores.Cast(Of String)().OrderByDescending(Function(x) CInt(Split(x)(0)))
            lbScores.Items.Add(entry)
        Next
    End Sub

    Private Sub topGames_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        startupForm.Visible = True
    End Sub
End Class
