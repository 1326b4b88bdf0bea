''' <summary>
''' Runs a test of a set length: buttonStart_Click empties allProblems through resetTest and shows
''' the first problem, buttonAnswer_Click grades each answer once, and Timer1 brings the next
''' problem until allProblems holds numTestQuestions of them. After the last problem the score is
''' shown, and the test's counts are added to the saved totals.
''' </summary>
Public Class modeTest

    Private numCorrect As Integer = 0

    Private Sub modeTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setTransparency(labelProblem, PictureBox1)
    End Sub

    ''' <summary>
    ''' The test begins here, not when the form is shown: startupForm calls resetTest() after
    ''' showing it.
    ''' </summary>
    Private Sub buttonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStart.Click
        Timer1.Enabled = False
        resetTest()
        numCorrect = 0
        labelScore.Text = ""
        labelFeedback.Text = ""
        tbAnswer.Clear()
        showNewProblem(labelProblem, PictureBox1)
        tbAnswer.Focus()
    End Sub

    ''' <summary>
    ''' Each problem is answered once. After the last one the test's counts are added to the saved
    ''' totals that testReports shows.
    ''' </summary>
    Private Sub buttonAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonAnswer.Click
        Dim answer As Integer
        ' OrElse stops at the first true test, so allProblems(repeatTotal) is never read while the
        ' list is empty before Start. A done problem or a non-numeric answer is also ignored.
        If allProblems.Count = 0 OrElse allProblems(repeatTotal).stage = "done" OrElse Not Integer.TryParse(tbAnswer.Text, answer) Then Return
        Dim current As problem = allProblems(repeatTotal)
        ' The problem is marked done before grading, so a second click on it returns at the check
        ' above, whether the answer was right or wrong.
        current.stage = "done"
        If answer = current.result Then
            numCorrect += 1
            labelFeedback.Text = "Right!"
        Else
            labelFeedback.Text = "Wrong, the answer is " & current.result & "."
        End If
        setPictureBox2Image(PictureBox2, PictureBox1)
        ' Count is the number of problems asked so far. With numTestQuestions at 2, the first
        ' answer gives 1 < 2 and starts Timer1; the second gives 2, which is not below 2, so the
        ' test ends.
        If allProblems.Count < My.Settings.numTestQuestions Then
            Timer1.Enabled = True
        Else
            labelScore.Text = "Score: " & numCorrect & " of " & allProblems.Count & " correct"
            ' The totals add up over every test, and testReports divides totalCorrect by
            ' totalProblems.
            My.Settings.totalProblems += allProblems.Count
            My.Settings.totalCorrect += numCorrect
            My.Settings.Save()
        End If
        tbAnswer.Focus()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The timer is turned off so that only one problem follows each answer.
        Timer1.Enabled = False
        tbAnswer.Clear()
        labelFeedback.Text = ""
        showNewProblem(labelProblem, PictureBox1)
    End Sub

    Private Sub modeTest_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        hideModeForm(Me, Timer1, e)
    End Sub
End Class
