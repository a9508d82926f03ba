''' <summary>
''' Instruction window opened from the instruction labels on Form2 and Form4; layout only.
''' </summary>
Public Class PATH_Instructions
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
