''' <summary>
''' Lists students from the loaded class and student tables in an unbound grid with a check column,
''' and lets the user add, delete or open students. Load and Button11 both rebuild DataGridView5
''' from the bound OgrencilerDataGridView after sorting it. Label7's text is the shared count of
''' checked rows: the click handler, Button1, Button2 and Button11 keep it in step with the check
''' column. Hidden column 4 carries each student's key, which insertion, deletion and the Form5
''' hand-off rely on. Double-clicking a row fills Form5's labels and shows it as a dialog.
''' </summary>
Public Class Form4


    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SiniflarTableAdapter.Fill(Me.Veriler_belnodorDataSet.siniflar)
        Me.OgrencilerTableAdapter.Fill(Me.Veriler_belnodorDataSet.ogrenciler)

        ' Sorting the bound grid first makes the copy loop below add rows in ascending column 3
        ' order.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

        ' Column 4 receives bound cell 0, the student key. It stays hidden but is read back by
        ' Button3, Button11 and the double-click handler.
        DataGridView5.Columns(4).Visible = False
        ' Every rebuilt row starts unchecked, so the counter restarts at zero along with the rows.
        Label7.Text = "0"
        DataGridView5.Rows.Clear()

        If OgrencilerDataGridView.Rows.Count > 0 Then
            For i = 0 To OgrencilerDataGridView.Rows.Count - 1
                ' Bound cells 3, 4 and 5 fill grid columns 1 to 3, and the key goes last. This
                ' matches the column order Button3 uses when it adds a row by hand.
                DataGridView5.Rows.Add(False, OgrencilerDataGridView.Rows(i).Cells(3).Value, OgrencilerDataGridView.Rows(i).Cells(4).Value, OgrencilerDataGridView.Rows(i).Cells(5).Value, OgrencilerDataGridView.Rows(i).Cells(0).Value)
            Next
        End If
        ExcelBekle.Visible = False
    End Sub

    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick
        ' Val parses the counter text, so an unchecked click turns "2" into "3" and a checked one
        ' turns it into "1".
        Dim sayi As Integer = Val(Label7.Text)
        ' The check state is read from CurrentRow rather than e.RowIndex, and the counter moves by
        ' exactly one per toggle.
        If DataGridView5.CurrentRow.Cells(0).Value = True Then
            DataGridView5.CurrentRow.Cells(0).Value = False
            sayi = sayi - 1
            Label7.Text = sayi
        Else
            DataGridView5.CurrentRow.Cells(0).Value = True
            sayi = sayi + 1
            Label7.Text = sayi
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' On an empty grid nothing changes, and the counter keeps its old text.
        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                DataGridView5.Rows(i).Cells(0).Value = True
            Next
            ' After checking every row, the counter equals the row count.
            Label7.Text = DataGridView5.Rows.Count
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                DataGridView5.Rows(i).Cells(0).Value = False
            Next
            Label7.Text = "0"
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' An empty class list means no class data has been loaded, so the save stops before the
        ' fields are validated.
        If Sinif_adiComboBox.Items.Count = 0 Then
            MsgBox("          Henuz Sisteme Hicbir Ogrenci ve Sinif Kaydi Yapilmamis. Oncelikle, Eba dan Aldiginiz Excel Dosyasini Sisteme Tanitarak Ogrencilerinizi Aliniz. Ardindan Bu Bolume Gelerek Gerekli Bazi Ekleme ve Guncellemeleri Yapabilirsiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If

        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Numarasi Bilgisi Bos Birakilamaz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        If Len(Trim(TextBox2.Text)) = 0 Then
            MsgBox("          Ad Soyad Bilgisi Bos Birakilamaz.", vbOKOnly, "UYARI")
            Exit Sub
        End If

        Dim no_say As Integer = 0
        ' The trimmed number is counted through Numara_Say, and any positive result blocks the
        ' save.
        no_say = OgrencilerTableAdapter.Numara_Say(Trim(TextBox1.Text))
        If no_say > 0 Then
            MsgBox("          " + TextBox1.Text + " Numarasiyla Programda Kayitli Baska Bir Ogrenci Vardir. Lutfen Yeni Ogrencinize Farkli Bir Numara Veriniz.", vbOKOnly, "Numara Kullanimda")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ' Refresh paints the wait panel now, because the database work that follows holds the UI
        ' thread.
        ExcelBekle.Refresh()
        Dim parcalar(2) As String
        Dim kodu As String
        ' For a class text like "9-A", the first two parts ("9", "A") become separate Insert
        ' arguments, and the whole trimmed text is passed as well.
        parcalar = Split(Sinif_adiComboBox.Text, "-")
        ' The year keeps its own digits, while the other parts are padded to widths 2, 2, 2, 2, 2
        ' and 3.
        Dim uniqueId(6) As String
        uniqueId(0) = Now().Year
        uniqueId(1) = Now().Month.ToString("00")
        uniqueId(2) = Now().Day.ToString("00")
        uniqueId(3) = Now().Hour.ToString("00")
        uniqueId(4) = Now().Minute.ToString("00")
        uniqueId(5) = Now().Second.ToString("00")
        uniqueId(6) = Now().Millisecond.ToString("000")
        ' The key is the current time's parts joined as text, with no separators, each part zero-padded.
        kodu = String.Concat(uniqueId)
        ' The new row is added to the grid directly rather than by reloading the table. Its key
        ' goes in column 4 so it can be found after the sort.
        OgrencilerTableAdapter.Insert(kodu, Trim(parcalar(0)), Trim(parcalar(1)), Trim(Sinif_adiComboBox.Text), Trim(TextBox1.Text), Trim(TextBox2.Text), 0)
        DataGridView5.Rows.Add(False, Trim(Sinif_adiComboBox.Text), Trim(TextBox1.Text), Trim(TextBox2.Text), kodu)
        ' Sorting by class moves the new row, which is why its index has to be searched for below.
        DataGridView5.Sort(DataGridView5.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        For i = 0 To DataGridView5.Rows.Count - 1
            ' Picks the row that holds the new student's kodu.
            If DataGridView5.Rows(i).Cells(4).Value = kodu Then
                ' Scrolls to the new row and makes its check cell current.
                DataGridView5.FirstDisplayedScrollingRowIndex = i
                DataGridView5.Rows(i).Cells(0).Selected = True
                DataGridView5.CurrentCell = DataGridView5.Rows(i).Cells(0)
                Exit For
            End If
        Next

        ExcelBekle.Visible = False
        MsgBox("          Ogrenciniz Basariyla Kaydedildi.", vbOKOnly, "Kayit Basarili")
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim sayi As Integer = Val(Label7.Text)
        ' The guard relies on Label7, not on a recount of the check column.
        If sayi = 0 Then
            MsgBox("          Silmek Uzere Hicbir Ogrenci Secmemissiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        ' MsgBox returns the button pressed, which is compared with vbNo.
        Dim secim As Integer = MsgBox("          Secmis Oldugunuz " + Label7.Text + " Ogrenciniz Sistemden Kalici Olarak Silinecektir. Silme Islemini Onayliyor Musunuz?", vbYesNo, "Silme Onayi")
        If secim = vbNo Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim kodu, ders_sinifi As String
        Dim numarasi, adi_soyadi, ogrenci_kodu As String
        ' These single-element arrays are used only through index 0, as plain values.
        Dim dersleri(0) As String
        Dim ogretmenleri(0) As String
        ' Each checked row is processed in turn: its selections are undone first, and then the
        ' student is removed from the student, schedule and conflict tables.
        For i = 0 To DataGridView5.Rows.Count - 1
            If DataGridView5.Rows(i).Cells(0).Value = True Then
                numarasi = DataGridView5.Rows(i).Cells(2).Value
                adi_soyadi = DataGridView5.Rows(i).Cells(3).Value
                ogrenci_kodu = DataGridView5.Rows(i).Cells(4).Value
                ' Ogrenci_Bul fills the secimler table that SecimlerDataGridView shows, so the
                ' inner loop reads that grid's rows for this student.
                SecimlerTableAdapter.Ogrenci_Bul(Veriler_belnodorDataSet.secimler, numarasi, adi_soyadi)

                If SecimlerDataGridView.Rows.Count > 0 Then
                    For j = 0 To SecimlerDataGridView.Rows.Count - 1
                        ' Cell 0 is the selection key, cell 1 the lesson's class, cell 6 the
                        ' lesson and cell 7 the teacher.
                        kodu = SecimlerDataGridView.Rows(j).Cells(0).Value
                        ogretmenleri(0) = SecimlerDataGridView.Rows(j).Cells(7).Value
                        dersleri(0) = SecimlerDataGridView.Rows(j).Cells(6).Value
                        ders_sinifi = SecimlerDataGridView.Rows(j).Cells(1).Value
                        ' Each selection reduces the lesson, teacher and selection counts by 1
                        ' before the selection itself is deleted by its key.
                        DerslerTableAdapter.Ogr_Sayisi_Guncelle(-1, ders_sinifi, dersleri(0), ogretmenleri(0))
                        OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(-1, ogretmenleri(0), dersleri(0))
                        SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(-1, ogretmenleri(0), dersleri(0))
                        SecimlerTableAdapter.Secim_Sil(kodu)
                    Next
                End If
                OgrencilerTableAdapter.Ogrenci_Sil(ogrenci_kodu)
                Ders_programi_ogrenciTableAdapter.Ogrenci_Sil(numarasi, adi_soyadi)
                CakisanlarTableAdapter.Ogrenci_Sil(numarasi, adi_soyadi)
            End If
        Next
        ' After all deletions, the table is reloaded and the grid is rebuilt exactly as in Load,
        ' which resets the counter.
        OgrencilerTableAdapter.Fill(Me.Veriler_belnodorDataSet.ogrenciler)

        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

        DataGridView5.Columns(4).Visible = False
        Label7.Text = "0"
        DataGridView5.Rows.Clear()

        If OgrencilerDataGridView.Rows.Count > 0 Then
            For i = 0 To OgrencilerDataGridView.Rows.Count - 1
                DataGridView5.Rows.Add(False, OgrencilerDataGridView.Rows(i).Cells(3).Value, OgrencilerDataGridView.Rows(i).Cells(4).Value, OgrencilerDataGridView.Rows(i).Cells(5).Value, OgrencilerDataGridView.Rows(i).Cells(0).Value)
            Next
        End If
        ExcelBekle.Visible = False
        MsgBox("          Ogrencileriniz Sistemden Basariyla Silindi.", vbOKOnly, "Islem Basarili")
    End Sub

    Private Sub DataGridView5_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellDoubleClick
        ' The header row gives RowIndex -1 and is ignored.
        If DataGridView5.Rows.Count = 0 OrElse e.RowIndex < 0 Then Exit Sub
        Dim indis As Integer = e.RowIndex
        ' Form5's labels carry the row index, key, number, name and class of the double-clicked
        ' row.
        Form5.Label12.Text = indis
        Form5.Label13.Text = DataGridView5.Rows(indis).Cells(4).Value
        Form5.Label4.Text = DataGridView5.Rows(indis).Cells(2).Value
        Form5.Label5.Text = DataGridView5.Rows(indis).Cells(3).Value
        Form5.Label6.Text = DataGridView5.Rows(indis).Cells(1).Value

        Form5.TextBox1.Text = ""
        Form5.TextBox2.Text = ""

        ' Form5 gets a copy of this form's class list. Selecting index 0 requires that list to
        ' contain at least one class.
        Form5.Sinif_adiComboBox.Items.Clear()
        For i = 0 To Sinif_adiComboBox.Items.Count - 1
            Form5.Sinif_adiComboBox.Items.Add(Sinif_adiComboBox.Items(i))
        Next
        Form5.Sinif_adiComboBox.SelectedIndex = 0
        ' ShowDialog blocks until Form5 closes, and this grid is not rebuilt afterwards.
        Form5.ShowDialog()
    End Sub


    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim target As String
        target = "https://www.tutorials.example/videolar/belnodor/04_Ogrenci_Guncelleme.mp4"
        Try
            ' Any exception from opening the address is swallowed, so a failure gives the user no
            ' message.
            System.Diagnostics.Process.Start(target)
        Catch ex As Exception
        End Try
    End Sub
End Class
