' Students (Form4) and editing one (Form5).
Public Class Form4Tests
    Inherits Ortam

    ''' <summary>
    ''' Two classes to choose by index; the stored rows expect index 0 to give 9-A and index 1 to
    ''' give 10-B.
    ''' </summary>
    Private Const Siniflar As String = "INSERT INTO siniflar VALUES ('9-A'), ('10-B');"

    ''' <summary>
    ''' Fills the add fields and clicks Button3; the one answer closes the message box the save
    ''' opens, and Yanitla answers any later box with OK.
    ''' </summary>
    Private Sub Ekle(form As Form4, sinif As Integer, no As String, ad As String)
        form.Sinif_adiComboBox.SelectedIndex = sinif
        form.TextBox1.Text = no : form.TextBox2.Text = ad
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.OK))
    End Sub

    ''' <summary>
    ''' Double-clicks the row whose column 2 holds the number to open Form5. The first answer fills
    ''' Form5 and clicks its Button3, and the second closes a message box that may follow.
    ''' </summary>
    Private Sub Duzenle(form As Form4, no As String, sinif As Integer, yeniNo As String, yeniAd As String)
        Yanitla(Sub() CiftTikla(form.DataGridView5, Satir(form.DataGridView5, 2, no)),
                Doldur(Of Form5)(Sub(f5)
                                     f5.Sinif_adiComboBox.SelectedIndex = sinif
                                     f5.TextBox1.Text = yeniNo : f5.TextBox2.Text = yeniAd
                                 End Sub, Function(f5) f5.Button3), Cevap(DialogResult.OK))
    End Sub

    <Fact>
    Public Sub Ogrenci_eklenir_bos_alan_ve_kullanilan_numara_reddedilir()
        Calistir(Siniflar)
        Dim form = Formlar.Form4
        form.Show()
        Ekle(form, 0, "101", "Ali Can")
        ' The name is typed with spaces around it, and the stored row below expects it trimmed to
        ' Ayse Kaya.
        Ekle(form, 1, "205", " Ayse Kaya ")
        Assert.Contains("Basariyla Kaydedildi", Mesajlar.Last())
        ' The class name is split at the dash into sinifi and subesi, so 10-B is stored as 10 and
        ' B.
        Assert.Equal("9|A|9-A|101|Ali Can;10|B|10-B|205|Ayse Kaya", Deger("SELECT group_concat(sinifi||'|'||subesi||'|'||sinif_adi||'|'||numarasi||'|'||adi_soyadi, ';') FROM ogrenciler"))
        ' Cells 1 to 3 of the first grid row belong to the second student, not the first.
        Assert.Equal("10-B|205|Ayse Kaya", Hucreler(form.DataGridView5.Rows(0), 1, 3))
        ' Three refused saves follow. Messages 0 and 1 were the two successes, so the refusals are
        ' at 2, 3 and 4.
        Ekle(form, 0, "", "Veli")
        Ekle(form, 0, "300", "  ")
        ' 205 is already Ayse Kaya's number, even though she is in another class.
        Ekle(form, 0, "205", "Veli")
        Assert.Contains("Numarasi Bilgisi Bos", Mesajlar(2))
        Assert.Contains("Ad Soyad Bilgisi Bos", Mesajlar(3))
        Assert.Contains("Numarasiyla Programda Kayitli Baska Bir Ogrenci", Mesajlar(4))
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM ogrenciler"))
        ' The new student is selected, not Ayse Kaya above, whose name holds the new one.
        Ekle(form, 0, "301", "Kaya")
        Assert.Equal("301", form.DataGridView5.CurrentRow.Cells(2).Value)
    End Sub

    <Fact>
    Public Sub Sinif_yokken_ogrenci_eklenmez()
        ' No classes are seeded, so the database holds only what the program makes by itself.
        Dim form = Formlar.Form4
        form.Show()
        form.TextBox1.Text = "1" : form.TextBox2.Text = "Ali"
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.OK))
        Assert.Contains("Hicbir Ogrenci ve Sinif Kaydi Yapilmamis", Mesajlar.Single())
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM ogrenciler"))
    End Sub

    <Fact>
    Public Sub Isaretli_ogrenci_secimleri_ve_programiyla_silinir_tumu_hicbiri_secilir()
        ' Each student has one selection of Satranc, whose chooser count is 2 in dersler,
        ' ogretmenler and secimler, and each has a row in the timetable and clash tables.
        Calistir(Siniflar & "INSERT INTO ogrenciler VALUES ('k1','9','A','9-A','101','Ali Can',1), ('k2','9','A','9-A','102','Ayse Kaya',1);" &
                 "INSERT INTO dersler VALUES ('d1','Satranc','SAT','9',2,2,'Mert Yol',0); INSERT INTO ogretmenler VALUES ('o1','Mert Yol','Satranc',2);" &
                 "INSERT INTO secimler VALUES ('s1','9','9-A','101','Ali Can',1,'Satranc','Mert Yol',2,'-'), ('s2','9','9-A','102','Ayse Kaya',1,'Satranc','Mert Yol',2,'-');" &
                 "INSERT INTO ders_programi_ogrenci (numarasi, adi_soyadi) VALUES ('101','Ali Can'), ('102','Ayse Kaya');" &
                 "INSERT INTO cakisanlar VALUES ('101','Ali Can','9'), ('102','Ayse Kaya','9')")
        Dim form = Formlar.Form4
        form.Show()
        ' Button2 checks every row and Label7 shows the checked count; Button1 clears them all.
        form.Button2.PerformClick()
        Assert.Equal("2", form.Label7.Text)
        Assert.True(form.DataGridView5.Rows.Cast(Of DataGridViewRow).All(Function(r) r.Cells(0).Value = True))
        form.Button1.PerformClick()
        Assert.Equal("0", form.Label7.Text)
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.OK))
        Assert.Contains("Hicbir Ogrenci Secmemissiniz", Mesajlar.Last())
        ' Clicking a row's cell content checks just that row.
        HucreTikla(form.DataGridView5, Satir(form.DataGridView5, 2, "101"))
        Assert.Equal("1", form.Label7.Text)
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.No))
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM ogrenciler"))
        ' Yes then OK deletes 101 from all four tables and lowers each Satranc count by one, from
        ' 2 to 1.
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("102 102 102 102", Deger("SELECT (SELECT group_concat(numarasi) FROM ogrenciler)||' '||(SELECT group_concat(numarasi) FROM secimler)||' '||(SELECT group_concat(numarasi) FROM ders_programi_ogrenci)||' '||(SELECT group_concat(numarasi) FROM cakisanlar)"))
        Assert.Equal("1 1 1", Deger("SELECT (SELECT secen_ogr_say FROM dersler)||' '||(SELECT secen_ogr_say FROM ogretmenler)||' '||(SELECT secen_ogr_say FROM secimler)"))
        Assert.Equal(1, form.DataGridView5.Rows.Count)
        Assert.Equal("0", form.Label7.Text)
    End Sub

    <Fact>
    Public Sub Ogrenci_Form5_ile_guncellenir_secim_ve_cakisma_kayitlari_da_degisir()
        ' Only k1 has a selection and a clash row, so each of those tables has one row to follow
        ' the edit.
        Calistir(Siniflar & "INSERT INTO ogrenciler VALUES ('k1','9','A','9-A','101','Ali Can',1), ('k2','9','A','9-A','102','Ayse Kaya',0);" &
                 "INSERT INTO secimler VALUES ('s1','9','9-A','101','Ali Can',1,'Satranc','Mert Yol',1,'-'); INSERT INTO cakisanlar VALUES ('101','Ali Can','9')")
        Dim form = Formlar.Form4
        form.Show()
        ' The row index is taken before the edit so that the same row can be read after the grid
        ' refreshes.
        Dim sira = Satir(form.DataGridView5, 2, "101")
        Duzenle(form, "101", 1, "555", "Ali Cem")
        ' Form5's labels show the student as it was before the edit: number, name and class.
        Assert.Equal("101|Ali Can|9-A", Formlar.Form5.Label4.Text & "|" & Formlar.Form5.Label5.Text & "|" & Formlar.Form5.Label6.Text)
        ' Index 1 chose 10-B, which reaches sinifi, subesi and sinif_adi along with the new number
        ' and name.
        Assert.Equal("10|B|10-B|555|Ali Cem", Deger("SELECT sinifi||'|'||subesi||'|'||sinif_adi||'|'||numarasi||'|'||adi_soyadi FROM ogrenciler WHERE ogrenci_kodu='k1'"))
        Assert.Equal("10|10-B|555|Ali Cem", Deger("SELECT sinif||'|'||sinif_adi||'|'||numarasi||'|'||ogrenci FROM secimler"))
        Assert.Equal("555|Ali Cem|10", Deger("SELECT numarasi||'|'||adi_soyadi||'|'||sinifi FROM cakisanlar"))
        Assert.Equal("10-B|555|Ali Cem", Hucreler(form.DataGridView5.Rows(sira), 1, 3))
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub Form5_baska_ogrencinin_numarasini_reddeder_kendi_numarasiyla_adi_degistirir()
        Calistir(Siniflar & "INSERT INTO ogrenciler VALUES ('k1','9','A','9-A','101','Ali Can',0), ('k2','9','A','9-A','102','Ayse Kaya',0)")
        Dim form = Formlar.Form4
        form.Show()
        ' The first edit tries 102, which belongs to k2, and is refused. The second keeps k1's own
        ' number and only changes the name, which is allowed.
        Duzenle(form, "101", 0, "102", "Ali Cem")
        Duzenle(form, "101", 0, "101", "Ali Cem")
        ' Single shows that the refusal was the only message box across both edits.
        Assert.Contains("102 Numarasiyla Daha Once", Mesajlar.Single())
        Assert.Equal("101|Ali Cem", Deger("SELECT numarasi||'|'||adi_soyadi FROM ogrenciler WHERE ogrenci_kodu='k1'"))
    End Sub
End Class
