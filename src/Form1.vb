Public Class Form1

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Form29.ShowDialog()
    End Sub

End Class
