Public Class Form14

    ''' <summary>
    ''' Copies the start and end times of the day chosen in ComboBox1 (its column in Form3's grid)
    ''' into the column of each ticked day, then closes. Form3's Button1 saves them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim gunler() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7}
        Dim kaynak As Integer = ComboBox1.SelectedIndex

        For gun = 0 To 6
            If gunler(gun).Checked Then
                For satir = 0 To Form3.DataGridView1.Rows.Count - 1
                    Form3.DataGridView1.Rows(satir).Cells(gun).Value = Form3.DataGridView1.Rows(satir).Cells(kaynak).Value
                Next
            End If
        Next

        Me.Close()

    End Sub

End Class
