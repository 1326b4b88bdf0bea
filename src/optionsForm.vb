''' <summary>
''' Edits the number of test questions, the seconds before the next problem, and whether GIFs are
''' shown. The controls are filled from My.Settings on load and written back and saved on Save.
''' Quick Start reappears when the form closes.
''' </summary>
Public Class optionsForm

    Private Sub optionsForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nudQuestions.Value = My.Settings.numTestQuestions
        nudNextTime.Value = My.Settings.nextProblemTime
        cbEnableGifs.Checked = My.Settings.enableGifs
    End Sub

    ''' <summary>
    ''' The flash-card and test timers take the new time at once.
    ''' </summary>
    Private Sub buttonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonSave.Click
        My.Settings.numTestQuestions = nudQuestions.Value
        My.Settings.nextProblemTime = nudNextTime.Value
        My.Settings.enableGifs = cbEnableGifs.Checked
        My.Settings.Save()
        ' Without this call, the flash and test timers keep their old Interval.
        upDateTimers()
        Me.Close()
    End Sub

    Private Sub optionsForm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        startupForm.Visible = True
    End Sub
End Class
