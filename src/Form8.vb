Public Class Form8
    ''' <summary>
    ''' Adds the typed teacher name to Form6's teacher list and selects it; nothing is written to
    ''' the database until Form6 saves a course with it.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim ogretmen As String = Trim(TextBox1.Text)
        ' ogretmenler.adi_soyadi holds at most 49 characters.
        If Len(ogretmen) > 49 Then ogretmen = Trim(ogretmen.Substring(0, 49))
        If Len(ogretmen) = 0 Then
            MsgBox("          Ogretmen Adi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        If Form6.ComboBox2.Items.Contains(ogretmen) Then
            MsgBox("          " & ogretmen & " Adli Ogretmen Listede Zaten Var.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        Form6.ComboBox2.Items.Add(ogretmen)
        Form6.ComboBox2.SelectedIndex = Form6.ComboBox2.Items.Count - 1
        TextBox1.Clear()
        Me.Close()
    End Sub
End Class
