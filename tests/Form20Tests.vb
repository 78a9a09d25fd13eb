''' <summary>
''' Checks Form20's five printouts, each of which a button writes as a worksheet that these tests
''' read back as text. Ac fills in school details, two courses with their timetable, lesson times,
''' selections and students' lessons. It then shows the form with TextBox1 set to the term name used
''' in titles. Sayfa presses a button and reads the single .txt file in Klasor; Baslik holds the
''' three heading lines most sheets begin with, built from the kaymakamlik and kurum_adi values set
''' in Ac.
''' </summary>
Public Class Form20Tests
    Inherits Ortam

    ' Two courses: MATEMATIK (grade 5, two groups) and INGILIZCE (grade 6, one group, one lesson in the 15th hour).
    Private Function Ac() As Form20
        ' gun counts from Monday at 0 and saat from 0, so (3,14) prints as Thursday's 15th lesson.
        ' DENIZ AK and FATMA GUL are left at "-", so only the unplaced-preferences sheet lists
        ' them.
        Calistir("UPDATE sabit_bilgiler SET kurum_adi='ATA ORTAOKULU', mudur='ALI VELI', kaymakamlik='MERKEZ KAYMAKAMLIGI';" &
            "INSERT INTO dersler VALUES ('d1','MATEMATIK','MAT','5',2,3,'AHMET YILMAZ',2), ('d2','INGILIZCE','ING','6',2,1,'AYSE KARA',1);" &
            "INSERT INTO giris_cikis_saatleri VALUES (1,'08:00','08:40','pazartesi'), (2,'08:50','09:30','pazartesi'), (1,'10:00','10:40','cumartesi');" &
            "INSERT INTO ders_programi VALUES ('p1','5','MATEMATIK','MAT','o1','AHMET YILMAZ','GRUP 1',2,1,'LAB'), ('p2','5','MATEMATIK','MAT','o1','AHMET YILMAZ','GRUP 1',0,0,'LAB')," &
            " ('p3','5','MATEMATIK','MAT','o1','AHMET YILMAZ','GRUP 2',1,0,'A-1'), ('p4','6','INGILIZCE','ING','o2','AYSE KARA','GRUP 1',0,1,'B-2'), ('p5','6','INGILIZCE','ING','o2','AYSE KARA','GRUP 1',3,14,'B-2');" &
            "INSERT INTO secimler VALUES ('s1','5','5-B','103','CEM ER',1,'MATEMATIK','AHMET YILMAZ',3,'GRUP 1'), ('s2','5','5-A','101','ALI CAN',1,'MATEMATIK','AHMET YILMAZ',3,'GRUP 1')," &
            " ('s3','5','5-A','102','BEKIR SAN',1,'MATEMATIK','AHMET YILMAZ',3,'GRUP 2'), ('s4','5','5-B','104','DENIZ AK',1,'MATEMATIK','AHMET YILMAZ',3,'-')," &
            " ('s5','6','6-A','201','EMRE TAS',1,'INGILIZCE','AYSE KARA',1,'GRUP 1'), ('s6','6','6-A','202','FATMA GUL',1,'INGILIZCE','AYSE KARA',1,'-');" &
            "INSERT INTO ders_programi_ogrenci VALUES ('k1','5','103','CEM ER','MAT','AHMET YILMAZ',0,0,'Pazartesi','','LAB','GRUP 1','EVET','5-B'), ('k2','5','103','CEM ER','MAT','AHMET YILMAZ',2,1,'Carsamba','','LAB','GRUP 1','EVET','5-B')," &
            " ('k3','5','101','ALI CAN','MAT','AHMET YILMAZ',2,1,'Carsamba','','LAB','GRUP 1','EVET','5-A'), ('k4','5','101','ALI CAN','MAT','AHMET YILMAZ',0,0,'Pazartesi','','LAB','GRUP 1','EVET','5-A')," &
            " ('k5','5','102','BEKIR SAN','MAT','AHMET YILMAZ',1,0,'Sali','','A-1','GRUP 2','EVET','5-A'), ('k6','6','201','EMRE TAS','ING','AYSE KARA',0,1,'Pazartesi','','B-2','GRUP 1','EVET','6-A')," &
            " ('k7','6','201','EMRE TAS','ING','AYSE KARA',3,14,'Persembe','','B-2','GRUP 1','EVET','6-A')")
        Dim form = Formlar.Form20
        form.Show()
        form.TextBox1.Text = "GUZ"
        Return form
    End Function

    ' The sheet the stand-in wrote: one string a filled row, cells joined by "|", trailing blanks dropped.
    Private Function Sayfa(ByVal dugme As Button) As String()
        Yanitla(Sub() dugme.PerformClick())
        ' Single throws unless exactly one .txt file is in Klasor, which holds because each test
        ' prints only once.
        Dim dosya = IO.Directory.GetFiles(Klasor, "*.txt").Single()
        ' Tabs become "|" and trailing separators and spaces are trimmed, so a row ending in a
        ' colon, a space and empty cells compares as "Ders Zamanı||:".
        Return IO.File.ReadAllLines(dosya).Select(Function(s) s.Replace(vbTab, "|").TrimEnd("|"c, " "c)).Where(Function(s) s <> "").ToArray()
    End Function

    Private Shared ReadOnly Baslik As String() = {"T.C.", "MERKEZ KAYMAKAMLIGI", "ATA ORTAOKULU"}

    <Fact>
    Public Sub Kurs_programi_her_dersi_gun_ve_saat_sirasiyla_sayilariyla_yazar()
        Dim form = Ac()
        ' Rows come in day and then hour order, and the printed hour is saat + 1. Öğr.Sa. counts
        ' students placed in the group, so MATEMATIK GRUP 1 has 2 while INGILIZCE has 1, because
        ' FATMA GUL is still at "-".
        Assert.Equal(Baslik.Concat({"GUZ KURS PROGRAMI " & form.DateTimePicker1.Text, "Gün|Saat|Dersin Adı|HDS|Öğr.Sa.|Derslik|Öğretmeni",
            "PAZARTESİ|1.Ders|5-MATEMATIK(GRUP 1)|2|2|LAB|AHMET YILMAZ", "PAZARTESİ|2.Ders|6-INGILIZCE(GRUP 1)|2|1|B-2|AYSE KARA",
            "SALI|1.Ders|5-MATEMATIK(GRUP 2)|2|1|A-1|AHMET YILMAZ", "ÇARŞAMBA|2.Ders|5-MATEMATIK(GRUP 1)|2|2|LAB|AHMET YILMAZ",
            "PERŞEMBE|15.Ders|6-INGILIZCE(GRUP 1)|2|1|B-2|AYSE KARA", "|||||Okul Müdürü", "|||||ALI VELI"}), Sayfa(form.Button7))
    End Sub

    <Fact>
    Public Sub Ogrenci_listesi_her_grubu_zamani_yeri_ve_ogrencileriyle_yazar()
        Dim form = Ac()
        ' Each group section repeats the headings, gives its lesson times, place and teacher,
        ' numbers its placed students from 1, and ends with the principal's signature lines.
        Dim bolum = Function(grup As String, zaman As String, yer As String, ogretmen As String, ogrenciler As String()) Baslik.Concat({grup,
            "Ders Zamanı||: " & zaman, "Haftalık Ders Saati||: 2", "Dersin Yeri||: " & yer, "Dersin Öğretmeni||: " & ogretmen,
            "Sıra|Sınıfı|Öğrenci No|Adı Soyadı|Açıklama"}).Concat(ogrenciler).Concat({"|||Okul Müdürü", "|||ALI VELI"})
        ' DENIZ AK, still at "-", appears in no MATEMATIK list.
        Assert.Equal(bolum("MATEMATIK(GRUP 1)", "ÇARŞAMBA 2. Ders, PAZARTESİ 1. Ders", "LAB", "AHMET YILMAZ", {"1|5-B|103|CEM ER", "2|5-A|101|ALI CAN"}).Concat(
            bolum("MATEMATIK(GRUP 2)", "SALI 1. Ders", "A-1", "AHMET YILMAZ", {"1|5-A|102|BEKIR SAN"})).Concat(
            bolum("INGILIZCE(GRUP 1)", "PAZARTESİ 2. Ders, PERŞEMBE 15. Ders", "B-2", "AYSE KARA", {"1|6-A|201|EMRE TAS"})), Sayfa(form.Button1))
    End Sub

    <Fact>
    Public Sub Ogrenci_listesinde_programsiz_grubun_yeri_bos_kalir()
        Dim form = Ac()
        Calistir("DELETE FROM ders_programi WHERE grup_adi='GRUP 2'")
        Dim satirlar = Sayfa(form.Button1)
        Dim i = Array.IndexOf(satirlar, "MATEMATIK(GRUP 2)")
        ' With the group's lessons deleted, its time and place stay blank, while the weekly hours
        ' still show 2.
        Assert.Equal({"Ders Zamanı||:", "Haftalık Ders Saati||: 2", "Dersin Yeri||:"}, satirlar.Skip(i + 1).Take(3))
    End Sub

    <Fact>
    Public Sub Ogretmen_listesi_her_ogretmenin_haftasini_yazar_ve_yalniz_bos_gec_saatleri_siler()
        Dim form = Ac()
        ' The hour header runs 1 to 13 and then 15: hour 14 is dropped because no lesson uses it,
        ' while 15 stays for AYSE KARA's Thursday lesson and the empty hours before it stay too.
        Dim ogretmen = Function(ad As String, dersler As String(), toplam As Integer) Baslik.Concat({"Sayın " & ad,
            CDate(form.DateTimePicker3.Text) & " Tarihinde Başlayan D.Y. Kurs Programınız Aşağıdaki Gibidir.|||||||||||Kaşif d.y.k. programı",
            "Ders|" & String.Join("|", Enumerable.Range(1, 13)) & "|15", "H.İÇİ|08:00 08:40|08:50 09:30", "H.SONU|10:00 10:40"}).Concat(dersler).Concat(
            {"Cuma", "Cumartesi", "Pazar", "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & toplam, "Aslını Aldım||||||||||ALI VELI", "..... / ..... / .....||||||||||Okul Müdürü"})
        ' A lesson sits in the column of its hour, so Çarşamba's second hour follows one empty
        ' cell and Perşembe's hour 15 follows 14 separators; the totals 3 and 2 count each
        ' teacher's lessons.
        Assert.Equal(ogretmen("AHMET YILMAZ", {"Pazartesi|5 - mat (gr1) - lab", "Salı|5 - mat (gr2) - a-1", "Çarşamba||5 - mat (gr1) - lab", "Perşembe"}, 3).Concat(
            ogretmen("AYSE KARA", {"Pazartesi||6 - ing (gr1) - b-2", "Salı", "Çarşamba", "Perşembe" & New String("|"c, 14) & "6 - ing (gr1) - b-2"}, 2)), Sayfa(form.Button3))
    End Sub

    <Fact>
    Public Sub Sinif_duyurusu_her_sinifin_ogrencilerini_ders_saatleriyle_yazar()
        Dim form = Ac()
        ' The columns are only the time slots used somewhere in the timetable, in day and hour
        ' order, and every class shares them.
        Dim sinif = Function(ad As String, ogrenciler As String()) {"KURS PROGRAMI (" & form.DateTimePicker2.Text & ")", "SINIFIN ADI : " & ad,
            "S.No|Öğr. No|Adı Soyadı|PAZARTESİ 1.Ders|PAZARTESİ 2.Ders|SALI 1.Ders|ÇARŞAMBA 2.Ders|PERŞEMBE 15.Ders"}.Concat(ogrenciler)
        ' Classes come in name order and students in number order within a class; DENIZ AK has no
        ' lessons and is not listed under 5-B.
        Assert.Equal(sinif("5-A", {"1|101|ALI CAN|MAT (grp1) - LAB|||MAT (grp1) - LAB", "2|102|BEKIR SAN|||MAT (grp2) - A-1"}).Concat(
            sinif("5-B", {"1|103|CEM ER|MAT (grp1) - LAB|||MAT (grp1) - LAB"})).Concat(
            sinif("6-A", {"1|201|EMRE TAS||ING (grp1) - B-2|||ING (grp1) - B-2"})), Sayfa(form.Button2))
    End Sub

    <Fact>
    Public Sub Yerlesemeyen_tercihler_yalniz_yerlesmeyenleri_ve_toplamlari_yazar()
        Dim form = Ac()
        ' Only selections still at "-" are listed, and the totals set all 6 selections against the
        ' 2 unplaced ones.
        Assert.Equal({"YERLEŞTİRİLEMEYEN TERCİHLER", "Numarası|Adı Soyadı|Sınıfı|Seçtiği Ders|Öğretmeni", "104|DENIZ AK|5-B|MATEMATIK|AHMET YILMAZ",
            "202|FATMA GUL|6-A|INGILIZCE|AYSE KARA", "Toplam Tercih Sayisi : 6", "Yerleşmeyen Tercih Sayisi : 2"}, Sayfa(form.Button8))
    End Sub

    <Fact>
    Public Sub Bos_veritabaninda_her_dokum_uyarir_ve_kitap_acmaz()
        Dim form = Formlar.Form20
        form.Show()
        For Each dugme In {form.Button7, form.Button1, form.Button3, form.Button2, form.Button8}
            Yanitla(Sub() dugme.PerformClick())
        Next
        ' Every button warns once on the empty database; the third one, Button3's teacher list,
        ' reports the missing timetable.
        Assert.Equal(5, Mesajlar.Count)
        Assert.Contains("Ders Programi Bulunamadi", Mesajlar(2))
        ' Students' lessons with no course timetable: the class notice warns too.
        Calistir("INSERT INTO ders_programi_ogrenci VALUES ('k1','5','103','CEM ER','MAT','AHMET YILMAZ',0,0,'Pazartesi','','LAB','GRUP 1','EVET','5-B')")
        Yanitla(Sub() form.Button2.PerformClick())
        Assert.Contains("Henuz Ders Programi Yapilmamis", Mesajlar.Last())
        ' After the warnings no waiting panel is left visible and no sheet has been written.
        Assert.False(form.ExcelBekle.Visible)
        Assert.Empty(IO.Directory.GetFiles(Klasor, "*.txt"))
    End Sub
End Class
