''' <summary>
''' Third wizard step: the user picks an install folder by typing or browsing, and Next copies that
''' path into installLocation before opening Form4.
''' </summary>
Public Class Form3
    Private Sub backBtn_Click(sender As Object, e As EventArgs)
        Form2.Show()
    End Sub

    Private Sub nextBtn_Click(sender As Object, e As EventArgs) Handles nextBtn.Click
        ' The text box is read again here, so any edits typed after browsing take effect.
        installLocation = installPath.Text
        Form4.Show()
    End Sub

    Private Sub browseFilesBtn_Click(sender As Object, e As EventArgs) Handles browseFilesBtn.Click
        With selectInstallFolder
            ' The dialog starts at this fixed folder every time, not at the last choice.
            .SelectedPath = "C:\Desktop"
            Dim result As DialogResult = .ShowDialog()
            ' Cancel leaves both installLocation and the text box as they were.
            If result = Windows.Forms.DialogResult.OK Then
                installLocation = .SelectedPath
                ' Setting the text raises TextChanged, which enables Next.
                installPath.Text = installLocation
            End If
        End With

    End Sub

    Private Sub installPath_TextChanged(sender As Object, e As EventArgs) Handles installPath.TextChanged
        ' Only emptiness is checked, so a path of spaces still enables Next.
        If installPath.Text <> "" Then
            nextBtn.Enabled = True
        Else
            nextBtn.Enabled = False
        End If
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
