''' <summary>
''' Installs the program: clicking install creates an RB_Chat folder under installLocation, copies
''' the Files folder from the current directory into it, starts a dependency batch script, and then
''' enables Next. The install button is enabled only while the terms box is checked and Next is
''' still disabled, so the install runs once.
''' </summary>
Public Class Form4
    Private Sub installBtn_Click(sender As Object, e As EventArgs) Handles installBtn.Click
        installBtn.Enabled = False

        Dim installDirectory As String = ""
        Dim currentDirectory As String = My.Computer.FileSystem.CurrentDirectory

        ' For example, an installLocation of C:\Apps gives C:\Apps\RB_Chat.
        installDirectory = installLocation + "\" + "RB_Chat"

        'Create Install Directory
        My.Computer.FileSystem.CreateDirectory(installDirectory)

        'Copy project folder to install folder
        My.Computer.FileSystem.CopyDirectory(currentDirectory + "\" + "Files", installDirectory, True)

        progressBar.Value = 75

        'Install dependencies
        Process.Start("Files\scripts\pygameInstall.bat")

        ' Process.Start returns without waiting for the script, so 100 marks its launch, not its
        ' completion.
        progressBar.Value = 100

        nextBtn.Enabled = True

    End Sub

    Private Sub nextBtn_Click(sender As Object, e As EventArgs) Handles nextBtn.Click
        Form6.Show()
    End Sub

    Private Sub backBtn_Click(sender As Object, e As EventArgs)
        Form3.Show()
    End Sub

    Private Sub termsAgree_CheckedChanged(sender As Object, e As EventArgs) Handles termsAgree.CheckedChanged
        If termsAgree.Checked = True And nextBtn.Enabled = False Then
            installBtn.Enabled = True
        Else
            installBtn.Enabled = False
        End If
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        PATH_Instructions.Show()
    End Sub
End Class
