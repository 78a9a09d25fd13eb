Public Class Form7
    ''' <summary>
    ''' Adds the typed course name to Form6's course list and selects it; nothing is written to
    ''' the database until Form6 saves a course with it.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim ders_adi As String = Trim(TextBox1.Text)
        ' dersler.ders_adi holds at most 39 characters.
        If Len(ders_adi) > 39 Then ders_adi = Trim(ders_adi.Substring(0, 39))
        If Len(ders_adi) = 0 Then
            MsgBox("          Ders Adi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        If Form6.Ders_Adi_Varmi(ders_adi) = True Then
            MsgBox("          " & ders_adi & " Dersi Listede Zaten Var.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        Form6.ComboBox1.Items.Add(ders_adi)
        Form6.ComboBox1.SelectedIndex = Form6.ComboBox1.Items.Count - 1
        TextBox1.Clear()
        Me.Close()
    End Sub
End Class
