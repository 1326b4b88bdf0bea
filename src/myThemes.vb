Public Class myThemes

    Private Sub myThemes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showPicture(pb1, "user1.bmp")
        showPicture(pb2, "user2.bmp")
    End Sub

    ''' <summary>
    ''' Shows a copy, so the file stays free to be written again.
    ''' </summary>
    Private Sub showPicture(ByVal myPictureBox As PictureBox, ByVal fileName As String)
        If IO.File.Exists(fileName) Then
            Using picture As New Bitmap(fileName)
                myPictureBox.Image = New Bitmap(picture)
            End Using
        End If
    End Sub

    Private Function choosePicture() As String
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then Return OpenFileDialog1.FileName
        Return ""
    End Function

    Private Sub pb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb1.Click
        pickTheme(1, choosePicture())
    End Sub

    Private Sub pb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb2.Click
        pickTheme(2, choosePicture())
    End Sub

    Private Sub pb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb3.Click
        pickTheme(3, "")
    End Sub

    ''' <summary>
    ''' A chosen picture is saved as user1.bmp or user2.bmp, which startupTheme() reads. Without one
    ''' the theme keeps the file it had, if any.
    ''' </summary>
    Friend Sub pickTheme(ByVal theme As Integer, ByVal picture As String)
        If picture <> "" Then
            Using chosen As New Bitmap(picture)
                chosen.Save("user" & theme & ".bmp", Imaging.ImageFormat.Bmp)
            End Using
            showPicture(CType(Controls("pb" & theme), PictureBox), "user" & theme & ".bmp")
        End If
        My.Settings.startupTheme = theme
        My.Settings.Save()
        startupTheme()
    End Sub

    Private Sub myThemes_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        startupForm.Visible = True
    End Sub
End Class
