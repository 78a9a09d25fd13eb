' Courses and teachers (Form6), new names (Form7, Form8) and editing a course (Form9).
Public Class Form6Tests
    Inherits Ortam

    Private Const Tohum As String =
        "INSERT INTO siniflar VALUES ('9-A'), ('9-B'), ('10-A');" &
        "INSERT INTO ogrenciler VALUES ('k1','9','A','9-A','101','Ali Can',2), ('k2','9','B','9-B','102','Ayse Kaya',1);" &
        "INSERT INTO dersler VALUES ('d1','Satranc','SAT','9',3,12,'Mert Yol',0), ('d2','Resim','RES','9',2,1,'Ece Su',0);" &
        "INSERT INTO ogretmenler VALUES ('o1','Mert Yol','Satranc',12), ('o2','Ece Su','Resim',1);" &
        "INSERT INTO secimler VALUES ('s1','9','9-A','101','Ali Can',2,'Satranc','Mert Yol',12,'-'), ('s2','9','9-B','102','Ayse Kaya',1,'Satranc','Mert Yol',12,'-'), ('s3','9','9-A','101','Ali Can',2,'Resim','Ece Su',1,'-');" &
        "INSERT INTO ders_programi (sinif, ders_adi, kisa_adi, ogretmen) VALUES ('9','Satranc','SAT','Mert Yol'), ('9','Resim','RES','Ece Su');" &
        "INSERT INTO ders_programi_ogrenci (sinifi, dersin_kisa_adi, ogretmen) VALUES ('9','SAT','Mert Yol'), ('9','RES','Ece Su');" &
        "INSERT INTO yerlesmeyen_dersler VALUES ('9','SAT','Mert Yol',3), ('9','RES','Ece Su',2)"

    Private Function Ac() As Form6
        Calistir(Tohum)
        Dim form = Formlar.Form6
        form.Show()
        Return form
    End Function

    Private Sub Sec(combo As ComboBox, metin As String)
        combo.SelectedIndex = combo.Items.IndexOf(metin)
    End Sub

    Private Sub Kaydet(form As Form6, sinif As String, ders As String, ogretmen As String, ParamArray cevaplar() As Func(Of Form, DialogResult))
        Sec(form.Sinif_adiComboBox, sinif) : Sec(form.ComboBox1, ders) : Sec(form.ComboBox2, ogretmen)
        Yanitla(Sub() form.Button3.PerformClick(), cevaplar)
    End Sub

    ''' <summary>Types the text into an InputBox and presses OK.</summary>
    Private Shared Function Yaz(metin As String) As Func(Of Form, DialogResult)
        Return Function(f)
                   Dim kutu = KontrolOlaylari.Kutu(f)
                   kutu.Text = metin
                   Return DialogResult.OK
               End Function
    End Function

    Private Function Satir(form As Form6, sinif As String, ders As String, ogretmen As String) As Integer
        Return form.DataGridView5.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(1).Value = sinif AndAlso r.Cells(2).Value = ders AndAlso r.Cells(3).Value = ogretmen).Index
    End Function

    Private Function Programda(ogretmen As String) As Long
        Return Deger("SELECT (SELECT COUNT(*) FROM ders_programi WHERE ogretmen='" & ogretmen & "') + (SELECT COUNT(*) FROM ders_programi_ogrenci WHERE ogretmen='" & ogretmen & "') + (SELECT COUNT(*) FROM yerlesmeyen_dersler WHERE ogretmen='" & ogretmen & "')")
    End Function

    <Fact>
    Public Sub Form7_ve_Form8_listeye_ad_ekler_bos_ve_var_olani_reddeder()
        Dim form = Ac()
        Dim uzun = New String("x"c, 60)
        For Each ad In {"  ", "Satranc", uzun, "  Robotik  "}
            Yanitla(Sub() Tikla(form.Label8), Doldur(Of Form7)(Sub(f7) f7.TextBox1.Text = ad, Function(f7) f7.Button1), Cevap(DialogResult.OK))
        Next
        Assert.Equal(2, Mesajlar.Count)
        Assert.Contains("Ders Adi Bos Birakilamaz", Mesajlar(0))
        Assert.Contains("Satranc Dersi Listede Zaten Var", Mesajlar(1))
        Assert.Equal({"Satranc", "Resim", uzun.Substring(0, 39), "Robotik"}, form.ComboBox1.Items.Cast(Of String))
        Assert.Equal("Robotik", form.ComboBox1.Text)
        Mesajlar.Clear()
        For Each ad In {"", "Ece Su", uzun, "Can Er"}
            Yanitla(Sub() Tikla(form.Label9), Doldur(Of Form8)(Sub(f8) f8.TextBox1.Text = ad, Function(f8) f8.Button1), Cevap(DialogResult.OK))
        Next
        Assert.Equal(2, Mesajlar.Count)
        Assert.Contains("Ece Su Adli Ogretmen Listede Zaten Var", Mesajlar(1))
        Assert.Equal({"Mert Yol", "Ece Su", uzun.Substring(0, 49), "Can Er"}, form.ComboBox2.Items.Cast(Of String))
        Assert.Equal("Can Er", form.ComboBox2.Text)
        Assert.Equal(4L, Deger("SELECT (SELECT COUNT(*) FROM dersler) + (SELECT COUNT(*) FROM ogretmenler)"))
    End Sub

    <Fact>
    Public Sub Ders_eklenir_yeni_ada_kisa_ad_sorulur_ikinci_ogretmen_eklenir_kirmizilar_secilir()
        Dim form = Ac()
        Yanitla(Sub() Tikla(form.Label8), Doldur(Of Form7)(Sub(f7) f7.TextBox1.Text = "Robotik", Function(f7) f7.Button1))
        Kaydet(form, "10", "Robotik", "Ece Su", Yaz("ROB"))
        Kaydet(form, "9", "Satranc", "Ece Su")
        Assert.Equal("Robotik|ROB|10|2|0|Ece Su;Satranc|SAT|9|2|0|Ece Su", String.Join(";", Sorgu("SELECT ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni FROM dersler WHERE ders_kodu NOT LIKE 'd%' ORDER BY ders_adi").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))))
        Assert.Equal("Ece Su|Robotik|0;Ece Su|Satranc|0", String.Join(";", Sorgu("SELECT adi_soyadi, bransi, secen_ogr_say FROM ogretmenler WHERE ogretmen_kodu NOT LIKE 'o%' ORDER BY bransi").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray))))
        Assert.Equal(4, form.DataGridView5.Rows.Count)
        Kaydet(form, "9", "Satranc", "Ece Su")
        Assert.Contains("Zaten Sistemde Kayitli", Mesajlar.Single())
        form.Button5.PerformClick()
        Assert.Equal("3", form.Label7.Text)
        Assert.Equal({"Resim|Ece Su", "Robotik|Ece Su", "Satranc|Ece Su"}, form.DataGridView5.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells(0).Value = True).Select(Function(r) r.Cells(2).Value & "|" & r.Cells(3).Value).OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub Yeni_ders_adinin_kisa_adi_bos_uzun_ya_da_kullanilmis_olamaz()
        Dim form = Ac()
        Yanitla(Sub() Tikla(form.Label8), Doldur(Of Form7)(Sub(f7) f7.TextBox1.Text = "Robotik", Function(f7) f7.Button1))
        Kaydet(form, "10", "Robotik", "Ece Su", Cevap(DialogResult.Cancel), Cevap(DialogResult.OK))
        Kaydet(form, "10", "Robotik", "Ece Su", Yaz("ROBOTIK2024"), Cevap(DialogResult.OK))
        Kaydet(form, "10", "Robotik", "Ece Su", Yaz("SAT"), Cevap(DialogResult.OK))
        Assert.Equal(3, Mesajlar.Count)
        Assert.Contains("Kisa Ad Girmediniz", Mesajlar(0))
        Assert.Contains("En Fazla 10 Harften", Mesajlar(1))
        Assert.Contains("Baska Bir Ders Icin Kullanilmaktadir", Mesajlar(2))
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM dersler"))
        Assert.False(form.ExcelBekle.Visible)
    End Sub

    <Fact>
    Public Sub Isaretli_dersler_secimleri_ve_programlariyla_silinir()
        Dim form = Ac()
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.OK))
        Assert.Contains("Hicbir Satir Secmemissiniz", Mesajlar.Last())
        HucreTikla(form.DataGridView5, Satir(form, "9", "Satranc", "Mert Yol"))
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("Resim", Deger("SELECT group_concat(ders_adi) FROM dersler"))
        Assert.Equal("Resim", Deger("SELECT group_concat(dersin_adi) FROM secimler"))
        Assert.Equal("101:1;102:0", Deger("SELECT group_concat(numarasi || ':' || sectigi_ders_say, ';') FROM ogrenciler"))
        Assert.Equal(1L, Deger("SELECT sectigi_ders_say FROM secimler"))
        Assert.Equal("0;1", Deger("SELECT group_concat(secen_ogr_say, ';') FROM ogretmenler"))
        Assert.Equal(0L, Programda("Mert Yol"))
        Assert.Equal(3L, Programda("Ece Su"))
        Assert.Equal(1, form.DataGridView5.Rows.Count)
    End Sub

    <Fact>
    Public Sub Isaretli_ogretmenin_dersleri_silinir_yeni_ve_yeniden_dizilen_satirlar_kisa_adla_eslesir()
        Dim form = Ac()
        ' A new row for a course name that already has a short name: deleting its teacher also
        ' clears that teacher's timetable rows for the course.
        Kaydet(form, "10", "Satranc", "Mert Yol")
        HucreTikla(form.DataGridView5, Satir(form, "10", "Satranc", "Mert Yol"))
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.No))
        Assert.Equal(3L, Deger("SELECT COUNT(*) FROM dersler"))
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("Resim", Deger("SELECT group_concat(ders_adi) FROM dersler"))
        Assert.Equal("Ece Su", Deger("SELECT group_concat(adi_soyadi) FROM ogretmenler"))
        Assert.Equal("Resim", Deger("SELECT group_concat(dersin_adi) FROM secimler"))
        Assert.Equal("101:1;102:0", Deger("SELECT group_concat(numarasi || ':' || sectigi_ders_say, ';') FROM ogrenciler"))
        Assert.Equal(0L, Programda("Mert Yol"))
        ' The rebuilt list still deletes by short name.
        Assert.Equal(1, form.DataGridView5.Rows.Count)
        HucreTikla(form.DataGridView5, 0)
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM dersler"))
        Assert.Equal(0L, Programda("Ece Su"))
    End Sub

    <Fact>
    Public Sub Form9_ders_adini_ogretmenini_saatini_degistirir_sayilar_tasinir()
        Dim form = Ac()
        Dim sira = Satir(form, "9", "Satranc", "Mert Yol")
        Yanitla(Sub() CiftTikla(form.DataGridView5, sira), Doldur(Of Form9)(Sub(f9)
                                                                                f9.ComboBox1.SelectedItem = "Resim"
                                                                                f9.NumericUpDown1.Value = 4
                                                                            End Sub, Function(f9) f9.Button3), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Guncellendi", Mesajlar.Last())
        Assert.Equal("Resim|RES|9|4|12|Mert Yol", String.Join("|", Sorgu("SELECT ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni FROM dersler WHERE ders_kodu='d1'").Rows(0).ItemArray))
        Assert.Equal("Mert Yol:Satranc:0;Ece Su:Resim:1;Mert Yol:Resim:12", Deger("SELECT group_concat(adi_soyadi || ':' || bransi || ':' || secen_ogr_say, ';') FROM ogretmenler"))
        Assert.Equal("s1:Resim:Mert Yol:12;s2:Resim:Mert Yol:12;s3:Resim:Ece Su:1", Deger("SELECT group_concat(secim_kodu || ':' || dersin_adi || ':' || ogretmen || ':' || secen_ogr_say, ';') FROM secimler"))
        Assert.Equal("Resim:RES:Mert Yol;Resim:RES:Ece Su", Deger("SELECT group_concat(ders_adi || ':' || kisa_adi || ':' || ogretmen, ';') FROM ders_programi"))
        Assert.Equal("Resim|Mert Yol|4", String.Join("|", form.DataGridView5.Rows(sira).Cells.Cast(Of DataGridViewCell).Skip(2).Take(3).Select(Function(c) c.Value)))
    End Sub

    <Fact>
    Public Sub Form9_dokunulmayan_haftalik_saati_korur_var_olan_dersi_reddeder()
        Dim form = Ac()
        Dim sira = Satir(form, "9", "Satranc", "Mert Yol")
        Yanitla(Sub() CiftTikla(form.DataGridView5, sira), Doldur(Of Form9)(Sub(f9)
                                                                                f9.ComboBox1.SelectedItem = "Resim"
                                                                                f9.ComboBox2.SelectedItem = "Ece Su"
                                                                            End Sub, Function(f9) f9.Button3), Cevap(DialogResult.OK))
        Assert.Contains("Daha Once Olusturulmus", Mesajlar.Last())
        Yanitla(Sub() CiftTikla(form.DataGridView5, sira), Doldur(Of Form9)(Sub(f9) f9.ComboBox2.SelectedItem = "Ece Su", Function(f9) f9.Button3), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("Satranc|3|Ece Su", String.Join("|", Sorgu("SELECT ders_adi, hds, ogretmeni FROM dersler WHERE ders_kodu='d1'").Rows(0).ItemArray))
        Assert.Equal("Mert Yol:Satranc:0;Ece Su:Resim:1;Ece Su:Satranc:12", Deger("SELECT group_concat(adi_soyadi || ':' || bransi || ':' || secen_ogr_say, ';') FROM ogretmenler"))
    End Sub
End Class
