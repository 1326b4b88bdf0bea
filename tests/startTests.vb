''' <summary>
''' Checks sign-in and the Quick Start screen through the default form instances. It covers adding
''' students once, the answer range set by the levels and the negatives box, keeping at least one
''' operation checked, and saving choices on Start. It also checks that newProblem keeps to the
''' range and the chosen operations.
''' </summary>
Public Class startTests

    <Fact>
    Public Sub signInAddsANameOnceRefusesAnEmptyOneAndShowsQuickStart()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        ' signIn hid the sign-in form, so it is shown again to add Ann a second
                        ' time.
                        forms.signInForm.Visible = True
                        forms.signInForm.tbNewName.Text = "Ann"
                        ' Ann is already listed, so she is only selected, not added again.
                        forms.signInForm.buttonAdd.PerformClick()
                        ' Spaces trim to an empty name, which sets labelMessage and adds nothing.
                        forms.signInForm.tbNewName.Text = "  "
                        forms.signInForm.buttonAdd.PerformClick()
                        Assert.NotEqual("", forms.signInForm.labelMessage.Text)
                        Assert.Equal({"Guest", "Ann"}, forms.signInForm.lbStudents.Items.Cast(Of String)())
                        ' Read through a new MySettings, so the saved list must match the one on
                        ' screen.
                        Assert.Equal({"Guest", "Ann"}, New Basic_Math.My.MySettings().student.Cast(Of String)())
                        forms.signInForm.buttonSignIn.PerformClick()
                        Assert.False(forms.signInForm.Visible)
                        Assert.True(quickStart.Visible)
                        Assert.Equal("Ann", forms.signInForm.studentName)
                    End Sub)
    End Sub

    <Fact>
    Public Sub levelsAndTheNegativesBoxGiveTheRange()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        quickStart.radioLevel3.Checked = True
                        Assert.Equal({"0", "20"}, {quickStart.labelMinAns.Text, quickStart.labelMaxAns.Text})
                        ' The negatives box mirrors the range below zero, so 0 to 20 becomes -20
                        ' to 20.
                        quickStart.cbAllowNegs.Checked = True
                        Assert.Equal({"-20", "20"}, {quickStart.labelMinAns.Text, quickStart.labelMaxAns.Text})
                        ' Changing the level keeps the negatives box checked, giving -999 to 999.
                        quickStart.radioLevel6.Checked = True
                        Assert.Equal({"-999", "999"}, {quickStart.labelMinAns.Text, quickStart.labelMaxAns.Text})
                    End Sub)
    End Sub

    <Fact>
    Public Sub uncheckingTheLastOperationLeavesItChecked()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        ' Division is checked first so that Addition can be unchecked. Unchecking
                        ' Division, now the only operation left, is then undone.
                        quickStart.chkboxDivision.Checked = True
                        quickStart.chkboxAddition.Checked = False
                        quickStart.chkboxDivision.Checked = False
                        Assert.True(quickStart.chkboxDivision.Checked)
                        Assert.False(quickStart.chkboxAddition.Checked)
                    End Sub)
    End Sub

    <Fact>
    Public Sub startSavesTheChoicesAndANewQuickStartLoadsThem()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        quickStart.chkboxMultiply.Checked = True
                        quickStart.chkboxAddition.Checked = False
                        quickStart.radioLevel4.Checked = True
                        quickStart.cbAllowNegs.Checked = True
                        quickStart.buttonStart.PerformClick()
                        ' Start writes the range, the level and the four operation flags to the
                        ' settings.
                        Assert.Equal({-50, 50, 4}, {settings.minAns, settings.maxAns, settings.difficulty})
                        Assert.Equal({False, False, True, False}, {settings.addFlag, settings.subFlag, settings.multFlag, settings.divFlag})

                        ' This is a new startupForm, not the default instance, so loadPresetsForm
                        ' must restore every choice from the settings alone.
                        Dim again As New Basic_Math.startupForm
                        again.loadPresetsForm()
                        Assert.True(again.radioLevel4.Checked And again.cbAllowNegs.Checked And again.chkboxMultiply.Checked)
                        Assert.False(again.chkboxAddition.Checked)
                        Assert.Equal("-50", again.labelMinAns.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub problemsKeepToTheRangeAndTheChosenOperations()
        onNewThread(Sub()
                        ' The settings are set directly; newProblem reads them on every call.
                        settings.minAns = -10
                        settings.maxAns = 10
                        settings.addFlag = False
                        settings.subFlag = True
                        settings.divFlag = True
                        ' resetTest empties allProblems, so exactly 300 problems are counted at
                        ' the end.
                        Basic_Math.resetTest()
                        For i As Integer = 1 To 300
                            Dim p = Basic_Math.newProblem()
                            ' newProblem adds each problem and points repeatTotal at it, so
                            ' current() returns the same object.
                            Assert.Same(p, current())
                            Assert.Contains(p.sign, {"-", "/"})
                            For Each n In {p.num1, p.num2, p.result}
                                Assert.InRange(n, -10, 10)
                            Next
                            If p.sign = "-" Then Assert.Equal(p.num1 - p.num2, p.result)
                            ' A division is built from its answer and divisor, so num1 equals num2
                            ' * result exactly and the divisor is never 0.
                            If p.sign = "/" Then Assert.Equal(p.num1, p.num2 * p.result) : Assert.NotEqual(0, p.num2)
                        Next
                        Assert.Equal(300, Basic_Math.allProblems.Count)
                    End Sub)
    End Sub
End Class
