''' <summary>
''' The start form. Its button opens the first level; Level1 hides this form when its round ends
''' or its time is up.
''' </summary>
Public Class Main
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Level1.Show()
    End Sub
End Class
