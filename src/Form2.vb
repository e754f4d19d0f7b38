Public Class Form2

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Form2 stays open: it is the main form, and closing it ends the program.
        Form1.Show()

    End Sub
End Class
