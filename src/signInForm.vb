Public Class signInForm

    ''' <summary>
    ''' The student who signed in. The game saves its top scores under this name.
    ''' </summary>
    Public studentName As String = "Guest"

    Private Sub signInForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        startupTheme()
        For Each name As String In My.Settings.student
            lbStudents.Items.Add(name)
        Next
        lbStudents.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' A new name is saved with the students. A name already listed is only selected.
    ''' </summary>
    Private Sub buttonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonAdd.Click
        Dim name As String = tbNewName.Text.Trim()
        If name = "" Then
            labelMessage.Text = "Please type your name first."
            Return
        End If
        If Not My.Settings.student.Contains(name) Then
            My.Settings.student.Add(name)
            My.Settings.Save()
            lbStudents.Items.Add(name)
        End If
        lbStudents.SelectedItem = name
        tbNewName.Clear()
        labelMessage.Text = ""
    End Sub

    Private Sub buttonSignIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSignIn.Click
        studentName = lbStudents.Text
        Me.Visible = False
        startupForm.Visible = True
    End Sub
End Class
