''' <summary>
''' Closes this window when Button1 is clicked, with no other handling.
''' </summary>
Public Class About

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
