''' <summary>
''' Drives the tools menu end to end. Each test runs its steps through onNewThread, signs in as
''' "Ann", clicks one menu item, and then checks the opened form, the stored settings and the other
''' forms the change reaches. The options and themes tests also check that the start form is still
''' visible after the tool form is saved or closed. The website test puts a stub folder first on
''' PATH and waits for a log file to receive the address passed to the opener.
''' </summary>
Public Class toolsTests

    <Fact>
    Public Sub optionsSaveTheValuesAndTheTimersFollow()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        quickStart.AdvancedOptionsToolStripMenuItem.PerformClick()
                        Dim options = forms.optionsForm
                        ' Expects the default count of 10 before any edit, so a run that starts
                        ' from changed stored settings fails here.
                        Assert.Equal(10D, options.nudQuestions.Value)
                        options.nudQuestions.Value = 5
                        options.nudNextTime.Value = 4
                        options.cbEnableGifs.Checked = False
                        options.buttonSave.PerformClick()
                        Assert.True(quickStart.Visible)
                        ' A fresh MySettings instance is compared, so the check covers the stored
                        ' values and not only the copy the app holds.
                        Dim saved As New Basic_Math.My.MySettings
                        Assert.Equal({"5", "4", "False"}, {CStr(saved.numTestQuestions), saved.nextProblemTime, CStr(saved.enableGifs)})
                        ' A next-problem time of 4 seconds becomes 4 × 1000 = 4000 ms on both the
                        ' flash and test timers.
                        Assert.Equal(4000, forms.modeFlash.Timer1.Interval)
                        Assert.Equal(4000, forms.modeTest.Timer1.Interval)

                        ' Reopens options from the toolbar. Closing without Save must throw away
                        ' the edit to 9, so the count stays 5.
                        quickStart.ToolStripButton7.PerformClick()
                        forms.optionsForm.nudQuestions.Value = 9
                        forms.optionsForm.Close()
                        Assert.Equal(5, settings.numTestQuestions)
                        Assert.True(quickStart.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub aThemeWithAChosenPictureBecomesTheBackgroundAndWithoutOneNoBackground()
        onNewThread(Sub()
                        Dim quickStart = signIn("Ann")
                        quickStart.ThemesToolStripMenuItem.PerformClick()
                        ' A 4×4 PNG whose top-left pixel is red, so each mode form's background
                        ' can be recognised by that one pixel.
                        Dim picture = IO.Path.Combine(IO.Path.GetTempPath(), "theme.png")
                        Using red As New Bitmap(4, 4)
                            red.SetPixel(0, 0, Color.Red)
                            red.Save(picture, Imaging.ImageFormat.Png)
                        End Using
                        forms.myThemes.pickTheme(1, picture)
                        Assert.Equal(1, settings.startupTheme)
                        Assert.True(IO.File.Exists("user1.bmp"))
                        For Each mode As Form In {forms.modeFlash, forms.modeGame, forms.modeTest}
                            Assert.Equal(Color.Red.ToArgb(), CType(mode.BackgroundImage, Bitmap).GetPixel(0, 0).ToArgb())
                        Next

                        ' With user1.bmp removed and no picture given, theme 1 must leave the
                        ' flash form with no background image.
                        IO.File.Delete("user1.bmp")
                        forms.myThemes.pickTheme(1, "")
                        Assert.Null(forms.modeFlash.BackgroundImage)
                        forms.myThemes.Close()
                        Assert.True(quickStart.Visible)
                    End Sub)
    End Sub

    <Fact>
    Public Sub aboutShowsTheTitleAndVersion()
        onNewThread(Sub()
                        signIn("Ann").AboutToolStripMenuItem.PerformClick()
                        Dim about = forms.AboutBox1
                        Assert.Equal("Basic Math", about.labelTitle.Text)
                        Assert.Equal("Version 1.0.0.0", about.labelVersion.Text)
                        about.buttonOK.PerformClick()
                        ' OK must dispose the about box, not merely hide it.
                        Assert.True(about.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub registerRefusesTheKeyAndSavesNothing()
        onNewThread(Sub()
                        signIn("Ann").RegistrationToolStripMenuItem.PerformClick()
                        Dim registration = forms.regCheck
                        answer(registration.tbKey, registration.buttonRegister, "ABCD-1234-EFGH")
                        Assert.Contains("not valid", registration.labelMessage.Text)
                        ' A refused key must leave the stored regkey empty, read through a new
                        ' settings instance.
                        Assert.Equal("", New Basic_Math.My.MySettings().regkey)
                    End Sub)
    End Sub

    <Fact>
    Public Sub theWebsiteMenuItemHandsItsAddressToXdgOpen()
        Dim log = IO.Path.GetTempFileName()
        ' The stubs folder sits four levels above the test output directory. Putting it first on
        ' PATH means a program found there runs before any system one of the same name.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        onNewThread(Sub() signIn("Ann").WebsiteToolStripMenuItem.PerformClick())
        ' The opener is a separate process started from another thread, so the log is polled every
        ' 100 ms for up to 10 seconds before its trimmed text is compared.
        Dim deadline = Now.AddSeconds(10)
        Do While IO.File.ReadAllText(log) = "" And Now < deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal("http://www.numberdrills.example", IO.File.ReadAllText(log).Trim())
    End Sub
End Class
