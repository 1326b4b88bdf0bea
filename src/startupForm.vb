''' <summary>
''' Startup screen for the arithmetic drills: it loads saved preferences into its controls, keeps
''' the controls consistent, and hands off to one of three practice modes. Preferences move from
''' My.Settings into the checkboxes and level radios through loadPresetsForm. They move back through
''' saveSetting when a session starts. The answer range labels are rewritten by setLevel whenever
''' the level or the negatives option changes, and Timer1 briefly highlights them. Menu and toolbar
''' items mostly hide this form and show another form; closing this form ends the whole application.
''' </summary>
Public Class startupForm

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonStart.Click
        ' Settings are saved before any mode form is shown, so the mode starts with the
        ' operations, range and difficulty currently on screen. If none of the three mode options
        ' is checked, this form is hidden and no other form is shown.
        saveSetting()
        Me.Visible = False
        If optionFlash.Checked = True Then
            modeFlash.Visible = True
            resetTest()
            modeFlash.resetTestForm()
            modeFlash.startNewFlashSession()
        ElseIf optionManual.Checked = True Then
            modeGame.Visible = True
            modeGame.resetGame()
            modeGame.resetProblemForm()
            resetTest()
        ElseIf optionTest.Checked = True Then
            modeTest.Visible = True
            resetTest()
        End If
    End Sub

    ''' <summary>
    ''' Copies the on-screen choices into My.Settings and persists them with Save. The range bounds
    ''' come from the label text that setLevel produced, not from the radios directly.
    ''' </summary>
    Private Sub saveSetting()
        My.Settings.addFlag = chkboxAddition.Checked
        My.Settings.subFlag = chkboxSubstraction.Checked
        My.Settings.multFlag = chkboxMultiply.Checked
        My.Settings.divFlag = chkboxDivision.Checked
        My.Settings.minAns = labelMinAns.Text
        My.Settings.maxAns = labelMaxAns.Text
        If cbAllowNegs.Checked = True Then
            My.Settings.allowNegs = True
        Else : My.Settings.allowNegs = False
        End If
        ' If no level radio is checked, none of these branches runs and the difficulty saved
        ' earlier is kept.
        If radioLevel1.Checked = True Then
            My.Settings.difficulty = 1
        End If
        If radioLevel2.Checked = True Then
            My.Settings.difficulty = 2
        End If
        If radioLevel3.Checked = True Then
            My.Settings.difficulty = 3
        End If
        If radioLevel4.Checked = True Then
            My.Settings.difficulty = 4
        End If
        If radioLevel5.Checked = True Then
            My.Settings.difficulty = 5
        End If
        If radioLevel6.Checked = True Then
            My.Settings.difficulty = 6
        End If
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' End stops the whole process, so closing this form also closes any hidden forms.
    ''' </summary>
    Private Sub startupForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    ''' <summary>
    ''' Restores the saved choices into the controls, then repairs empty states so at least one
    ''' operation and one level are always selected. It finishes by recomputing the range labels.
    ''' </summary>
    Public Sub loadPresetsForm()
        ' Each assignment can raise that box's CheckedChanged handler, which re-checks the box if
        ' all four boxes are clear at that moment.
        chkboxAddition.Checked = My.Settings.addFlag
        chkboxSubstraction.Checked = My.Settings.subFlag
        chkboxMultiply.Checked = My.Settings.multFlag
        chkboxDivision.Checked = My.Settings.divFlag

        ' If all four saved flags are false, addition is forced on and written back, so the next
        ' load starts from a valid state.
        If chkboxAddition.Checked = False And chkboxDivision.Checked = False And chkboxMultiply.Checked = False And chkboxSubstraction.Checked = False Then
            chkboxAddition.Checked = True
            My.Settings.addFlag = True
            My.Settings.Save()
        End If

        optionFlash.Checked = True
        ' Setting this can raise cbAllowNegs_CheckedChanged_1, which highlights the range labels
        ' and calls setLevel.
        cbAllowNegs.Checked = My.Settings.allowNegs

        ' A difficulty outside 1 to 6 matches no branch and leaves every radio clear, and the
        ' check below then falls back to level 1.
        If My.Settings.difficulty = 1 Then
            radioLevel1.Checked = True
        End If
        If My.Settings.difficulty = 2 Then
            radioLevel2.Checked = True
        End If
        If My.Settings.difficulty = 3 Then
            radioLevel3.Checked = True
        End If
        If My.Settings.difficulty = 4 Then
            radioLevel4.Checked = True
        End If
        If My.Settings.difficulty = 5 Then
            radioLevel5.Checked = True
        End If
        If My.Settings.difficulty = 6 Then
            radioLevel6.Checked = True
        End If
        If radioLevel1.Checked = False And radioLevel2.Checked = False And radioLevel3.Checked = False And radioLevel4.Checked = False And radioLevel5.Checked = False And radioLevel6.Checked = False Then
            radioLevel1.Checked = True
            My.Settings.difficulty = 1
            My.Settings.Save()
        End If
        ' Called explicitly because a radio that was already checked raises no CheckedChanged
        ' event, so the labels might not otherwise be refreshed.
        setLevel()
    End Sub

    ''' <summary>
    ''' Maps the checked level to a symmetric range; the final Else covers level 6 and also the case
    ''' where no radio is checked. For example, level 3 with negatives allowed gives -20 to 20.
    ''' </summary>
    Public Sub setLevel()
        If radioLevel1.Checked = True Then
            labelMaxAns.Text = "10"
            labelMinAns.Text = "-10"
        ElseIf radioLevel2.Checked = True Then
            labelMaxAns.Text = "15"
            labelMinAns.Text = "-15"
        ElseIf radioLevel3.Checked = True Then
            labelMaxAns.Text = "20"
            labelMinAns.Text = "-20"
        ElseIf radioLevel4.Checked = True Then
            labelMaxAns.Text = "50"
            labelMinAns.Text = "-50"
        ElseIf radioLevel5.Checked = True Then
            labelMaxAns.Text = "100"
            labelMinAns.Text = "-100"
        Else
            labelMaxAns.Text = "999"
            labelMinAns.Text = "-999"
        End If
        ' With negatives disallowed, the lower bound is clamped to 0, so level 3 becomes 0 to 20.
        ' The Integer 0 is implicitly converted to the text "0".
        If cbAllowNegs.Checked = False Then labelMinAns.Text = 0
    End Sub


    Private Sub startupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        upDateTimers()
        ' Timer1 starts off and is only enabled by the highlight handlers.
        Timer1.Enabled = False
        loadPresetsForm()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        testReports.Visible = True
    End Sub

    ''' <summary>
    ''' Each operation box has the same guard: unchecking the last checked box immediately re-checks
    ''' it, so at least one operation stays selected.
    ''' </summary>
    Private Sub chkboxAddition_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxAddition.CheckedChanged
        If chkboxAddition.Checked = False And chkboxDivision.Checked = False And chkboxMultiply.Checked = False And chkboxSubstraction.Checked = False Then
            chkboxAddition.Checked = True
        End If
    End Sub

    Private Sub chkboxSubstraction_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxSubstraction.CheckedChanged
        If chkboxAddition.Checked = False And chkboxDivision.Checked = False And chkboxMultiply.Checked = False And chkboxSubstraction.Checked = False Then
            chkboxSubstraction.Checked = True
        End If
    End Sub

    Private Sub chkboxMultiply_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxMultiply.CheckedChanged
        If chkboxAddition.Checked = False And chkboxDivision.Checked = False And chkboxMultiply.Checked = False And chkboxSubstraction.Checked = False Then
            chkboxMultiply.Checked = True
        End If
    End Sub

    Private Sub chkboxDivision_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkboxDivision.CheckedChanged
        If chkboxAddition.Checked = False And chkboxDivision.Checked = False And chkboxMultiply.Checked = False And chkboxSubstraction.Checked = False Then
            chkboxDivision.Checked = True
        End If
    End Sub

    Private Sub ReportsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem1.Click
        testReports.Visible = True
        Me.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub UserLoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserLoginToolStripMenuItem.Click
        signInForm.Visible = True
        Me.Visible = False
    End Sub

    Private Sub AdvancedOptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdvancedOptionsToolStripMenuItem.Click
        optionsForm.Visible = True
        Me.Visible = False
    End Sub

    Private Sub radioLevel6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel6.CheckedChanged
        setLevel()
    End Sub

    Private Sub TopScoresToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TopScoresToolStripMenuItem.Click
        Me.Visible = False
        topGames.Visible = True
    End Sub

    Private Sub ThemesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThemesToolStripMenuItem.Click
        Me.Visible = False
        myThemes.Visible = True
    End Sub

    ''' <summary>
    ''' Acts as a one-shot timer: it clears the green highlight and disables itself, so the flash
    ''' lasts one timer interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        labelMaxAns.BackColor = Color.Transparent
        labelMinAns.BackColor = Color.Transparent
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Highlights the range labels and arms Timer1 to clear the highlight. The recalculation itself
    ''' also happens through the radio's CheckedChanged handler.
    ''' </summary>
    Private Sub radioLevel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel1.Click
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
        setLevel()
    End Sub

    Private Sub radioLevel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel2.Click
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
        setLevel()
    End Sub

    ''' <summary>
    ''' Unlike levels 1 and 2, this handler does not call setLevel; the range update relies on
    ''' radioLevel3_CheckedChanged.
    ''' </summary>
    Private Sub radioLevel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel3.Click
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
    End Sub

    Private Sub radioLevel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel4.Click
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
    End Sub

    Private Sub radioLevel5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel5.Click
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
    End Sub

    Private Sub radioLevel6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel6.Click
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' No Handles clause is attached, so this runs only if wired elsewhere. The CheckedChanged
    ''' handler below does the same highlighting and also recomputes the range.
    ''' </summary>
    Private Sub cbAllowNegs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Visible = True
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        signInForm.Visible = True
        Me.Visible = False
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        testReports.Visible = True
        Me.Visible = False
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Me.Visible = False
        myThemes.Visible = True
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        optionsForm.Visible = True
        Me.Visible = False
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        Me.Visible = False
        topGames.Visible = True
    End Sub

    Private Sub cbAllowNegs_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAllowNegs.CheckedChanged
        labelMinAns.BackColor = Color.LightGreen
        labelMaxAns.BackColor = Color.LightGreen
        Timer1.Enabled = True
        ' Recomputing here makes toggling negatives switch the lower bound between 0 and the
        ' negative of the maximum, for example 0 and -50 at level 4.
        setLevel()
    End Sub

    ''' <summary>
    ''' Performs the same sequence as ButtonStart_Click, so the label works as a second start
    ''' control; a change to one should be mirrored in the other.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        saveSetting()
        Me.Visible = False
        If optionFlash.Checked = True Then
            modeFlash.Visible = True
            resetTest()
            modeFlash.resetTestForm()
            modeFlash.startNewFlashSession()
        ElseIf optionManual.Checked = True Then
            modeGame.Visible = True
            modeGame.resetGame()
            modeGame.resetProblemForm()
            resetTest()
        ElseIf optionTest.Checked = True Then
            modeTest.Visible = True
            resetTest()
        End If
    End Sub

    Private Sub Label3_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseHover
        ' Sets the cursor on the whole form rather than on the label; MouseLeave restores the
        ' arrow.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub Label3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub


    ''' <summary>
    ''' CheckedChanged fires on both the radio being cleared and the one being checked, so setLevel
    ''' can run twice per switch. The result is the same because it reads only the current control
    ''' state.
    ''' </summary>
    Private Sub radioLevel1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel1.CheckedChanged
        setLevel()
    End Sub
    Private Sub radioLevel2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel2.CheckedChanged
        setLevel()
    End Sub
    Private Sub radioLevel3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel3.CheckedChanged
        setLevel()
    End Sub
    Private Sub radioLevel4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel4.CheckedChanged
        setLevel()
    End Sub
    Private Sub radioLevel5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioLevel5.CheckedChanged
        setLevel()
    End Sub

    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click
        regCheck.Visible = True
    End Sub

    Private Sub WebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebsiteToolStripMenuItem.Click
        ' The website menu item and ToolStripButton5 open the same page through openTarget.
        openTarget("http://www.numberdrills.example")
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        openTarget("http://www.numberdrills.example")
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        openTarget("http://www.numberdrills.example/download.html")
    End Sub

    ''' <summary>
    ''' Where Process.Start cannot hand the address to a browser (Mono throws Win32Exception for a
    ''' URL), xdg-open is asked to open it.
    ''' </summary>
    Private Sub openTarget(ByVal target As String)
        ' Only a Win32Exception from the first Start triggers the fallback; other exception types
        ' propagate. An exception from the xdg-open call itself is not caught here.
        Try
            System.Diagnostics.Process.Start(target)
        Catch ex As System.ComponentModel.Win32Exception
            System.Diagnostics.Process.Start("xdg-open", target)
        End Try
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        ' Opens the same page as ToolStripButton4.
        openTarget("http://www.numberdrills.example/download.html")
    End Sub
End Class
