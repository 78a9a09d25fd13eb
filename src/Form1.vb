' The main menu. Each screen is disposed when its dialog closes (if it has not disposed itself),
' so that the next click opens it anew.
Public Class Form1

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Form2 here is the form's default instance. The Using block disposes it even if
        ' ShowDialog throws, and disposing a form that has already disposed itself does nothing
        ' further.
        Using ekran As Form = Form2
            ' ShowDialog is modal, so the menu waits in this handler until the screen closes. Only
            ' then does End Using run.
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form14 writes into Form3.DataGridView1 through the default instance, which is this same
        ' object while this dialog is open. Once End Using disposes it, any copied times that
        ' Form3's Button1 has not saved are lost.
        Using ekran As Form = Form3
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Using ekran As Form = Form4
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Using ekran As Form = Form6
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Using ekran As Form = Form10
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Using ekran As Form = Form12
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Using ekran As Form = Form13
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Using ekran As Form = Form15
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Form19 keeps fields such as transfer_sayisi and BirGruptakiOgrsinir on its instance.
        ' Disposing it here means the next click builds a new instance, whose Load reads the data
        ' again and recalculates the group limit.
        Using ekran As Form = Form19
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Using ekran As Form = Form20
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Using ekran As Form = Form23
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Using ekran As Form = Form24
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Using ekran As Form = Form25
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Using ekran As Form = Form26
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Using ekran As Form = Form27
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Using ekran As Form = Form28
            ekran.ShowDialog()
        End Using
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' Like every handler here, nothing reads the screen after ShowDialog returns, so the
        ' dialog result is ignored. A new menu entry needs only a button and a handler of this
        ' same shape.
        Using ekran As Form = Form29
            ekran.ShowDialog()
        End Using
    End Sub

End Class
