''' <summary>
''' Second wizard step: Next stays disabled until both checkboxes are ticked, and clicking it
''' records the PATH choice in addToPATH before opening Form3. The two labels open the PATH
''' instructions, and the link opens the Python download page.
''' </summary>
Public Class Form2
    Private Sub backBtn_Click(sender As Object, e As EventArgs)
        Form1.Show()
    End Sub

    Private Sub isPythonInstalled_CheckedChanged(sender As Object, e As EventArgs) Handles isPythonInstalled.CheckedChanged
        ' Both checkbox handlers apply the same rule, so either box being cleared disables Next at
        ' once.
        If isPythonInstalled.Checked And isPythonPATH.Checked Then
            nextBtn.Enabled = True
        Else
            nextBtn.Enabled = False
        End If
    End Sub

    Private Sub isPythonPATH_CheckedChanged(sender As Object, e As EventArgs) Handles isPythonPATH.CheckedChanged
        If isPythonInstalled.Checked And isPythonPATH.Checked Then
            nextBtn.Enabled = True
        Else
            nextBtn.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Passing a web address to Process.Start opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.python.org/downloads/windows/")
    End Sub

    Private Sub nextBtn_Click(sender As Object, e As EventArgs) Handles nextBtn.Click
        If isPythonPATH.Checked Then
            addToPATH = True
        Else
            addToPATH = False
        End If
        Form3.Show()
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' Label7 and Label8 both open this same instructions form.
        PATH_Instructions.Show()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        PATH_Instructions.Show()
    End Sub
End Class
