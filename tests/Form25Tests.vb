''' <summary>
''' Checks Form25, which reads course selections from an Excel sheet and saves classes, teachers,
''' students, courses and selections. Oku writes the given rows to an xlsx file and answers
''' Button1's file dialog with it. It then reads the file with Button2 and builds the lists with
''' Button4; Button3 saves after a Yes/OK confirmation. The last test runs those steps with no file
''' chosen, and each step warns in turn.
''' </summary>
Public Class Form25Tests
    Inherits Ortam

    ' Form25's layout: a teacher heading in column A, then its students: a number in A, the
    ' student number in B, the name in D, the class text in E and the course in F.
    Private Function Oku(ByVal ParamArray satirlar()() As String) As Form25
        Dim yol = Xlsx.Yaz("ekurs.xlsx", satirlar)
        Dim form = Formlar.Form25
        form.Show()
        ' Button1 has to come first, because Button2 reads the file it picked and without one only
        ' asks for a file.
        Yanitla(Sub() form.Button1.PerformClick(), Xlsx.DosyaAc(yol))
        form.Button2.PerformClick()
        form.Button4.PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub Tek_sayfa_okunur_listelenir_ve_kaydedilir()
        ' acilacak_saat_dokuz becomes the weekly hours of the grade-9 courses, and the
        ' ders_programi row shows that a save clears the old timetable.
        Calistir("UPDATE sabit_bilgiler SET acilacak_saat_dokuz = 3; INSERT INTO ders_programi (sinif) VALUES ('9')")
        Dim form = Oku({"AHMET YILMAZ"}, {"1", "101", "", "ALI VELI", "9. Sınıf / A Şubesi", "Matematik"}, {"2", "102", "", "CAN DEMIR", "9. Sınıf / A Şubesi", "Matematik"},
                       {"AYSE KAYA"}, {"1", "101", "", "ALI VELI", "9. Sınıf / A Şubesi", "Fizik"}, {"2", "201", "", "ELIF SAHIN", "10. Sınıf / B Şubesi", "Fizik"})
        Assert.Equal(4, form.DataGridView5.Rows.Count)
        ' The sheet holds three students, two teachers, three course rows and two classes, which
        ' these labels count.
        Assert.Equal({"3", "2", "3", "2"}, {form.Label12.Text, form.Label13.Text, form.Label14.Text, form.Label16.Text})
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Kaydedildi", Mesajlar.Last())
        ' "9. Sınıf / A Şubesi" is stored as "9-A", keeping the grade and the section letter.
        Assert.Equal("10-B,9-A", Deger("SELECT group_concat(sinif_adi) FROM (SELECT sinif_adi FROM siniflar ORDER BY 1)"))
        Assert.Equal("AHMET YILMAZ Matematik 2,AYSE KAYA Fizik 2", Deger("SELECT group_concat(s) FROM (SELECT adi_soyadi || ' ' || bransi || ' ' || secen_ogr_say s FROM ogretmenler ORDER BY 1)"))
        ' ALI VELI appears under both teachers but is saved once, with 2 selected courses.
        Assert.Equal("101 ALI VELI 9-A 2,102 CAN DEMIR 9-A 1,201 ELIF SAHIN 10-B 1", Deger("SELECT group_concat(s) FROM (SELECT numarasi || ' ' || adi_soyadi || ' ' || sinif_adi || ' ' || sectigi_ders_say s FROM ogrenciler ORDER BY 1)"))
        ' Fizik becomes two course rows, one per grade, each with one student; the grade-9 rows
        ' take their 3 hours from acilacak_saat_dokuz and the grade-10 row has 2.
        Assert.Equal("Fizik 10 AYSE KAYA 1 2,Fizik 9 AYSE KAYA 1 3,Matematik 9 AHMET YILMAZ 2 3", Deger("SELECT group_concat(s) FROM (SELECT ders_adi || ' ' || sinif || ' ' || ogretmeni || ' ' || secen_ogr_say || ' ' || hds s FROM dersler ORDER BY 1)"))
        ' The selection row repeats the student's 2 courses and a student count of 2, not the 1 of
        ' the grade-9 Fizik course alone.
        Assert.Equal("101 9-A Fizik AYSE KAYA 2 2", Deger("SELECT numarasi || ' ' || sinif_adi || ' ' || dersin_adi || ' ' || ogretmen || ' ' || sectigi_ders_say || ' ' || secen_ogr_say FROM secimler WHERE numarasi = '101' AND dersin_adi = 'Fizik'"))
        Assert.Equal(4L, Deger("SELECT COUNT(*) FROM secimler"))
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM ders_programi"))
        ' Reading again without Button4 leaves no list built, so the save warns and the four saved
        ' selections stay.
        form.Button2.PerformClick()
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Hicbir Bilgi Bulunamadi", Mesajlar.Last())
        Assert.Equal(4L, Deger("SELECT COUNT(*) FROM secimler"))
    End Sub

    <Fact>
    Public Sub Tek_secimlik_sayfa_da_listelenir()
        ' A sheet with a single student line still gives a count of one for each label.
        Dim form = Oku({"AHMET YILMAZ"}, {"1", "101", "", "ALI VELI", "9. Sınıf / A Şubesi", "Matematik"})
        Assert.Equal({"1", "1", "1", "1"}, {form.Label12.Text, form.Label13.Text, form.Label14.Text, form.Label16.Text})
    End Sub

    <Fact>
    Public Sub Dosya_secilmeden_okuma_ve_bos_listeler_reddedilir()
        Dim form = Formlar.Form25
        form.Show()
        Yanitla(Sub()
                    form.Button2.PerformClick()
                    form.Button4.PerformClick()
                    form.Button3.PerformClick()
                End Sub)
        ' Each step warns once, in order: no file chosen, nothing read, nothing to save.
        Assert.Equal(3, Mesajlar.Count)
        Assert.Contains("Excel Dosyasini Seciniz", Mesajlar(0))
        Assert.Contains("Hicbir Bilgi Alinmamis", Mesajlar(1))
        Assert.Contains("Hicbir Bilgi Bulunamadi", Mesajlar(2))
    End Sub
End Class
