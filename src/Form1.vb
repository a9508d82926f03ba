''' <summary>
''' Clicking Next shows the default Form2 instance; this page stays open.
''' </summary>
Public Class Form1
    Private Sub nextBtn_Click(sender As Object, e As EventArgs) Handles nextBtn.Click
        Form2.Show()
    End Sub
End Class
