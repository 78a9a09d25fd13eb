''' <summary>
''' Tests the settings form: school settings, the entry and exit time grid, copying Monday's times
''' to other days, and the classroom list. Ac shows the form, and YenidenAc closes and reopens it so
''' that values must come back from the database. Ekle types a room name and clicks add. Derslikler
''' reads the stored rooms in insertion order.
''' </summary>
Public Class Form3Tests
    Inherits Ortam

    Private Function Ac() As Form3
        Dim form = Formlar.Form3
        form.Show()
        Return form
    End Function

    Private Function YenidenAc(ByVal form As Form3) As Form3
        form.Close()
        Return Ac()
    End Function

    Private Sub Ekle(ByVal form As Form3, ByVal ad As String)
        form.TextBox6.Text = ad
        Yanitla(Sub() form.Button18.PerformClick(), Cevap(DialogResult.OK))
    End Sub

    Private Function Derslikler() As String
        ' Ordering by rowid gives insertion order, so deletes can be checked by position.
        Return String.Join(",", Sorgu("SELECT derslik_adi FROM derslikler ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
    End Function

    <Fact>
    Public Sub Ayarlar_kaydedilir_ve_yeniden_acilinca_gelir()
        Dim form = Ac()
        ' NumericUpDown1 opens at 2 before anything is saved.
        Assert.Equal(2D, form.NumericUpDown1.Value)
        form.NumericUpDown1.Value = 5
        form.NumericUpDown16.Value = 4
        form.NumericUpDown17.Value = 30
        form.TextBox4.Text = "Ataturk Lisesi"
        form.TextBox5.Text = "Merkez"
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Guncellendi", Mesajlar.Last())
        form = YenidenAc(form)
        ' NumericUpDown8, never changed, still reads back as 2.
        Assert.Equal({5D, 2D, 4D, 30D}, {form.NumericUpDown1.Value, form.NumericUpDown8.Value, form.NumericUpDown16.Value, form.NumericUpDown17.Value})
        Assert.Equal("Ataturk Lisesi|Merkez", form.TextBox4.Text & "|" & form.TextBox5.Text)
        Assert.Equal("Ataturk Lisesi", Deger("SELECT kurum_adi FROM sabit_bilgiler"))
    End Sub

    <Fact>
    Public Sub Saatler_DAO_ile_kaydedilir_yeniden_acilinca_sirayla_gelir_temizle_yalniz_tabloyu_bosaltir()
        Dim form = Ac()
        Dim saatler = {"08:30", "09:10", "09:20", "10:00"}
        ' Each grid column is a weekday, and lesson n takes two rows, its entry and its exit time.
        ' Column 0 is Monday and column 4 is Friday.
        For i = 0 To 3
            form.DataGridView1.Rows(i).Cells(0).Value = saatler(i)
            form.DataGridView1.Rows(i).Cells(4).Value = saatler(i)
        Next
        Yanitla(Sub() form.Button1.PerformClick(), Cevap(DialogResult.OK))
        ' Saving twice checks that a repeated save still leaves the counts below.
        Yanitla(Sub() form.Button1.PerformClick(), Cevap(DialogResult.OK))
        Assert.Equal(112L, Deger("SELECT COUNT(*) FROM giris_cikis_saatleri"))
        ' Rows 2 and 3 of the Friday column become lesson 2's entry and exit.
        Assert.Equal("09:20-10:00", Deger("SELECT giris || '-' || cikis FROM giris_cikis_saatleri WHERE gun_adi = 'cuma' AND ders_no = 2"))
        form = YenidenAc(form)
        For i = 0 To 3
            Assert.Equal(saatler(i), form.DataGridView1.Rows(i).Cells(0).Value)
            Assert.Equal(saatler(i), form.DataGridView1.Rows(i).Cells(4).Value)
        Next
        ' Unset cells read back as empty strings, not Nothing.
        Assert.Equal("", form.DataGridView1.Rows(0).Cells(1).Value)
        ' Button4 blanks every cell but writes nothing, so the four saved entry times remain.
        form.Button4.PerformClick()
        Assert.True(form.DataGridView1.Rows.Cast(Of DataGridViewRow)().All(Function(r) r.Cells.Cast(Of DataGridViewCell)().All(Function(c) c.Value = "")))
        ' The four stored entries are lessons 1 and 2 for Monday and Friday.
        Assert.Equal(4L, Deger("SELECT COUNT(*) FROM giris_cikis_saatleri WHERE giris <> ''"))
    End Sub

    <Fact>
    Public Sub Saatler_ders_numarasina_gore_yerlesir()
        ' Lesson 2 is inserted first, but the grid places rows by lesson number, so lesson 1 fills
        ' rows 0 and 1 of the Tuesday column.
        Calistir("INSERT INTO giris_cikis_saatleri VALUES (2, '09:20', '10:00', 'sali'); INSERT INTO giris_cikis_saatleri VALUES (1, '08:30', '09:10', 'sali')")
        Dim form = Ac()
        Assert.Equal({"08:30", "09:10", "09:20", "10:00"}, Enumerable.Range(0, 4).Select(Function(i) CStr(form.DataGridView1.Rows(i).Cells(1).Value)).ToArray())
    End Sub

    <Fact>
    Public Sub Pazartesi_saatleri_isaretli_gunlere_kopyalanir_ve_kaydedilir()
        Dim form = Ac()
        form.DataGridView1.Rows(0).Cells(0).Value = "08:30"
        form.DataGridView1.Rows(1).Cells(0).Value = "09:10"
        form.DataGridView1.Rows(0).Cells(2).Value = "13:00"
        ' Button2 opens the copy dialog on Monday. Unchecking two boxes leaves the days listed in
        ' the check below, and Button1 applies the copy.
        Yanitla(Sub() form.Button2.PerformClick(), Function(f)
                                                     Dim kopya = CType(f, Form14)
                                                     Assert.Equal("Pazartesi", kopya.ComboBox1.Text)
                                                     kopya.CheckBox3.Checked = False
                                                     kopya.CheckBox7.Checked = False
                                                     kopya.Button1.PerformClick()
                                                     Return DialogResult.OK
                                                 End Function)
        Yanitla(Sub() form.Button1.PerformClick(), Cevap(DialogResult.OK))
        Assert.Equal("pazartesi,sali,persembe,cuma,cumartesi", String.Join(",", Sorgu("SELECT gun_adi FROM giris_cikis_saatleri WHERE ders_no = 1 AND giris = '08:30' AND cikis = '09:10' ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) r(0))))
        ' Wednesday was not a copy target, so its own 13:00 entry survives the save.
        Assert.Equal("13:00", Deger("SELECT giris FROM giris_cikis_saatleri WHERE ders_no = 1 AND gun_adi = 'carsamba'"))
    End Sub

    <Fact>
    Public Sub Derslik_eklenir_secilen_silinir_tumu_silinir()
        Dim form = Ac()
        Ekle(form, "A101")
        Ekle(form, "B202")
        Assert.Equal("A101,B202", Derslikler())
        ' Label77 shows the room count, and the name box is cleared after each add.
        Assert.Equal("2", form.Label77.Text)
        Assert.Equal("", form.TextBox6.Text)
        form.DersliklerDataGridView.CurrentCell = form.DersliklerDataGridView.Rows(0).Cells(1)
        ' Button5 deletes the selected room after Yes and reports with OK.
        Yanitla(Sub() form.Button5.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("B202", Derslikler())
        Assert.Equal("1", form.Label77.Text)
        Ekle(form, "C303")
        ' Button6 deletes every room after one confirmation.
        Yanitla(Sub() form.Button6.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("", Derslikler())
        Assert.Equal("0", form.Label77.Text)
    End Sub

    <Fact>
    Public Sub Bos_ve_ayni_adli_derslik_reddedilir()
        Dim form = Ac()
        Ekle(form, "A101")
        ' A name made only of spaces is rejected.
        Ekle(form, "   ")
        Assert.Contains("Derslik Adini Yazmamissiniz", Mesajlar.Last())
        ' Surrounding spaces are trimmed, so " A101 " matches the stored A101 and is refused.
        Ekle(form, " A101 ")
        Assert.Contains("Zaten Kayitlidir", Mesajlar.Last())
        Assert.Equal("A101", Derslikler())
        form = YenidenAc(form)
        ' The count label is reloaded from the database on opening.
        Assert.Equal("1", form.Label77.Text)
    End Sub

    <Fact>
    Public Sub Silme_hayir_ile_vazgecilir_bos_listede_soru_sorulmaz()
        Dim form = Ac()
        ' With no rooms, deleting all asks nothing.
        Yanitla(Sub() form.Button6.PerformClick())
        Assert.Empty(Mesajlar)
        Ekle(form, "A101")
        Yanitla(Sub() form.Button5.PerformClick(), Cevap(DialogResult.No))
        Yanitla(Sub() form.Button6.PerformClick(), Cevap(DialogResult.No))
        Assert.Equal("A101", Derslikler())
        ' The three messages are the add's OK and the two declined questions.
        Assert.Equal(3, Mesajlar.Count)
    End Sub
End Class
