''' <summary>
''' Shows the test totals that modeTest saves, reading them again whenever the form's visibility
''' changes, and brings Quick Start back when the form closes.
''' </summary>
Public Class testReports

    ''' <summary>
    ''' Reads the saved totals each time the report is shown.
    ''' </summary>
    Private Sub testReports_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        labelReport.Text = "Problems: " & My.Settings.totalProblems & vbCrLf & "Correct answers: " & My.Settings.totalCorrect & vbCrLf
        If My.Settings.totalProblems = 0 Then
            labelReport.Text &= "Percent correct: no test taken yet"
        Else
            ' With 1 correct of 2, 100 * 1 / 2 gives 50, shown as "50 %". The zero check above
            ' keeps this from dividing by zero.
            labelReport.Text &= "Percent correct: " & Math.Round(100 * My.Settings.totalCorrect / My.Settings.totalProblems) & " %"
        End If
    End Sub

    Private Sub testReports_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        startupForm.Visible = True
    End Sub
End Class
