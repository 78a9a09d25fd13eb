' Courses and teachers (Form6), new names (Form7, Form8) and editing a course (Form9).
Public Class Form6Tests
    Inherits Ortam

    ''' <summary>
    ''' Satranc (SAT, 3 weekly hours, 12 choosers, Mert Yol) and Resim (RES, 2 hours, 1 chooser, Ece
    ''' Su) are seeded for grade 9. Student 101 has selected both and 102 only Satranc, and each
    ''' course's teacher appears once in each of the three timetable tables.
    ''' </summary>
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
        Formlar.Form6.Show()
        Return Formlar.Form6
    End Function

    ''' <summary>
    ''' Picks class, course and teacher by item text and clicks Button3; the answers close, in
    ''' order, each window the save opens.
    ''' </summary>
    Private Sub Kaydet(form As Form6, sinif As String, ders As String, ogretmen As String, ParamArray cevaplar() As Func(Of Form, DialogResult))
        form.Sinif_adiComboBox.SelectedItem = sinif : form.ComboBox1.SelectedItem = ders : form.ComboBox2.SelectedItem = ogretmen
        Yanitla(Sub() form.Button3.PerformClick(), cevaplar)
    End Sub

    ''' <summary>
    ''' Label8 opens Form7, whose Button1 is clicked with the typed name; OK answers a message box
    ''' if one opens.
    ''' </summary>
    Private Sub YeniDers(form As Form6, ad As String)
        Yanitla(Sub() Tikla(form.Label8), Doldur(Of Form7)(Sub(f7) f7.TextBox1.Text = ad, Function(f7) f7.Button1), Cevap(DialogResult.OK))
    End Sub

    ''' <summary>Types the text into the InputBox and presses OK.</summary>
    Private Shared Function Yaz(metin As String) As Func(Of Form, DialogResult)
        Return Function(f)
                   Kutu(f).Text = metin
                   Return DialogResult.OK
               End Function
    End Function

    ''' <summary>
    ''' Always opens Form9 from the row whose column 3 holds Mert Yol. Form9 is answered first and
    ''' the given answers after it, and an hds of 0 leaves the hour box untouched.
    ''' </summary>
    Private Sub Duzenle(form As Form6, ders As String, ogretmen As String, hds As Integer, ParamArray cevaplar() As Func(Of Form, DialogResult))
        Yanitla(Sub() CiftTikla(form.DataGridView5, Satir(form.DataGridView5, 3, "Mert Yol")),
                {Doldur(Of Form9)(Sub(f9)
                                      f9.ComboBox1.SelectedItem = ders : f9.ComboBox2.SelectedItem = ogretmen
                                      If hds > 0 Then f9.NumericUpDown1.Value = hds
                                  End Sub, Function(f9) f9.Button3)}.Concat(cevaplar).ToArray())
    End Sub

    ''' <summary>
    ''' Counts the rows naming the teacher across the three timetable tables.
    ''' </summary>
    Private Function Programda(ogretmen As String) As Long
        Return Deger("SELECT COUNT(*) FROM (SELECT ogretmen FROM ders_programi UNION ALL SELECT ogretmen FROM ders_programi_ogrenci UNION ALL SELECT ogretmen FROM yerlesmeyen_dersler) WHERE ogretmen='" & ogretmen & "'")
    End Function

    Private Const Ogretmenler As String = "SELECT group_concat(adi_soyadi||':'||bransi||':'||secen_ogr_say, ';') FROM ogretmenler"

    <Fact>
    Public Sub Form7_ve_Form8_listeye_ad_ekler_bos_ve_var_olani_reddeder()
        Dim form = Ac()
        Dim uzun = New String("x"c, 60)
        ' The course names are only spaces, an existing name, 60 characters and a padded name; the
        ' teacher loop does the same with an empty name.
        For Each ad In {"  ", "Satranc", uzun, "  Robotik  "}
            YeniDers(form, ad)
        Next
        For Each ad In {"", "Ece Su", uzun, "Can Er"}
            Yanitla(Sub() Tikla(form.Label9), Doldur(Of Form8)(Sub(f8) f8.TextBox1.Text = ad, Function(f8) f8.Button1), Cevap(DialogResult.OK))
        Next
        ' Only the four refusals open message boxes; accepted names open none.
        Assert.Equal({"Ders Adi Bos Birakilamaz.", "Satranc Dersi Listede Zaten Var.", "Ogretmen Adi Bos Birakilamaz.", "Ece Su Adli Ogretmen Listede Zaten Var."}, Mesajlar.Select(Function(m) m.Trim()))
        ' The long course name is cut to 39 characters and the padded one trimmed; teacher names
        ' are cut to 49.
        Assert.Equal({"Satranc", "Resim", uzun.Substring(0, 39), "Robotik"}, form.ComboBox1.Items.Cast(Of String))
        Assert.Equal({"Mert Yol", "Ece Su", uzun.Substring(0, 49), "Can Er"}, form.ComboBox2.Items.Cast(Of String))
        Assert.Equal("Robotik|Can Er", form.ComboBox1.Text & "|" & form.ComboBox2.Text)
        ' Adding names only fills the lists, so the two tables still hold two rows each.
        Assert.Equal(4L, Deger("SELECT (SELECT COUNT(*) FROM dersler) + (SELECT COUNT(*) FROM ogretmenler)"))
    End Sub

    <Fact>
    Public Sub Ders_eklenir_yeni_ada_kisa_ad_sorulur_ikinci_ogretmen_eklenir_kirmizilar_secilir()
        Dim form = Ac()
        YeniDers(form, "Robotik")
        ' Robotik has no short name yet, so the save asks for one in an InputBox, which is
        ' answered with ROB.
        Kaydet(form, "10", "Robotik", "Ece Su", Yaz("ROB"))
        ' Satranc already has SAT, so this save for a second teacher gets no prompt and no answer.
        Kaydet(form, "9", "Satranc", "Ece Su")
        Assert.Equal("Robotik|ROB|10|2|0|Ece Su;Satranc|SAT|9|2|0|Ece Su", Deger("SELECT group_concat(ders_adi||'|'||kisa_adi||'|'||sinif||'|'||hds||'|'||secen_ogr_say||'|'||ogretmeni, ';') FROM dersler WHERE ders_kodu NOT LIKE 'd%'"))
        ' Every teacher-course pair is a row of its own with a count of 0, so Ece Su now has three
        ' rows.
        Assert.Equal("Mert Yol:Satranc:12;Ece Su:Resim:1;Ece Su:Robotik:0;Ece Su:Satranc:0", Deger(Ogretmenler))
        Kaydet(form, "9", "Satranc", "Ece Su")
        ' The repeated pair is refused, and Single shows that no earlier save opened a message
        ' box.
        Assert.Contains("Zaten Sistemde Kayitli", Mesajlar.Single())
        ' Button5 checks the three Ece Su rows, while the Mert Yol row stays unchecked.
        form.Button5.PerformClick()
        Assert.Equal("3", form.Label7.Text)
        Assert.Equal("9|Resim|Ece Su;10|Robotik|Ece Su;9|Satranc|Ece Su", String.Join(";", form.DataGridView5.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells(0).Value = True).Select(Function(r) Hucreler(r, 1, 3))))
    End Sub

    <Fact>
    Public Sub Yeni_ders_adinin_kisa_adi_bos_uzun_ya_da_kullanilmis_olamaz()
        Dim form = Ac()
        YeniDers(form, "Robotik")
        ' Cancel on the InputBox, a short name over 10 letters, and SAT, which Satranc uses, are
        ' each refused with one message.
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
        HucreTikla(form.DataGridView5, Satir(form.DataGridView5, 3, "Mert Yol"))
        ' Checking the Satranc row and confirming deletes the course together with its selections.
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' Student 101 drops from 2 selections to 1 and 102 from 1 to 0, and s3 shows 1 as well.
        ' Mert Yol's teacher row stays, with a count of 0.
        Assert.Equal("Resim Resim:1 101:1;102:0 0;1", Deger("SELECT (SELECT group_concat(ders_adi) FROM dersler)||' '||(SELECT group_concat(dersin_adi||':'||sectigi_ders_say) FROM secimler)||' '||(SELECT group_concat(numarasi||':'||sectigi_ders_say, ';') FROM ogrenciler)||' '||(SELECT group_concat(secen_ogr_say, ';') FROM ogretmenler)"))
        ' Mert Yol leaves all three timetable tables, while Ece Su's three rows remain.
        Assert.Equal(0L, Programda("Mert Yol"))
        Assert.Equal(3L, Programda("Ece Su"))
        Assert.Equal(1, form.DataGridView5.Rows.Count)
    End Sub

    <Fact>
    Public Sub Isaretli_ogretmenin_dersleri_silinir_yeni_ve_yeniden_dizilen_satirlar_kisa_adla_eslesir()
        Dim form = Ac()
        ' The new row reuses the course name's short name; deleting its teacher clears that
        ' teacher's timetable rows of the course and the teacher's closed hours.
        Calistir("INSERT INTO ogretmen_kapatma VALUES ('o1'), ('o2')")
        ' A grade 10 Satranc row for Mert Yol, which the next step expects last in the grid.
        Kaydet(form, "10", "Satranc", "Mert Yol")
        HucreTikla(form.DataGridView5, form.DataGridView5.Rows.Count - 1)
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.No))
        Assert.Equal(3L, Deger("SELECT COUNT(*) FROM dersler"))
        ' Yes then OK deletes the checked teacher's courses, the teacher row and Satranc's
        ' selections, lowering 101 to 1 and 102 to 0.
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("Resim Ece Su Resim 101:1;102:0", Deger("SELECT (SELECT group_concat(ders_adi) FROM dersler)||' '||(SELECT group_concat(adi_soyadi) FROM ogretmenler)||' '||(SELECT group_concat(dersin_adi) FROM secimler)||' '||(SELECT group_concat(numarasi||':'||sectigi_ders_say, ';') FROM ogrenciler)"))
        Assert.Equal(0L, Programda("Mert Yol"))
        Assert.Equal("o2", Deger("SELECT group_concat(ogretmen_kodu) FROM ogretmen_kapatma"))
        ' The rebuilt list still deletes by short name.
        Assert.Equal(1, form.DataGridView5.Rows.Count)
        ' Resim is now the only row, and deleting it clears Ece Su from the timetable tables.
        HucreTikla(form.DataGridView5, 0)
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM dersler"))
        Assert.Equal(0L, Programda("Ece Su"))
    End Sub

    <Fact>
    Public Sub Form9_ders_adini_ogretmenini_saatini_degistirir_sayilar_tasinir()
        Dim form = Ac()
        Dim sira = Satir(form.DataGridView5, 3, "Mert Yol")
        ' Satranc becomes Resim with 4 weekly hours and keeps Mert Yol; Yes confirms and OK closes
        ' the success message.
        Duzenle(form, "Resim", "Mert Yol", 4, Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Guncellendi", Mesajlar.Last())
        ' d1 takes Resim's short name RES and keeps its 12 choosers.
        Assert.Equal("Resim|RES|9|4|12|Mert Yol", Deger("SELECT ders_adi||'|'||kisa_adi||'|'||sinif||'|'||hds||'|'||secen_ogr_say||'|'||ogretmeni FROM dersler WHERE ders_kodu='d1'"))
        ' The 12 choosers move from the Mert Yol:Satranc row to a new Mert Yol:Resim row, leaving
        ' the old row at 0.
        Assert.Equal("Mert Yol:Satranc:0;Ece Su:Resim:1;Mert Yol:Resim:12", Deger(Ogretmenler))
        ' s1 and s2 are renamed to Resim; s3 already held Resim.
        Assert.Equal("s1:Resim:Mert Yol:12;s2:Resim:Mert Yol:12;s3:Resim:Ece Su:1", Deger("SELECT group_concat(secim_kodu||':'||dersin_adi||':'||ogretmen||':'||secen_ogr_say, ';') FROM secimler"))
        Assert.Equal("Resim:RES:Mert Yol;Resim:RES:Ece Su", Deger("SELECT group_concat(ders_adi||':'||kisa_adi||':'||ogretmen, ';') FROM ders_programi"))
        Assert.Equal("Resim|Mert Yol|4", Hucreler(form.DataGridView5.Rows(sira), 2, 3))
        Assert.True(form.Enabled)
    End Sub

    <Fact>
    Public Sub Form9_dokunulmayan_haftalik_saati_korur_var_olan_dersi_reddeder()
        Dim form = Ac()
        ' Resim with Ece Su already exists, so Form9 refuses it with one message and asks no
        ' confirmation.
        Duzenle(form, "Resim", "Ece Su", 0, Cevap(DialogResult.OK))
        Assert.Contains("Daha Once Olusturulmus", Mesajlar.Last())
        ' The hours are left untouched, so d1 keeps 3 while its teacher and 12 choosers move to
        ' Ece Su.
        Duzenle(form, "Satranc", "Ece Su", 0, Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("Satranc|3|Ece Su", Deger("SELECT ders_adi||'|'||hds||'|'||ogretmeni FROM dersler WHERE ders_kodu='d1'"))
        Assert.Equal("Mert Yol:Satranc:0;Ece Su:Resim:1;Ece Su:Satranc:12", Deger(Ogretmenler))
    End Sub
End Class
