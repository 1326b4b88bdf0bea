<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class regCheck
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
        Me.tbKey = New System.Windows.Forms.TextBox()
        Me.buttonRegister = New System.Windows.Forms.Button()
        Me.labelMessage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Registration key:"
        '
        'tbKey
        '
        Me.tbKey.Location = New System.Drawing.Point(110, 12)
        Me.tbKey.Name = "tbKey"
        Me.tbKey.Size = New System.Drawing.Size(230, 20)
        Me.tbKey.TabIndex = 1
        '
        'buttonRegister
        '
        Me.buttonRegister.Location = New System.Drawing.Point(265, 40)
        Me.buttonRegister.Name = "buttonRegister"
        Me.buttonRegister.Size = New System.Drawing.Size(75, 23)
        Me.buttonRegister.TabIndex = 2
        Me.buttonRegister.Text = "Register"
        Me.buttonRegister.UseVisualStyleBackColor = True
        '
        'labelMessage
        '
        Me.labelMessage.AutoSize = True
        Me.labelMessage.Location = New System.Drawing.Point(12, 45)
        Me.labelMessage.Name = "labelMessage"
        Me.labelMessage.Size = New System.Drawing.Size(0, 13)
        Me.labelMessage.TabIndex = 3
        '
        'regCheck
        '
        Me.AcceptButton = Me.buttonRegister
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(352, 75)
        Me.Controls.Add(Me.labelMessage)
        Me.Controls.Add(Me.buttonRegister)
        Me.Controls.Add(Me.tbKey)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "regCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbKey As System.Windows.Forms.TextBox
    Friend WithEvents buttonRegister As System.Windows.Forms.Button
    Friend WithEvents labelMessage As System.Windows.Forms.Label
End Class
