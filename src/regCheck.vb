''' <summary>
''' Shows the saved registration key on load. On Register it stores the typed key only when
''' isValidKey accepts it, and reports the outcome in labelMessage.
''' </summary>
Public Class regCheck

    Private Sub regCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tbKey.Text = My.Settings.regkey
    End Sub

    ''' <summary>
    ''' Only a key that the maker's check accepts is saved.
    ''' </summary>
    Private Sub buttonRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonRegister.Click
        If isValidKey(tbKey.Text) Then
            My.Settings.regkey = tbKey.Text
            My.Settings.Save()
            labelMessage.Text = "Thank you for registering."
        Else
            ' A refused key leaves My.Settings.regkey unchanged.
            labelMessage.Text = "That key is not valid."
        End If
    End Sub
End Class
