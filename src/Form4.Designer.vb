<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nextBtn = New System.Windows.Forms.Button()
        Me.progressBar = New System.Windows.Forms.ProgressBar()
        Me.installBtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.termsAgree = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Bahnschrift", 30.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(20, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 72)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Install"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Bahnschrift", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(797, 115)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "RB_Chat Installer"
        '
        'nextBtn
        '
        Me.nextBtn.Enabled = False
        Me.nextBtn.Location = New System.Drawing.Point(1056, 799)
        Me.nextBtn.Name = "nextBtn"
        Me.nextBtn.Size = New System.Drawing.Size(110, 35)
        Me.nextBtn.TabIndex = 6
        Me.nextBtn.Text = "Next"
        Me.nextBtn.UseVisualStyleBackColor = True
        '
        'progressBar
        '
        Me.progressBar.ForeColor = System.Drawing.Color.LimeGreen
        Me.progressBar.Location = New System.Drawing.Point(12, 324)
        Me.progressBar.Name = "progressBar"
        Me.progressBar.Size = New System.Drawing.Size(1154, 53)
        Me.progressBar.TabIndex = 10
        '
        'installBtn
        '
        Me.installBtn.Enabled = False
        Me.installBtn.Location = New System.Drawing.Point(940, 799)
        Me.installBtn.Name = "installBtn"
        Me.installBtn.Size = New System.Drawing.Size(110, 35)
        Me.installBtn.TabIndex = 11
        Me.installBtn.Text = "Install"
        Me.installBtn.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 542)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(381, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "By Selecting 'Install' you agree to the following terms:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 576)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(653, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "1. Install at your own risk.  I cannot be held liable for any potential damage t" &
    "o your computer."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 606)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(663, 40)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "2. You agree to install 'Pygame' (a requirement for this software).  I own no rig" &
    "hts to pygame.  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    For more information, visit the pygame website (pygam" &
    "e.org)."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 657)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(785, 40)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'termsAgree
        '
        Me.termsAgree.AutoSize = True
        Me.termsAgree.Location = New System.Drawing.Point(12, 799)
        Me.termsAgree.Name = "termsAgree"
        Me.termsAgree.Size = New System.Drawing.Size(174, 24)
        Me.termsAgree.TabIndex = 16
        Me.termsAgree.Text = "I agree to the terms"
        Me.termsAgree.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 711)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(558, 20)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "4. You confirm that python has been added to the PATH environment variable."
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(572, 711)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(186, 20)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Click here for instructions"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 745)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(723, 40)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "5. You confirm that python 'pip' is enabled.  (This is enabled by default if 'Ins" &
    "tall Now' is selected during" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    python installati" &
    "on)"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1178, 844)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.termsAgree)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.installBtn)
        Me.Controls.Add(Me.progressBar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nextBtn)
        Me.Name = "Form4"
        Me.Text = "RB_Chat  |  Installer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents nextBtn As Button
    Friend WithEvents progressBar As ProgressBar
    Friend WithEvents installBtn As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents termsAgree As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
End Class
