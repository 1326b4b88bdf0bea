<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class modeGame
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
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.labelProblem = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.labelFeedback = New System.Windows.Forms.Label()
        Me.tbAnswer = New System.Windows.Forms.TextBox()
        Me.buttonAnswer = New System.Windows.Forms.Button()
        Me.labelScore = New System.Windows.Forms.Label()
        Me.buttonStart = New System.Windows.Forms.Button()
        Me.labelTime = New System.Windows.Forms.Label()
        Me.labelBest = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(60, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'labelProblem
        '
        Me.labelProblem.AutoSize = True
        Me.labelProblem.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelProblem.Location = New System.Drawing.Point(30, 55)
        Me.labelProblem.Name = "labelProblem"
        Me.labelProblem.Size = New System.Drawing.Size(0, 37)
        Me.labelProblem.TabIndex = 1
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Location = New System.Drawing.Point(10, 100)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'labelFeedback
        '
        Me.labelFeedback.AutoSize = True
        Me.labelFeedback.BackColor = System.Drawing.Color.Transparent
        Me.labelFeedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelFeedback.Location = New System.Drawing.Point(57, 180)
        Me.labelFeedback.Name = "labelFeedback"
        Me.labelFeedback.Size = New System.Drawing.Size(0, 20)
        Me.labelFeedback.TabIndex = 3
        '
        'tbAnswer
        '
        Me.tbAnswer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbAnswer.Location = New System.Drawing.Point(60, 212)
        Me.tbAnswer.Name = "tbAnswer"
        Me.tbAnswer.Size = New System.Drawing.Size(150, 26)
        Me.tbAnswer.TabIndex = 4
        '
        'buttonAnswer
        '
        Me.buttonAnswer.Location = New System.Drawing.Point(220, 213)
        Me.buttonAnswer.Name = "buttonAnswer"
        Me.buttonAnswer.Size = New System.Drawing.Size(75, 25)
        Me.buttonAnswer.TabIndex = 5
        Me.buttonAnswer.Text = "Answer"
        Me.buttonAnswer.UseVisualStyleBackColor = True
        '
        'labelScore
        '
        Me.labelScore.AutoSize = True
        Me.labelScore.BackColor = System.Drawing.Color.Transparent
        Me.labelScore.Location = New System.Drawing.Point(57, 255)
        Me.labelScore.Name = "labelScore"
        Me.labelScore.Size = New System.Drawing.Size(0, 13)
        Me.labelScore.TabIndex = 6
        '
        'buttonStart
        '
        Me.buttonStart.Location = New System.Drawing.Point(285, 250)
        Me.buttonStart.Name = "buttonStart"
        Me.buttonStart.Size = New System.Drawing.Size(75, 25)
        Me.buttonStart.TabIndex = 7
        Me.buttonStart.Text = "Start"
        Me.buttonStart.UseVisualStyleBackColor = True
        '
        'labelTime
        '
        Me.labelTime.AutoSize = True
        Me.labelTime.BackColor = System.Drawing.Color.Transparent
        Me.labelTime.Location = New System.Drawing.Point(180, 255)
        Me.labelTime.Name = "labelTime"
        Me.labelTime.Size = New System.Drawing.Size(0, 13)
        Me.labelTime.TabIndex = 8
        '
        'labelBest
        '
        Me.labelBest.AutoSize = True
        Me.labelBest.BackColor = System.Drawing.Color.Transparent
        Me.labelBest.Location = New System.Drawing.Point(57, 275)
        Me.labelBest.Name = "labelBest"
        Me.labelBest.Size = New System.Drawing.Size(0, 13)
        Me.labelBest.TabIndex = 9
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'modeGame
        '
        Me.AcceptButton = Me.buttonAnswer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 300)
        Me.Controls.Add(Me.labelBest)
        Me.Controls.Add(Me.labelTime)
        Me.Controls.Add(Me.buttonStart)
        Me.Controls.Add(Me.labelScore)
        Me.Controls.Add(Me.buttonAnswer)
        Me.Controls.Add(Me.tbAnswer)
        Me.Controls.Add(Me.labelFeedback)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.labelProblem)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "modeGame"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Beat My Score Game"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents labelProblem As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents labelFeedback As System.Windows.Forms.Label
    Friend WithEvents tbAnswer As System.Windows.Forms.TextBox
    Friend WithEvents buttonAnswer As System.Windows.Forms.Button
    Friend WithEvents labelScore As System.Windows.Forms.Label
    Friend WithEvents buttonStart As System.Windows.Forms.Button
    Friend WithEvents labelTime As System.Windows.Forms.Label
    Friend WithEvents labelBest As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
