<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form2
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
        Me.nextBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.isPythonInstalled = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.isPythonPATH = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'nextBtn
        '
        Me.nextBtn.Enabled = False
        Me.nextBtn.Location = New System.Drawing.Point(1056, 797)
        Me.nextBtn.Name = "nextBtn"
        Me.nextBtn.Size = New System.Drawing.Size(110, 35)
        Me.nextBtn.TabIndex = 2
        Me.nextBtn.Text = "Next"
        Me.nextBtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Bahnschrift", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(797, 115)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "RB_Chat Installer"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Bahnschrift", 30.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Green
        Me.Label2.Location = New System.Drawing.Point(20, 124)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(388, 72)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Python Setup"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label3.Location = New System.Drawing.Point(26, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(653, 36)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Is Python 3.8 or later installed on this computer?"
        '
        'isPythonInstalled
        '
        Me.isPythonInstalled.AutoSize = True
        Me.isPythonInstalled.Location = New System.Drawing.Point(833, 239)
        Me.isPythonInstalled.Name = "isPythonInstalled"
        Me.isPythonInstalled.Size = New System.Drawing.Size(22, 21)
        Me.isPythonInstalled.TabIndex = 7
        Me.isPythonInstalled.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label4.Location = New System.Drawing.Point(26, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(804, 36)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Has Python been added to the PATH environment variable?"
        '
        'isPythonPATH
        '
        Me.isPythonPATH.AutoSize = True
        Me.isPythonPATH.Location = New System.Drawing.Point(833, 318)
        Me.isPythonPATH.Name = "isPythonPATH"
        Me.isPythonPATH.Size = New System.Drawing.Size(22, 21)
        Me.isPythonPATH.TabIndex = 9
        Me.isPythonPATH.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label6.Location = New System.Drawing.Point(26, 641)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(690, 36)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Note: Python must be installed to use this software."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.LinkLabel1.Location = New System.Drawing.Point(26, 689)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(235, 36)
        Me.LinkLabel1.TabIndex = 12
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Get Python Here"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(458, 340)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(351, 36)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Click here for instructions"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label5.Location = New System.Drawing.Point(302, 700)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(348, 25)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "(When installing, add Python to PATH)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(656, 700)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(229, 25)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Click here for instructions"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1178, 844)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.isPythonPATH)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.isPythonInstalled)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nextBtn)
        Me.Name = "Form2"
        Me.Text = "RB_Chat  |  Installer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents nextBtn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents isPythonInstalled As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents isPythonPATH As CheckBox
    Friend WithEvents Label6 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label7 As Label
End Class
