<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.Welcome = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.welcometext = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Setup = New System.Windows.Forms.TabPage
        Me.NoTS = New System.Windows.Forms.CheckBox
        Me.accept = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tsbrowser = New System.Windows.Forms.Button
        Me.bc2browser = New System.Windows.Forms.Button
        Me.documentsbrowser = New System.Windows.Forms.Button
        Me.OSVersion = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TeamSpeakDir = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.terms = New System.Windows.Forms.Label
        Me.Welcometext3 = New System.Windows.Forms.Label
        Me.welcometext2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BC2DocumentsDir = New System.Windows.Forms.TextBox
        Me.BC2Dir = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.done = New System.Windows.Forms.Button
        Me.FolderBrowse = New System.Windows.Forms.FolderBrowserDialog
        Me.TabControl1.SuspendLayout()
        Me.Welcome.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setup.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Welcome)
        Me.TabControl1.Controls.Add(Me.Setup)
        Me.TabControl1.Location = New System.Drawing.Point(13, 13)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(841, 399)
        Me.TabControl1.TabIndex = 0
        '
        'Welcome
        '
        Me.Welcome.Controls.Add(Me.GroupBox2)
        Me.Welcome.Controls.Add(Me.PictureBox1)
        Me.Welcome.Location = New System.Drawing.Point(4, 22)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Padding = New System.Windows.Forms.Padding(3)
        Me.Welcome.Size = New System.Drawing.Size(833, 373)
        Me.Welcome.TabIndex = 0
        Me.Welcome.Text = "Welcome"
        Me.Welcome.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.welcometext)
        Me.GroupBox2.Location = New System.Drawing.Point(477, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(350, 331)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Welcome"
        '
        'welcometext
        '
        Me.welcometext.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.welcometext.Location = New System.Drawing.Point(6, 16)
        Me.welcometext.Name = "welcometext"
        Me.welcometext.Size = New System.Drawing.Size(338, 146)
        Me.welcometext.TabIndex = 2
        Me.welcometext.Text = resources.GetString("welcometext.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(466, 360)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Setup
        '
        Me.Setup.Controls.Add(Me.NoTS)
        Me.Setup.Controls.Add(Me.accept)
        Me.Setup.Controls.Add(Me.GroupBox1)
        Me.Setup.Controls.Add(Me.PictureBox2)
        Me.Setup.Controls.Add(Me.done)
        Me.Setup.Location = New System.Drawing.Point(4, 22)
        Me.Setup.Name = "Setup"
        Me.Setup.Size = New System.Drawing.Size(833, 373)
        Me.Setup.TabIndex = 1
        Me.Setup.Text = "Setup"
        Me.Setup.UseVisualStyleBackColor = True
        '
        'NoTS
        '
        Me.NoTS.AutoSize = True
        Me.NoTS.Location = New System.Drawing.Point(352, 351)
        Me.NoTS.Name = "NoTS"
        Me.NoTS.Size = New System.Drawing.Size(216, 17)
        Me.NoTS.TabIndex = 79
        Me.NoTS.Text = "Click here if you dont have TeamSpeak."
        Me.NoTS.UseVisualStyleBackColor = True
        '
        'accept
        '
        Me.accept.AutoSize = True
        Me.accept.Location = New System.Drawing.Point(592, 353)
        Me.accept.Name = "accept"
        Me.accept.Size = New System.Drawing.Size(66, 17)
        Me.accept.TabIndex = 10
        Me.accept.Text = "I Accept"
        Me.accept.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tsbrowser)
        Me.GroupBox1.Controls.Add(Me.bc2browser)
        Me.GroupBox1.Controls.Add(Me.documentsbrowser)
        Me.GroupBox1.Controls.Add(Me.OSVersion)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TeamSpeakDir)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.terms)
        Me.GroupBox1.Controls.Add(Me.Welcometext3)
        Me.GroupBox1.Controls.Add(Me.welcometext2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.BC2DocumentsDir)
        Me.GroupBox1.Controls.Add(Me.BC2Dir)
        Me.GroupBox1.Location = New System.Drawing.Point(352, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(478, 337)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Setup"
        '
        'tsbrowser
        '
        Me.tsbrowser.Location = New System.Drawing.Point(403, 167)
        Me.tsbrowser.Name = "tsbrowser"
        Me.tsbrowser.Size = New System.Drawing.Size(75, 20)
        Me.tsbrowser.TabIndex = 84
        Me.tsbrowser.Text = "Browse"
        Me.tsbrowser.UseVisualStyleBackColor = True
        '
        'bc2browser
        '
        Me.bc2browser.Location = New System.Drawing.Point(403, 128)
        Me.bc2browser.Name = "bc2browser"
        Me.bc2browser.Size = New System.Drawing.Size(75, 20)
        Me.bc2browser.TabIndex = 83
        Me.bc2browser.Text = "Browse"
        Me.bc2browser.UseVisualStyleBackColor = True
        '
        'documentsbrowser
        '
        Me.documentsbrowser.Location = New System.Drawing.Point(403, 89)
        Me.documentsbrowser.Name = "documentsbrowser"
        Me.documentsbrowser.Size = New System.Drawing.Size(75, 20)
        Me.documentsbrowser.TabIndex = 82
        Me.documentsbrowser.Text = "Browse"
        Me.documentsbrowser.UseVisualStyleBackColor = True
        '
        'OSVersion
        '
        Me.OSVersion.AutoSize = True
        Me.OSVersion.Location = New System.Drawing.Point(283, 314)
        Me.OSVersion.Name = "OSVersion"
        Me.OSVersion.Size = New System.Drawing.Size(189, 17)
        Me.OSVersion.TabIndex = 81
        Me.OSVersion.Text = "Click here if your running 64bit OS."
        Me.OSVersion.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(207, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(265, 13)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "Please put a backslash ""\"" on the end of the directory."
        '
        'TeamSpeakDir
        '
        Me.TeamSpeakDir.Location = New System.Drawing.Point(3, 167)
        Me.TeamSpeakDir.Name = "TeamSpeakDir"
        Me.TeamSpeakDir.Size = New System.Drawing.Size(399, 20)
        Me.TeamSpeakDir.TabIndex = 77
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(3, 151)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(399, 13)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "Please enter the location of your Teamspeak. If the following location is not cor" & _
            "rect."
        '
        'terms
        '
        Me.terms.AutoSize = True
        Me.terms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.terms.Location = New System.Drawing.Point(6, 193)
        Me.terms.Name = "terms"
        Me.terms.Size = New System.Drawing.Size(165, 20)
        Me.terms.TabIndex = 10
        Me.terms.Text = "Terms And Conditions"
        '
        'Welcometext3
        '
        Me.Welcometext3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Welcometext3.Location = New System.Drawing.Point(6, 283)
        Me.Welcometext3.Name = "Welcometext3"
        Me.Welcometext3.Size = New System.Drawing.Size(334, 47)
        Me.Welcometext3.TabIndex = 9
        Me.Welcometext3.Text = "Please make a backup of your saved game data."
        '
        'welcometext2
        '
        Me.welcometext2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.welcometext2.Location = New System.Drawing.Point(6, 222)
        Me.welcometext2.Name = "welcometext2"
        Me.welcometext2.Size = New System.Drawing.Size(338, 65)
        Me.welcometext2.TabIndex = 8
        Me.welcometext2.Text = "Using this program is at your own risk if any damage is caused to BC2 we will not " & _
            "take responsibility."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(478, 32)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Please enter the location of your Bad Company 2 Folder in your documents. If the " & _
            "following location is not correct."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(0, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(418, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Please enter the location of your Bad Company 2. If the following location is not" & _
            " correct."
        '
        'BC2DocumentsDir
        '
        Me.BC2DocumentsDir.Location = New System.Drawing.Point(3, 89)
        Me.BC2DocumentsDir.Name = "BC2DocumentsDir"
        Me.BC2DocumentsDir.Size = New System.Drawing.Size(399, 20)
        Me.BC2DocumentsDir.TabIndex = 5
        '
        'BC2Dir
        '
        Me.BC2Dir.Location = New System.Drawing.Point(3, 128)
        Me.BC2Dir.Name = "BC2Dir"
        Me.BC2Dir.Size = New System.Drawing.Size(399, 20)
        Me.BC2Dir.TabIndex = 4
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(4, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(342, 366)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'done
        '
        Me.done.Location = New System.Drawing.Point(675, 347)
        Me.done.Name = "done"
        Me.done.Size = New System.Drawing.Size(155, 23)
        Me.done.TabIndex = 4
        Me.done.Text = "Done"
        Me.done.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(866, 424)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.Text = "Ai1 - 1.3.1"
        Me.TabControl1.ResumeLayout(False)
        Me.Welcome.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setup.ResumeLayout(False)
        Me.Setup.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Welcome As System.Windows.Forms.TabPage
    Friend WithEvents Setup As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents done As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BC2DocumentsDir As System.Windows.Forms.TextBox
    Friend WithEvents BC2Dir As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents welcometext As System.Windows.Forms.Label
    Friend WithEvents accept As System.Windows.Forms.CheckBox
    Friend WithEvents Welcometext3 As System.Windows.Forms.Label
    Friend WithEvents welcometext2 As System.Windows.Forms.Label
    Friend WithEvents terms As System.Windows.Forms.Label
    Friend WithEvents TeamSpeakDir As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NoTS As System.Windows.Forms.CheckBox
    Friend WithEvents OSVersion As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowse As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents documentsbrowser As System.Windows.Forms.Button
    Friend WithEvents tsbrowser As System.Windows.Forms.Button
    Friend WithEvents bc2browser As System.Windows.Forms.Button
End Class
