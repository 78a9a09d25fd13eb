''' <summary>
''' Tests reading class spreadsheets into the selection import form, summarising them and saving the
''' result. SinifDosyasi builds a workbook in the form's layout. Sec picks a file through the file
''' dialog and reads it with Button2. Button4 then builds the summary, and Button3 saves it after a
''' confirmation.
''' </summary>
Public Class Form2Tests
    Inherits Ortam

    ' Form2's layout: headers in row 1 from column 6, courses from column 7; students from row 3.
    Private Function SinifDosyasi(ByVal ad As String, ByVal sinif As String, ByVal dersler() As String, ByVal ParamArray ogrenciler()() As String) As String
        ' The header row is followed by an empty row, so student rows start on the third sheet
        ' row. The course names come after the Toplam column.
        Dim satirlar As New List(Of String()) From {New String() {"No", "", "Adi Soyadi", "", "Sinif", "Toplam"}.Concat(dersler).ToArray(), New String() {}}
        For Each o In ogrenciler
            ' The Toplam column is always written as "1". Each course cell holds the teacher text
            ' for that student, or is missing.
            satirlar.Add(New String() {o(0), "", o(1), "", sinif, "1"}.Concat(o.Skip(2)).ToArray())
        Next
        Return Xlsx.Yaz(ad, satirlar.ToArray())
    End Function

    Private Sub Sec(ByVal form As Form2, ByVal yol As String)
        ' Xlsx.DosyaAc answers the open-file dialog with the given path, which the form then shows
        ' in TextBox1.
        Yanitla(Sub() form.Button1.PerformClick(), Xlsx.DosyaAc(yol))
        Assert.Equal(yol, form.TextBox1.Text)
        form.Button2.PerformClick()
    End Sub

    <Fact>
    Public Sub Iki_sinif_dosyasi_okunur_listelenir_ve_kaydedilir()
        ' The hours per course come from these two settings. The seeded timetable row and conflict
        ' row let the test check that saving clears both tables.
        Calistir("UPDATE sabit_bilgiler SET acilacak_saat_dokuz = 3, acilacak_saat_on = 4; INSERT INTO ders_programi (sinif) VALUES ('9'); INSERT INTO cakisanlar DEFAULT VALUES")
        Dim ahmet = "*** - AHMET YILMAZ Kurs ID:1"
        Dim dosya1 = SinifDosyasi("9A.xlsx", "9. Sınıf / A Şubesi", {"Matematik", "Fizik"},
                                 {"101", "ALI VELI", ahmet, "*** - AYSE KAYA Kurs ID:2"}, {"102", "CAN DEMIR", ahmet})
        Dim dosya2 = SinifDosyasi("10B.xlsx", "10. Sınıf / B Şubesi", {"Matematik", "Kimya"}, {"201", "ELIF SAHIN", ahmet, "*** - MEHMET OZ (Kursa 3)"})
        Dim form = Formlar.Form2
        form.Show()
        Sec(form, dosya1)
        Sec(form, dosya2)
        ' The five rows are the five marked course cells: two for 101, one for 102 and two for
        ' 201.
        Assert.Equal(5, form.DataGridView5.Rows.Count)
        form.Button4.PerformClick()
        ' The counts 4, 2, 3 and 3 match the rows later saved to dersler, siniflar, ogretmenler
        ' and ogrenciler.
        Assert.Equal({"4", "2", "3", "3"}, {form.Label12.Text, form.Label13.Text, form.Label14.Text, form.Label16.Text})
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Kaydedildi", Mesajlar.Last())
        ' A class title such as "9. Sınıf / A Şubesi" is saved as 9-A.
        Assert.Equal("10-B,9-A", Deger("SELECT group_concat(sinif_adi) FROM (SELECT sinif_adi FROM siniflar ORDER BY 1)"))
        ' The leading "*** - " and the trailing "Kurs ID:1" or "(Kursa 3)" are stripped from
        ' teacher cells. AHMET YILMAZ teaches two 9th-grade students and one 10th-grade student,
        ' which gives 3.
        Assert.Equal("AHMET YILMAZ Matematik 3,AYSE KAYA Fizik 1,MEHMET OZ Kimya 1", Deger("SELECT group_concat(s) FROM (SELECT adi_soyadi || ' ' || bransi || ' ' || secen_ogr_say s FROM ogretmenler ORDER BY 1)"))
        Assert.Equal("101 ALI VELI 9-A 2,102 CAN DEMIR 9-A 1,201 ELIF SAHIN 10-B 2", Deger("SELECT group_concat(s) FROM (SELECT numarasi || ' ' || adi_soyadi || ' ' || sinif_adi || ' ' || sectigi_ders_say s FROM ogrenciler ORDER BY 1)"))
        ' Courses are split by grade, and the hour value follows the grade: 3 for the 9th, 4 for
        ' the 10th.
        Assert.Equal("Fizik 9 AYSE KAYA 1 3,Kimya 10 MEHMET OZ 1 4,Matematik 10 AHMET YILMAZ 1 4,Matematik 9 AHMET YILMAZ 2 3", Deger("SELECT group_concat(s) FROM (SELECT ders_adi || ' ' || sinif || ' ' || ogretmeni || ' ' || secen_ogr_say || ' ' || hds s FROM dersler ORDER BY 1)"))
        ' Every saved selection starts in the unplaced group "-".
        Assert.Equal(5L, Deger("SELECT COUNT(*) FROM secimler WHERE grup = '-'"))
        Assert.Equal("201 10-B Kimya MEHMET OZ 2 1", Deger("SELECT numarasi || ' ' || sinif_adi || ' ' || dersin_adi || ' ' || ogretmen || ' ' || sectigi_ders_say || ' ' || secen_ogr_say FROM secimler WHERE dersin_adi = 'Kimya'"))
        ' Saving empties the timetable and conflict tables seeded above.
        Assert.Equal(0L, Deger("SELECT (SELECT COUNT(*) FROM ders_programi) + (SELECT COUNT(*) FROM cakisanlar)"))
        ' A file read after the summary empties it, so a save before the next summary has nothing.
        Sec(form, dosya2)
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Hicbir Bilgi Bulunamadi", Mesajlar.Last())
        ' The empty save leaves the saved students untouched.
        Assert.Equal(3L, Deger("SELECT COUNT(*) FROM ogrenciler"))
        ' Clicking Label6 asks a question. After it is confirmed, the save still finds nothing,
        ' and the earlier selections stay.
        Yanitla(Sub() Tikla(form.Label6), Cevap(DialogResult.Yes))
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Hicbir Bilgi Bulunamadi", Mesajlar.Last())
        Assert.Equal(5L, Deger("SELECT COUNT(*) FROM secimler"))
    End Sub

    <Fact>
    Public Sub Dosya_secilmeden_okuma_ve_bos_listeler_reddedilir()
        Dim form = Formlar.Form2
        form.Show()
        Yanitla(Sub()
                    form.Button2.PerformClick()
                    form.Button4.PerformClick()
                    form.Button3.PerformClick()
                End Sub)
        ' With no file and no data, each of the three buttons gives its own warning, in click
        ' order.
        Assert.Equal(3, Mesajlar.Count)
        Assert.Contains("Excel Dosyasini Seciniz", Mesajlar(0))
        Assert.Contains("Hicbir Bilgi Alinmamis", Mesajlar(1))
        Assert.Contains("Hicbir Bilgi Bulunamadi", Mesajlar(2))
    End Sub
End Class
