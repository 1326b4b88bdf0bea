Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        labelTitle.Text = My.Application.Info.Title
        labelVersion.Text = "Version " & My.Application.Info.Version.ToString
        labelCopyright.Text = My.Application.Info.Copyright
        labelDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub buttonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttonOK.Click
        Me.Close()
    End Sub
End Class
