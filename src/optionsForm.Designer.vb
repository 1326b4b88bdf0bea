<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class optionsForm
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
        Me.nudQuestions = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nudNextTime = New System.Windows.Forms.NumericUpDown()
        Me.cbEnableGifs = New System.Windows.Forms.CheckBox()
        Me.buttonSave = New System.Windows.Forms.Button()
        CType(Me.nudQuestions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNextTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Problems in a test:"
        '
        'nudQuestions
        '
        Me.nudQuestions.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudQuestions.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudQuestions.Location = New System.Drawing.Point(200, 12)
        Me.nudQuestions.Name = "nudQuestions"
        Me.nudQuestions.Size = New System.Drawing.Size(60, 20)
        Me.nudQuestions.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Seconds before the next problem:"
        '
        'nudNextTime
        '
        Me.nudNextTime.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudNextTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNextTime.Location = New System.Drawing.Point(200, 40)
        Me.nudNextTime.Name = "nudNextTime"
        Me.nudNextTime.Size = New System.Drawing.Size(60, 20)
        Me.nudNextTime.TabIndex = 3
        '
        'cbEnableGifs
        '
        Me.cbEnableGifs.AutoSize = True
        Me.cbEnableGifs.UseVisualStyleBackColor = True
        Me.cbEnableGifs.Location = New System.Drawing.Point(15, 70)
        Me.cbEnableGifs.Name = "cbEnableGifs"
        Me.cbEnableGifs.Size = New System.Drawing.Size(0, 17)
        Me.cbEnableGifs.TabIndex = 4
        Me.cbEnableGifs.Text = "Show feedback pictures"
        '
        'buttonSave
        '
        Me.buttonSave.Location = New System.Drawing.Point(185, 100)
        Me.buttonSave.Name = "buttonSave"
        Me.buttonSave.Size = New System.Drawing.Size(75, 23)
        Me.buttonSave.TabIndex = 5
        Me.buttonSave.Text = "Save"
        Me.buttonSave.UseVisualStyleBackColor = True
        '
        'optionsForm
        '
        Me.AcceptButton = Me.buttonSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 135)
        Me.Controls.Add(Me.buttonSave)
        Me.Controls.Add(Me.cbEnableGifs)
        Me.Controls.Add(Me.nudNextTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nudQuestions)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "optionsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        CType(Me.nudQuestions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNextTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nudQuestions As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudNextTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbEnableGifs As System.Windows.Forms.CheckBox
    Friend WithEvents buttonSave As System.Windows.Forms.Button
End Class
