<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.nextBtn = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.installPath = New System.Windows.Forms.TextBox()
        Me.browseFilesBtn = New System.Windows.Forms.Button()
        Me.selectInstallFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Bahnschrift", 30.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(20, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(185, 72)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Setup"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label3.Location = New System.Drawing.Point(26, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(506, 36)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Where should RB_Chat be installed?"
        '
        'installPath
        '
        Me.installPath.Location = New System.Drawing.Point(32, 256)
        Me.installPath.Name = "installPath"
        Me.installPath.Size = New System.Drawing.Size(785, 26)
        Me.installPath.TabIndex = 11
        '
        'browseFilesBtn
        '
        Me.browseFilesBtn.Location = New System.Drawing.Point(707, 288)
        Me.browseFilesBtn.Name = "browseFilesBtn"
        Me.browseFilesBtn.Size = New System.Drawing.Size(110, 36)
        Me.browseFilesBtn.TabIndex = 12
        Me.browseFilesBtn.Text = "Browse..."
        Me.browseFilesBtn.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1178, 844)
        Me.Controls.Add(Me.browseFilesBtn)
        Me.Controls.Add(Me.installPath)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nextBtn)
        Me.Name = "Form3"
        Me.Text = "RB_Chat  |  Installer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents nextBtn As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents installPath As TextBox
    Friend WithEvents browseFilesBtn As Button
    Friend WithEvents selectInstallFolder As FolderBrowserDialog
End Class
