''' <summary>
''' Closes this form as soon as the user clicks MetroButton1.
''' </summary>
Public Class Lizenz___MetroSuite_2

    Private Sub MetroButton1_Click(sender As Object, e As EventArgs) Handles MetroButton1.Click
        Me.Close()
    End Sub
End Class
