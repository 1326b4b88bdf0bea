''' <summary>
''' Drives the mode forms end to end through their default instances. Each test signs in, picks
''' options on Quick Start, clicks with PerformClick and fires timers with tick instead of waiting.
''' onNewThread gives each test fresh forms and settings. current() reads the problem on screen, so
''' expected answers come from the program's own problems.
''' </summary>
Public Class modeTests

    <Fact>
    Public Sub flashCardsCountARightAnswerAndAWrongSecondTry()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        chooseDivision(quickStart, quickStart.optionFlash)
                        quickStart.buttonStart.PerformClick()
                        Dim flash = forms.modeFlash
                        Assert.True(flash.Visible And Not quickStart.Visible)
                        Assert.Equal(current().num1 & " / " & current().num2 & " = ?", flash.labelProblem.Text)
                        answer(flash.tbAnswer, flash.buttonCheck, current().result)
                        Assert.Equal("Right: 1   Wrong: 0", flash.labelCounts.Text)
                        ' The card is already done, so a second right answer is ignored and the
                        ' counts stay at 1 and 0.
                        answer(flash.tbAnswer, flash.buttonCheck, current().result)
                        Assert.Equal("Right: 1   Wrong: 0", flash.labelCounts.Text)

                        ' The graded card enabled Timer1, and its tick makes the second problem.
                        tick(flash.Timer1)
                        Assert.Equal(2, Basic_Math.allProblems.Count)
                        ' result + 1 is always wrong. A first miss only moves the card to second
                        ' try, so nothing is counted yet.
                        answer(flash.tbAnswer, flash.buttonCheck, current().result + 1)
                        Assert.Equal("Right: 1   Wrong: 0", flash.labelCounts.Text)
                        answer(flash.tbAnswer, flash.buttonCheck, current().result + 1)
                        Assert.Equal("Right: 1   Wrong: 1", flash.labelCounts.Text)
                        ' After the second miss, the feedback names the right answer.
                        Assert.Contains(CStr(current().result), flash.labelFeedback.Text)

                        flash.Close()
                        ' hideModeForm hides the form instead of closing it, so the form is still
                        ' there to show again.
                        Assert.True(quickStart.Visible And Not flash.Visible And Not flash.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub anEmptyOrNonNumericFlashAnswerIsNotGraded()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        quickStart.buttonStart.PerformClick()
                        Dim flash = forms.modeFlash
                        ' Neither "" nor "abc" parses as an Integer, so the card stays at first
                        ' try.
                        answer(flash.tbAnswer, flash.buttonCheck, "")
                        answer(flash.tbAnswer, flash.buttonCheck, "abc")
                        Assert.Equal("first try", current().stage)
                        Assert.Equal("", flash.labelFeedback.Text)
                        Assert.Equal("Right: 0   Wrong: 0", flash.labelCounts.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub aTestRunsToItsEndAndReportsShowTheSavedTotals()
        onNewThread(Sub()
                        ' Two questions are enough for one right answer and one wrong one.
                        settings.numTestQuestions = 2
                        Dim quickStart = signIn("Ann")
                        chooseDivision(quickStart, quickStart.optionTest)
                        quickStart.buttonStart.PerformClick()
                        Dim test = forms.modeTest
                        ' Showing modeTest does not start a test; allProblems stays empty until
                        ' modeTest's own Start button is clicked.
                        Assert.Empty(Basic_Math.allProblems)
                        test.buttonStart.PerformClick()
                        answer(test.tbAnswer, test.buttonAnswer, current().result)
                        ' The tick brings the second and last problem.
                        tick(test.Timer1)
                        answer(test.tbAnswer, test.buttonAnswer, current().result + 1)
                        Assert.Equal("Score: 1 of 2 correct", test.labelScore.Text)
                        Assert.False(test.Timer1.Enabled)
                        ' A new MySettings instance loads from the saved file, so this checks what
                        ' Save wrote, not just the values in memory.
                        Dim saved As New Basic_Math.My.MySettings
                        Assert.Equal({2, 1}, {saved.totalProblems, saved.totalCorrect})

                        test.Close()
                        quickStart.ReportsToolStripMenuItem1.PerformClick()
                        Dim report = forms.testReports.labelReport.Text
                        Assert.Contains("Problems: 2", report)
                        Assert.Contains("Correct answers: 1", report)
                        ' 1 correct of 2 gives 50 percent.
                        Assert.Contains("50 %", report)
                        forms.testReports.Close()
                        Assert.True(quickStart.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub reportsBeforeAnyTestSayNoTestWasTaken()
        onNewThread(Sub()
                        ' Setting Visible raises VisibleChanged, which finds totals of zero in the
                        ' fresh settings.
                        forms.testReports.Visible = True
                        Assert.Contains("no test taken", forms.testReports.labelReport.Text)
                    End Sub)
    End Sub

    ''' <summary>
    ''' Plays a game of two right answers and one wrong one until the clock runs out.
    ''' </summary>
    Private Function playGame(ByVal best As String) As Basic_Math.modeGame
        ' The saved scores are added before the game starts, so resetGame takes the best of them
        ' as the score to beat.
        settings.topScores.Add("1 Bob")
        settings.topScores.Add(best)
        Dim quickStart = signIn("Ann")
        chooseDivision(quickStart, quickStart.optionManual)
        quickStart.buttonStart.PerformClick()
        Dim game = forms.modeGame
        game.buttonStart.PerformClick()
        answer(game.tbAnswer, game.buttonAnswer, current().result)
        ' Two right answers and one wrong one give a score of 2.
        answer(game.tbAnswer, game.buttonAnswer, current().result + 1)
        answer(game.tbAnswer, game.buttonAnswer, current().result)
        ' Sixty ticks take timeLeft from 60 to 0, which ends the game and saves the score.
        For second As Integer = 1 To 60
            tick(game.Timer1)
        Next
        ' Timer1 is off after the game ends, so this answer is ignored and the score stays at 2.
        answer(game.tbAnswer, game.buttonAnswer, current().result)
        Assert.Equal("Score: 2", game.labelScore.Text)
        Return game
    End Function

    <Fact>
    Public Sub aGameIsSavedWithTheNameAndTopScoresListItBestFirst()
        onNewThread(Sub()
                        Dim game = playGame("10 Cy")
                        Assert.Equal("Score to beat: 10", game.labelBest.Text)
                        ' With 10 to beat, a score of 2 adds no line about beating the best.
                        Assert.DoesNotContain("beat", game.labelFeedback.Text)
                        Assert.Contains("2 Ann", New Basic_Math.My.MySettings().topScores.Cast(Of String)())

                        game.Close()
                        forms.startupForm.TopScoresToolStripMenuItem.PerformClick()
                        ' topGames sorts by the number before the first space: 10, 2, 1.
                        Assert.Equal({"10 Cy", "2 Ann", "1 Bob"}, forms.topGames.lbScores.Items.Cast(Of String)())
                    End Sub)
    End Sub

    <Fact>
    Public Sub beatingTheBestScoreIsSaid()
        onNewThread(Sub()
                        ' Both saved scores are 1, so a score of 2 beats the best.
                        Dim game = playGame("1 Cy")
                        Assert.Contains("beat the best score", game.labelFeedback.Text)
                    End Sub)
    End Sub
End Class
