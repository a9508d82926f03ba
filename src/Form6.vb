''' <summary>
''' Clicking Next ends the whole application at once.
''' </summary>
Public Class Form6
    Private Sub nextBtn_Click(sender As Object, e As EventArgs) Handles nextBtn.Click
        End
    End Sub
End Class
