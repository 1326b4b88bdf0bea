''' <summary>
''' Loads the saved startup theme as one background image shared by three mode forms. It also
''' overlays controls transparently on picture boxes, sometimes clears a second picture at random,
''' and shows an operator picture for the current problem.
''' </summary>
Module pictureBoxControl

    ''' <summary>
    ''' A transparent BackColor in Windows Forms paints the parent's background, so the picture
    ''' box's image shows through behind this control.
    ''' </summary>
    Public Sub setTransparency(ByVal myControl As Control, ByVal myPictureBox As Control)
        myControl.BackColor = Color.Transparent
        myControl.Parent = myPictureBox
    End Sub

    Public Sub startupTheme()
        ' Settings values 1 to 3 select user1.bmp to user3.bmp; if the file for 1 or 2 is missing,
        ' control falls to Else and the backgrounds are cleared.
        If My.Settings.startupTheme = 1 And IO.File.Exists("user1.bmp") Then
            Using openfile As New System.IO.FileStream("user1.bmp", IO.FileMode.Open, IO.FileAccess.Read)
                ' Copying into a new Bitmap keeps the image valid after Using closes the stream;
                ' all three forms share this single object.
                modeFlash.BackgroundImage = New Bitmap(Image.FromStream(openfile))
                modeGame.BackgroundImage = modeFlash.BackgroundImage
                modeTest.BackgroundImage = modeFlash.BackgroundImage
            End Using

        ElseIf My.Settings.startupTheme = 2 And IO.File.Exists("user2.bmp") Then
            Using openfile As New System.IO.FileStream("user2.bmp", IO.FileMode.Open, IO.FileAccess.Read)
                modeFlash.BackgroundImage = New Bitmap(Image.FromStream(openfile))
                modeGame.BackgroundImage = modeFlash.BackgroundImage
                modeTest.BackgroundImage = modeFlash.BackgroundImage
            End Using

        ElseIf My.Settings.startupTheme = 3 And IO.File.Exists("user3.bmp") Then
            Using openfile As New System.IO.FileStream("user3.bmp", IO.FileMode.Open, IO.FileAccess.Read)
                modeFlash.BackgroundImage = New Bitmap(Image.FromStream(openfile))
                modeGame.BackgroundImage = modeFlash.BackgroundImage
                modeTest.BackgroundImage = modeFlash.BackgroundImage
            End Using
        ElseIf My.Settings.startupTheme = 3 And Not IO.File.Exists("user3.bmp") Then
            ' Theme 3 has a built-in resource, which is saved as user3.bmp so later starts take
            ' the file branch.
            myThemes.pb3.Image = My.Resources.user3
            Dim bitmap As New Bitmap(myThemes.pb3.Image)
            bitmap.Save("user3.bmp")

            modeFlash.BackgroundImage = My.Resources.user3
            modeGame.BackgroundImage = My.Resources.user3
            modeTest.BackgroundImage = My.Resources.user3
        Else
            modeFlash.BackgroundImage = Nothing
            modeGame.BackgroundImage = Nothing
            modeTest.BackgroundImage = Nothing
        End If
    End Sub

    Public Sub setPictureBox2Image(ByVal myPictureBox As PictureBox, ByVal parentBox As PictureBox)
        If My.Settings.enableGifs = False Then
            myPictureBox.Image = Nothing
            myPictureBox.Parent = parentBox
            Return
        End If

        Dim myRandom As New Random
        ' Next(1, 5) returns 1 to 4: values 1 and 3 keep the current image, and 4 clears it.
        Dim x As Integer = myRandom.Next(1, 5)

        Select Case x
            Case 1

            Case 200
            Case 3

            Case 4
                myPictureBox.Image = Nothing
            Case Else
                myPictureBox.Image = Nothing
        End Select

        myPictureBox.Parent = parentBox
    End Sub

    Public Sub setPictureBox1Image(ByVal myPictureBox As PictureBox)

        ' Indexes the shared allProblems list with repeatTotal; every sign other than "/" gets the
        ' addition picture.
        If allProblems(repeatTotal).sign = "/" Then
            myPictureBox.Image = My.Resources.division
        ElseIf allProblems(repeatTotal).sign <> "/" Then
            myPictureBox.Image = My.Resources.addition
        End If

    End Sub
End Module
