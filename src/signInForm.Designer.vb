<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class signInForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbStudents = New System.Windows.Forms.ListBox()
        Me.tbNewName = New System.Windows.Forms.TextBox()
        Me.buttonAdd = New System.Windows.Forms.Button()
        Me.buttonSignIn = New System.Windows.Forms.Button()
        Me.labelMessage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pick your name, or type a new one and add it."
        '
        'lbStudents
        '
        Me.lbStudents.Location = New System.Drawing.Point(15, 30)
        Me.lbStudents.Name = "lbStudents"
        Me.lbStudents.Size = New System.Drawing.Size(250, 134)
        Me.lbStudents.TabIndex = 1
        '
        'tbNewName
        '
        Me.tbNewName.Location = New System.Drawing.Point(15, 175)
        Me.tbNewName.Name = "tbNewName"
        Me.tbNewName.Size = New System.Drawing.Size(169, 20)
        Me.tbNewName.TabIndex = 2
        '
        'buttonAdd
        '
        Me.buttonAdd.Location = New System.Drawing.Point(190, 173)
        Me.buttonAdd.Name = "buttonAdd"
        Me.buttonAdd.Size = New System.Drawing.Size(75, 23)
        Me.buttonAdd.TabIndex = 3
        Me.buttonAdd.Text = "Add"
        Me.buttonAdd.UseVisualStyleBackColor = True
        '
        'buttonSignIn
        '
        Me.buttonSignIn.Location = New System.Drawing.Point(190, 226)
        Me.buttonSignIn.Name = "buttonSignIn"
        Me.buttonSignIn.Size = New System.Drawing.Size(75, 23)
        Me.buttonSignIn.TabIndex = 4
        Me.buttonSignIn.Text = "Sign In"
        Me.buttonSignIn.UseVisualStyleBackColor = True
        '
        'labelMessage
        '
        Me.labelMessage.AutoSize = True
        Me.labelMessage.ForeColor = System.Drawing.Color.Red
        Me.labelMessage.Location = New System.Drawing.Point(12, 203)
        Me.labelMessage.Name = "labelMessage"
        Me.labelMessage.Size = New System.Drawing.Size(0, 13)
        Me.labelMessage.TabIndex = 5
        '
        'signInForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 261)
        Me.Controls.Add(Me.labelMessage)
        Me.Controls.Add(Me.buttonSignIn)
        Me.Controls.Add(Me.buttonAdd)
        Me.Controls.Add(Me.tbNewName)
        Me.Controls.Add(Me.lbStudents)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "signInForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sign In"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbStudents As System.Windows.Forms.ListBox
    Friend WithEvents tbNewName As System.Windows.Forms.TextBox
    Friend WithEvents buttonAdd As System.Windows.Forms.Button
    Friend WithEvents buttonSignIn As System.Windows.Forms.Button
    Friend WithEvents labelMessage As System.Windows.Forms.Label
End Class
