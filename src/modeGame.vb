Public Class modeGame

    Private score As Integer = 0
    Private timeLeft As Integer = 60
    Private bestScore As Integer = 0

    Private Sub modeGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setTransparency(labelProblem, PictureBox1)
    End Sub

    ''' <summary>
    ''' A new game of 60 seconds. The best of the saved top scores is the one to beat.
    ''' </summary>
    Public Sub resetGame()
        Timer1.Enabled = False
        score = 0
        timeLeft = 60
        bestScore = 0
        For Each entry As String In My.Settings.topScores
            bestScore = Math.Max(bestScore, CInt(Split(entry)(0)))
        Next
        labelScore.Text = "Score: 0"
        labelTime.Text = "Time: 60"
        labelBest.Text = "Score to beat: " & bestScore
    End Sub

    Public Sub resetProblemForm()
        labelProblem.Text = ""
        tbAnswer.Clear()
        labelFeedback.Text = ""
    End Sub

    Private Sub buttonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStart.Click
        resetGame()
        resetProblemForm()
        Timer1.Enabled = True
        showNewProblem(labelProblem, PictureBox1)
        tbAnswer.Focus()
    End Sub

    ''' <summary>
    ''' While the clock runs, each answer is marked and the next problem comes at once.
    ''' </summary>
    Private Sub buttonAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonAnswer.Click
        Dim answer As Integer
        If Timer1.Enabled = False Or Not Integer.TryParse(tbAnswer.Text, answer) Then Return
        If answer = allProblems(repeatTotal).result Then
            score += 1
            labelScore.Text = "Score: " & score
            labelFeedback.Text = "Right!"
        Else
            labelFeedback.Text = "Wrong, the answer was " & allProblems(repeatTotal).result & "."
        End If
        setPictureBox2Image(PictureBox2, PictureBox1)
        tbAnswer.Clear()
        showNewProblem(labelProblem, PictureBox1)
        tbAnswer.Focus()
    End Sub

    ''' <summary>
    ''' The clock ticks once a second. At 0 the game is over and the score is saved with the
    ''' signed-in student's name among the top scores.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        timeLeft -= 1
        labelTime.Text = "Time: " & timeLeft
        If timeLeft > 0 Then Return
        Timer1.Enabled = False
        labelFeedback.Text = "Game over! Your score is " & score & "."
        If score > bestScore Then labelFeedback.Text &= " You beat the best score!"
        My.Settings.topScores.Add(score & " " & signInForm.studentName)
        My.Settings.Save()
    End Sub

    Private Sub modeGame_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        hideModeForm(Me, Timer1, e)
    End Sub
End Class
