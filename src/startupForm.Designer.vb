<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startupForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(startupForm))
        Me.buttonStart = New System.Windows.Forms.Button()
        Me.chkboxDivision = New System.Windows.Forms.CheckBox()
        Me.chkboxAddition = New System.Windows.Forms.CheckBox()
        Me.chkboxSubstraction = New System.Windows.Forms.CheckBox()
        Me.chkboxMultiply = New System.Windows.Forms.CheckBox()
        Me.radioLevel6 = New System.Windows.Forms.RadioButton()
        Me.radioLevel5 = New System.Windows.Forms.RadioButton()
        Me.radioLevel4 = New System.Windows.Forms.RadioButton()
        Me.radioLevel3 = New System.Windows.Forms.RadioButton()
        Me.radioLevel2 = New System.Windows.Forms.RadioButton()
        Me.radioLevel1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.labelMaxAns = New System.Windows.Forms.Label()
        Me.labelMinAns = New System.Windows.Forms.Label()
        Me.optionManual = New System.Windows.Forms.RadioButton()
        Me.optionTest = New System.Windows.Forms.RadioButton()
        Me.optionFlash = New System.Windows.Forms.RadioButton()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserLoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TopScoresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdvancedOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cbAllowNegs = New System.Windows.Forms.CheckBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'buttonStart
        '
        Me.buttonStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonStart.ForeColor = System.Drawing.Color.Green
        Me.buttonStart.Location = New System.Drawing.Point(711, 280)
        Me.buttonStart.Name = "buttonStart"
        Me.buttonStart.Size = New System.Drawing.Size(118, 43)
        Me.buttonStart.TabIndex = 0
        Me.buttonStart.Text = "Start"
        Me.buttonStart.UseVisualStyleBackColor = True
        '
        'chkboxDivision
        '
        Me.chkboxDivision.AutoSize = True
        Me.chkboxDivision.BackColor = System.Drawing.Color.Transparent
        Me.chkboxDivision.Checked = True
        Me.chkboxDivision.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxDivision.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxDivision.Location = New System.Drawing.Point(165, 318)
        Me.chkboxDivision.Name = "chkboxDivision"
        Me.chkboxDivision.Size = New System.Drawing.Size(63, 17)
        Me.chkboxDivision.TabIndex = 47
        Me.chkboxDivision.Text = "Division"
        Me.ToolTip1.SetToolTip(Me.chkboxDivision, "Select one or more type of problems for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "games and testing.")
        Me.chkboxDivision.UseVisualStyleBackColor = False
        '
        'chkboxAddition
        '
        Me.chkboxAddition.AutoSize = True
        Me.chkboxAddition.BackColor = System.Drawing.Color.Transparent
        Me.chkboxAddition.Checked = True
        Me.chkboxAddition.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxAddition.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxAddition.Location = New System.Drawing.Point(166, 264)
        Me.chkboxAddition.Name = "chkboxAddition"
        Me.chkboxAddition.Size = New System.Drawing.Size(64, 17)
        Me.chkboxAddition.TabIndex = 44
        Me.chkboxAddition.Text = "Addition"
        Me.ToolTip1.SetToolTip(Me.chkboxAddition, "Select one or more type of problems for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "games and testing.")
        Me.chkboxAddition.UseVisualStyleBackColor = False
        '
        'chkboxSubstraction
        '
        Me.chkboxSubstraction.AutoSize = True
        Me.chkboxSubstraction.BackColor = System.Drawing.Color.Transparent
        Me.chkboxSubstraction.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxSubstraction.Location = New System.Drawing.Point(166, 282)
        Me.chkboxSubstraction.Name = "chkboxSubstraction"
        Me.chkboxSubstraction.Size = New System.Drawing.Size(85, 17)
        Me.chkboxSubstraction.TabIndex = 45
        Me.chkboxSubstraction.Text = "Substraction"
        Me.ToolTip1.SetToolTip(Me.chkboxSubstraction, "Select one or more type of problems for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "games and testing.")
        Me.chkboxSubstraction.UseVisualStyleBackColor = False
        '
        'chkboxMultiply
        '
        Me.chkboxMultiply.AutoSize = True
        Me.chkboxMultiply.BackColor = System.Drawing.Color.Transparent
        Me.chkboxMultiply.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxMultiply.Location = New System.Drawing.Point(165, 300)
        Me.chkboxMultiply.Name = "chkboxMultiply"
        Me.chkboxMultiply.Size = New System.Drawing.Size(61, 17)
        Me.chkboxMultiply.TabIndex = 46
        Me.chkboxMultiply.Text = "Multiply"
        Me.ToolTip1.SetToolTip(Me.chkboxMultiply, "Select one or more type of problems for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "games and testing.")
        Me.chkboxMultiply.UseVisualStyleBackColor = False
        '
        'radioLevel6
        '
        Me.radioLevel6.AutoSize = True
        Me.radioLevel6.BackColor = System.Drawing.Color.Transparent
        Me.radioLevel6.Location = New System.Drawing.Point(90, 50)
        Me.radioLevel6.Name = "radioLevel6"
        Me.radioLevel6.Size = New System.Drawing.Size(60, 17)
        Me.radioLevel6.TabIndex = 12
        Me.radioLevel6.TabStop = True
        Me.radioLevel6.Text = "Level 6"
        Me.ToolTip1.SetToolTip(Me.radioLevel6, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers.")
        Me.radioLevel6.UseVisualStyleBackColor = False
        '
        'radioLevel5
        '
        Me.radioLevel5.AutoSize = True
        Me.radioLevel5.BackColor = System.Drawing.Color.Transparent
        Me.radioLevel5.Location = New System.Drawing.Point(90, 29)
        Me.radioLevel5.Name = "radioLevel5"
        Me.radioLevel5.Size = New System.Drawing.Size(60, 17)
        Me.radioLevel5.TabIndex = 5
        Me.radioLevel5.TabStop = True
        Me.radioLevel5.Text = "Level 5"
        Me.ToolTip1.SetToolTip(Me.radioLevel5, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers.")
        Me.radioLevel5.UseVisualStyleBackColor = False
        '
        'radioLevel4
        '
        Me.radioLevel4.AutoSize = True
        Me.radioLevel4.BackColor = System.Drawing.Color.Transparent
        Me.radioLevel4.Location = New System.Drawing.Point(90, 8)
        Me.radioLevel4.Name = "radioLevel4"
        Me.radioLevel4.Size = New System.Drawing.Size(60, 17)
        Me.radioLevel4.TabIndex = 4
        Me.radioLevel4.TabStop = True
        Me.radioLevel4.Text = "Level 4"
        Me.ToolTip1.SetToolTip(Me.radioLevel4, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers.")
        Me.radioLevel4.UseVisualStyleBackColor = False
        '
        'radioLevel3
        '
        Me.radioLevel3.AutoSize = True
        Me.radioLevel3.BackColor = System.Drawing.Color.Transparent
        Me.radioLevel3.Location = New System.Drawing.Point(15, 50)
        Me.radioLevel3.Name = "radioLevel3"
        Me.radioLevel3.Size = New System.Drawing.Size(60, 17)
        Me.radioLevel3.TabIndex = 2
        Me.radioLevel3.TabStop = True
        Me.radioLevel3.Text = "Level 3"
        Me.ToolTip1.SetToolTip(Me.radioLevel3, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers.")
        Me.radioLevel3.UseVisualStyleBackColor = False
        '
        'radioLevel2
        '
        Me.radioLevel2.AutoSize = True
        Me.radioLevel2.BackColor = System.Drawing.Color.Transparent
        Me.radioLevel2.Location = New System.Drawing.Point(15, 29)
        Me.radioLevel2.Name = "radioLevel2"
        Me.radioLevel2.Size = New System.Drawing.Size(60, 17)
        Me.radioLevel2.TabIndex = 1
        Me.radioLevel2.TabStop = True
        Me.radioLevel2.Text = "Level 2"
        Me.ToolTip1.SetToolTip(Me.radioLevel2, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers.")
        Me.radioLevel2.UseVisualStyleBackColor = False
        '
        'radioLevel1
        '
        Me.radioLevel1.AutoSize = True
        Me.radioLevel1.BackColor = System.Drawing.Color.Transparent
        Me.radioLevel1.Checked = True
        Me.radioLevel1.Location = New System.Drawing.Point(15, 8)
        Me.radioLevel1.Name = "radioLevel1"
        Me.radioLevel1.Size = New System.Drawing.Size(60, 17)
        Me.radioLevel1.TabIndex = 0
        Me.radioLevel1.TabStop = True
        Me.radioLevel1.Text = "Level 1"
        Me.ToolTip1.SetToolTip(Me.radioLevel1, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers.")
        Me.radioLevel1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(336, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Max. :"
        Me.ToolTip1.SetToolTip(Me.Label2, "The number ranges change depending " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the difficulty level select" & _
        "ed at left.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(336, 145)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Min. :"
        Me.ToolTip1.SetToolTip(Me.Label1, "The number ranges change depending " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the difficulty level select" & _
        "ed at left.")
        '
        'labelMaxAns
        '
        Me.labelMaxAns.AutoSize = True
        Me.labelMaxAns.BackColor = System.Drawing.Color.Transparent
        Me.labelMaxAns.Location = New System.Drawing.Point(377, 172)
        Me.labelMaxAns.MinimumSize = New System.Drawing.Size(50, 13)
        Me.labelMaxAns.Name = "labelMaxAns"
        Me.labelMaxAns.Size = New System.Drawing.Size(50, 13)
        Me.labelMaxAns.TabIndex = 7
        Me.labelMaxAns.Text = "Max."
        Me.labelMaxAns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.labelMaxAns, "The number ranges change depending " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the difficulty level select" & _
        "ed at left.")
        '
        'labelMinAns
        '
        Me.labelMinAns.AutoSize = True
        Me.labelMinAns.BackColor = System.Drawing.Color.Transparent
        Me.labelMinAns.Location = New System.Drawing.Point(377, 145)
        Me.labelMinAns.MinimumSize = New System.Drawing.Size(50, 13)
        Me.labelMinAns.Name = "labelMinAns"
        Me.labelMinAns.Size = New System.Drawing.Size(50, 13)
        Me.labelMinAns.TabIndex = 6
        Me.labelMinAns.Text = "Min."
        Me.labelMinAns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.labelMinAns, "The number ranges change depending " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "on the difficulty level select" & _
        "ed at left.")
        '
        'optionManual
        '
        Me.optionManual.AutoSize = True
        Me.optionManual.BackColor = System.Drawing.Color.Transparent
        Me.optionManual.Location = New System.Drawing.Point(9, 29)
        Me.optionManual.Name = "optionManual"
        Me.optionManual.Size = New System.Drawing.Size(126, 17)
        Me.optionManual.TabIndex = 2
        Me.optionManual.TabStop = True
        Me.optionManual.Text = "Beat My Score Game"
        Me.ToolTip1.SetToolTip(Me.optionManual, "Practice with Flash Cards, play a")
        Me.optionManual.UseVisualStyleBackColor = False
        '
        'optionTest
        '
        Me.optionTest.AutoSize = True
        Me.optionTest.BackColor = System.Drawing.Color.Transparent
        Me.optionTest.Location = New System.Drawing.Point(9, 53)
        Me.optionTest.Name = "optionTest"
        Me.optionTest.Size = New System.Drawing.Size(83, 17)
        Me.optionTest.TabIndex = 1
        Me.optionTest.TabStop = True
        Me.optionTest.Text = "Take a Test"
        Me.ToolTip1.SetToolTip(Me.optionTest, "Practice with Flash Cards, play a")
        Me.optionTest.UseVisualStyleBackColor = False
        '
        'optionFlash
        '
        Me.optionFlash.AutoSize = True
        Me.optionFlash.BackColor = System.Drawing.Color.Transparent
        Me.optionFlash.Checked = True
        Me.optionFlash.Location = New System.Drawing.Point(9, 6)
        Me.optionFlash.Name = "optionFlash"
        Me.optionFlash.Size = New System.Drawing.Size(144, 17)
        Me.optionFlash.TabIndex = 0
        Me.optionFlash.TabStop = True
        Me.optionFlash.Text = "Practice with Flash Cards"
        Me.ToolTip1.SetToolTip(Me.optionFlash, "Practice with Flash Cards, play a")
        Me.optionFlash.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(702, 367)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 52
        Me.Button2.Text = "Reports"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilesToolStripMenuItem, Me.GoToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(689, 24)
        Me.MenuStrip1.TabIndex = 53
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FilesToolStripMenuItem
        '
        Me.FilesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FilesToolStripMenuItem.Name = "FilesToolStripMenuItem"
        Me.FilesToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.FilesToolStripMenuItem.Text = "Files"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'GoToolStripMenuItem
        '
        Me.GoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserLoginToolStripMenuItem, Me.ReportsToolStripMenuItem1, Me.TopScoresToolStripMenuItem})
        Me.GoToolStripMenuItem.Name = "GoToolStripMenuItem"
        Me.GoToolStripMenuItem.Size = New System.Drawing.Size(34, 20)
        Me.GoToolStripMenuItem.Text = "Go"
        '
        'UserLoginToolStripMenuItem
        '
        Me.UserLoginToolStripMenuItem.Name = "UserLoginToolStripMenuItem"
        Me.UserLoginToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.UserLoginToolStripMenuItem.Text = "User Login"
        '
        'ReportsToolStripMenuItem1
        '
        Me.ReportsToolStripMenuItem1.Name = "ReportsToolStripMenuItem1"
        Me.ReportsToolStripMenuItem1.Size = New System.Drawing.Size(132, 22)
        Me.ReportsToolStripMenuItem1.Text = "Reports"
        '
        'TopScoresToolStripMenuItem
        '
        Me.TopScoresToolStripMenuItem.Name = "TopScoresToolStripMenuItem"
        Me.TopScoresToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.TopScoresToolStripMenuItem.Text = "Top Scores"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedOptionsToolStripMenuItem, Me.ThemesToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'AdvancedOptionsToolStripMenuItem
        '
        Me.AdvancedOptionsToolStripMenuItem.Name = "AdvancedOptionsToolStripMenuItem"
        Me.AdvancedOptionsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AdvancedOptionsToolStripMenuItem.Text = "Options"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.ThemesToolStripMenuItem.Text = "Themes"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.RegistrationToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(137, 22)
        Me.HelpToolStripMenuItem1.Text = "Online Help"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.optionFlash)
        Me.Panel1.Controls.Add(Me.optionTest)
        Me.Panel1.Controls.Add(Me.optionManual)
        Me.Panel1.Location = New System.Drawing.Point(363, 275)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(163, 79)
        Me.Panel1.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.Panel1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.radioLevel1)
        Me.Panel2.Controls.Add(Me.radioLevel6)
        Me.Panel2.Controls.Add(Me.radioLevel2)
        Me.Panel2.Controls.Add(Me.radioLevel5)
        Me.Panel2.Controls.Add(Me.radioLevel3)
        Me.Panel2.Controls.Add(Me.radioLevel4)
        Me.Panel2.Controls.Add(Me.cbAllowNegs)
        Me.Panel2.Location = New System.Drawing.Point(86, 88)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(167, 106)
        Me.Panel2.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.Panel2, "Select a difficulty level to change the " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "range of possible answers")
        '
        'cbAllowNegs
        '
        Me.cbAllowNegs.AutoSize = True
        Me.cbAllowNegs.BackColor = System.Drawing.Color.Transparent
        Me.cbAllowNegs.Location = New System.Drawing.Point(15, 84)
        Me.cbAllowNegs.Name = "cbAllowNegs"
        Me.cbAllowNegs.Size = New System.Drawing.Size(114, 17)
        Me.cbAllowNegs.TabIndex = 57
        Me.cbAllowNegs.Text = "Allow Negative #'s"
        Me.cbAllowNegs.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripSeparator3, Me.ToolStripButton3, Me.ToolStripButton8, Me.ToolStripSeparator1, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.ToolStripButton5, Me.ToolStripLabel3, Me.ToolStripButton4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(689, 25)
        Me.ToolStrip1.TabIndex = 55
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.userAccounts
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Login"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Image = My.Resources.Resources.Control_DataGrid
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(67, 22)
        Me.ToolStripButton3.Text = "Reports"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = My.Resources.Resources.Control_DataGrid
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(85, 22)
        Me.ToolStripButton8.Text = "Top Scores"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButton6.Text = "Themes"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = My.Resources.Resources.Control_Checkbox
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(69, 22)
        Me.ToolStripButton7.Text = "Options"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel1.Text = "  "
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.genericInternet
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Website"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(13, 22)
        Me.ToolStripLabel3.Text = "  "
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.Help
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Help"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(549, 158)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 47)
        Me.Label3.TabIndex = 58
        '
        'startupForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.startup_screen_9
        Me.ClientSize = New System.Drawing.Size(689, 399)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.chkboxDivision)
        Me.Controls.Add(Me.chkboxAddition)
        Me.Controls.Add(Me.chkboxSubstraction)
        Me.Controls.Add(Me.chkboxMultiply)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.labelMinAns)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.labelMaxAns)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.buttonStart)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(705, 435)
        Me.MinimumSize = New System.Drawing.Size(705, 435)
        Me.Name = "startupForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "draraFen bootCamp Quick Start"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents buttonStart As System.Windows.Forms.Button
    Friend WithEvents radioLevel3 As System.Windows.Forms.RadioButton
    Friend WithEvents radioLevel2 As System.Windows.Forms.RadioButton
    Friend WithEvents radioLevel1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioLevel5 As System.Windows.Forms.RadioButton
    Friend WithEvents radioLevel4 As System.Windows.Forms.RadioButton
    Friend WithEvents optionTest As System.Windows.Forms.RadioButton
    Friend WithEvents optionFlash As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents optionManual As System.Windows.Forms.RadioButton
    Friend WithEvents chkboxDivision As System.Windows.Forms.CheckBox
    Friend WithEvents chkboxAddition As System.Windows.Forms.CheckBox
    Friend WithEvents chkboxSubstraction As System.Windows.Forms.CheckBox
    Friend WithEvents chkboxMultiply As System.Windows.Forms.CheckBox
    Friend WithEvents labelMaxAns As System.Windows.Forms.Label
    Friend WithEvents labelMinAns As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdvancedOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserLoginToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents radioLevel6 As System.Windows.Forms.RadioButton
    Friend WithEvents TopScoresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cbAllowNegs As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
