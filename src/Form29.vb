''' <summary>
''' Clicking Label2 hands a fixed web address to the shell, silently ignoring any failure to open
''' it.
''' </summary>
Public Class Form29

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click

        Dim url As String
        url = "https://www.evrivex.example/"
        Try
            System.Diagnostics.Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub

End Class
