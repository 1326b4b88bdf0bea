<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the program's default form instances and settings as the program itself does.
''' </summary>
Module testSupport

    Public ReadOnly Property forms As Basic_Math.My.MyProject.MyForms
        Get
            Return Basic_Math.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property settings As Basic_Math.My.MySettings
        Get
            Return Basic_Math.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' Runs a test as on a first start: the test's saved settings are deleted and read again, and
    ''' on a thread of its own the default form instances, which belong to their thread, are new.
    ''' </summary>
    Public Sub onNewThread(ByVal test As Action)
        Dim folder = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)
        If IO.Directory.Exists(folder) Then
            For Each saved In IO.Directory.GetFiles(folder, "user.config", IO.SearchOption.AllDirectories)
                If saved.Contains("BasicMath.Tests") Then IO.File.Delete(saved)
            Next
        End If
        settings.Reload()
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(Sub()
                                               Try
                                                   test()
                                               Catch ex As Exception
                                                   failure = ex
                                               End Try
                                           End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Signs in as the given student and returns the Quick Start screen.
    ''' </summary>
    Public Function signIn(ByVal name As String) As Basic_Math.startupForm
        forms.signInForm.Visible = True
        forms.signInForm.tbNewName.Text = name
        forms.signInForm.buttonAdd.PerformClick()
        forms.signInForm.buttonSignIn.PerformClick()
        Return forms.startupForm
    End Function

    ''' <summary>
    ''' Picks only division at level 1, so that every answer can be worked out, and the given mode.
    ''' </summary>
    Public Sub chooseDivision(ByVal quickStart As Basic_Math.startupForm, ByVal mode As RadioButton)
        quickStart.chkboxDivision.Checked = True
        quickStart.chkboxAddition.Checked = False
        quickStart.radioLevel1.Checked = True
        mode.Checked = True
    End Sub

    Public Sub answer(ByVal box As TextBox, ByVal button As Button, ByVal value As Object)
        box.Text = CStr(value)
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Fires a timer's Tick at once instead of waiting for it.
    ''' </summary>
    Public Sub tick(ByVal timer As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(timer, New Object() {EventArgs.Empty})
    End Sub

    Public Function current() As Basic_Math.problem
        Return Basic_Math.allProblems(Basic_Math.repeatTotal)
    End Function
End Module
