''' <summary>
''' Runs flash-card practice: showNewProblem puts a card on screen, buttonCheck_Click grades the
''' number typed in tbAnswer against the card at allProblems(repeatTotal), and Timer1 then brings
''' the next card. numRight and numWrong last for the form's session until resetTestForm clears
''' them. Each card's stage decides whether an answer is still graded: first try, then second try,
''' then done.
''' </summary>
Public Class modeFlash

    Private numRight As Integer = 0
    Private numWrong As Integer = 0

    Private Sub modeFlash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setTransparency(labelProblem, PictureBox1)
    End Sub

    Public Sub resetTestForm()
        ' Timer1 is stopped first, so a tick that is already pending cannot put a new card up
        ' after the reset.
        Timer1.Enabled = False
        numRight = 0
        numWrong = 0
        labelCounts.Text = "Right: 0   Wrong: 0"
        tbAnswer.Clear()
        labelFeedback.Text = ""
    End Sub

    Public Sub startNewFlashSession()
        showNewProblem(labelProblem, PictureBox1)
        tbAnswer.Focus()
    End Sub

    ''' <summary>
    ''' A wrong first answer gets a second try. A wrong second answer shows the result and counts
    ''' as wrong. A graded card is done, and Timer1 brings the next one.
    ''' </summary>
    Private Sub buttonCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonCheck.Click
        Dim answer As Integer
        Dim current As problem = allProblems(repeatTotal)
        ' A done card, or text that is not a whole number (such as an empty box or "abc"), returns
        ' at once with no feedback and no count, and the stage stays as it was.
        If current.stage = "done" Or Not Integer.TryParse(tbAnswer.Text, answer) Then Return
        If answer = current.result Then
            numRight += 1
            current.stage = "done"
            labelFeedback.Text = "Right!"
        ElseIf current.stage = "first try" Then
            ' A first miss only moves the card on and clears the box; nothing is counted until the
            ' second answer.
            current.stage = "second try"
            labelFeedback.Text = "Not quite, try again."
            tbAnswer.Clear()
        Else
            numWrong += 1
            current.stage = "done"
            labelFeedback.Text = "The answer is " & current.result & "."
        End If
        labelCounts.Text = "Right: " & numRight & "   Wrong: " & numWrong
        setPictureBox2Image(PictureBox2, PictureBox1)
        ' Only a graded card starts Timer1. Its Interval is nextProblemTime seconds times 1000,
        ' set by upDateTimers.
        If current.stage = "done" Then Timer1.Enabled = True
        tbAnswer.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is turned off first, so each graded card brings exactly one new card rather
        ' than one per interval.
        Timer1.Enabled = False
        tbAnswer.Clear()
        labelFeedback.Text = ""
        showNewProblem(labelProblem, PictureBox1)
    End Sub

    Private Sub modeFlash_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' hideModeForm cancels a close by the user and hides the form, so the counts survive until
        ' the form is shown again.
        hideModeForm(Me, Timer1, e)
    End Sub
End Class
