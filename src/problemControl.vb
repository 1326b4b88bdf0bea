Module problemControl

    ''' <summary>
    ''' The problems of the current session, and the index of the one on screen.
    ''' </summary>
    Public allProblems As New List(Of problem)
    Public repeatTotal As Integer = 0
    Private myRandom As New Random

    Public Sub resetTest()
        allProblems.Clear()
        repeatTotal = 0
    End Sub

    ''' <summary>
    ''' nextProblemTime is saved in seconds, the timers count milliseconds.
    ''' </summary>
    Public Sub upDateTimers()
        modeFlash.Timer1.Interval = My.Settings.nextProblemTime * 1000
        modeTest.Timer1.Interval = My.Settings.nextProblemTime * 1000
    End Sub

    ''' <summary>
    ''' Makes a problem of one of the switched-on operations whose numbers and answer all lie
    ''' between minAns and maxAns. A division is made from its answer and divisor, so it comes out
    ''' exact. The problem is added to allProblems and repeatTotal points at it.
    ''' </summary>
    Public Function newProblem() As problem
        Dim signs As New List(Of String)
        If My.Settings.addFlag = True Then signs.Add("+")
        If My.Settings.subFlag = True Then signs.Add("-")
        If My.Settings.multFlag = True Then signs.Add("x")
        If My.Settings.divFlag = True Then signs.Add("/")

        Dim myProblem As New problem
        myProblem.sign = signs(myRandom.Next(signs.Count))
        Dim minAns As Integer = My.Settings.minAns
        Dim maxAns As Integer = My.Settings.maxAns
        Do
            Dim x As Integer = myRandom.Next(minAns, maxAns + 1)
            myProblem.num1 = x
            myProblem.num2 = myRandom.Next(minAns, maxAns + 1)
            Select Case myProblem.sign
                Case "+"
                    myProblem.result = x + myProblem.num2
                Case "-"
                    myProblem.result = x - myProblem.num2
                Case "x"
                    myProblem.result = x * myProblem.num2
                Case "/"
                    myProblem.result = x
                    myProblem.num1 = x * myProblem.num2
            End Select
        Loop Until myProblem.num1 >= minAns And myProblem.num1 <= maxAns And myProblem.result >= minAns And myProblem.result <= maxAns And Not (myProblem.sign = "/" And myProblem.num2 = 0)

        allProblems.Add(myProblem)
        repeatTotal = allProblems.Count - 1
        Return myProblem
    End Function

    ''' <summary>
    ''' Makes the next problem and shows it on a card: the problem on the label, the operation's
    ''' picture on the picture box.
    ''' </summary>
    Public Sub showNewProblem(ByVal myLabel As Label, ByVal myPictureBox As PictureBox)
        Dim myProblem As problem = newProblem()
        myLabel.Text = myProblem.num1 & " " & myProblem.sign & " " & myProblem.num2 & " = ?"
        setPictureBox1Image(myPictureBox)
    End Sub

    ''' <summary>
    ''' The mode forms are hidden, not closed, so that what startupTheme() and upDateTimers() set on
    ''' them stays. Their timer stops and startupForm comes back.
    ''' </summary>
    Public Sub hideModeForm(ByVal myForm As Form, ByVal myTimer As Timer, ByVal e As FormClosingEventArgs)
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            myTimer.Enabled = False
            myForm.Visible = False
            startupForm.Visible = True
        End If
    End Sub
End Module
