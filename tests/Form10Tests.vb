' Students of a course (Form10): drag between the course's and the class's lists.
Public Class Form10Tests
    Inherits Ortam

    ''' <summary>
    ''' Seeds three students, three courses and their teachers, plus one selection and one schedule
    ''' row for Ali Can in Satranc. Values follow table column order, so Satranc starts with one
    ''' chooser and Resim with nine. Form12Tests reuses this seed.
    ''' </summary>
    Friend Const Tohum As String =
        "INSERT INTO ogrenciler VALUES ('k1','9','A','9-A','101','Ali Can',1), ('k2','9','B','9-B','102','Ayse Kaya',0), ('k3','10','A','10-A','201','Veli Ak',0);" &
        "INSERT INTO dersler VALUES ('d1','Satranc','SAT','9',2,1,'Mert Yol',0), ('d2','Resim','RES','9',2,9,'Ece Su',0), ('d3','Robotik','ROB','10',2,0,'Can Er',0);" &
        "INSERT INTO ogretmenler VALUES ('o1','Mert Yol','Satranc',1), ('o2','Ece Su','Resim',9), ('o3','Can Er','Robotik',0);" &
        "INSERT INTO secimler VALUES ('s1','9','9-A','101','Ali Can',1,'Satranc','Mert Yol',1,'-');" &
        "INSERT INTO ders_programi_ogrenci (numarasi, adi_soyadi, dersin_kisa_adi, ogretmen) VALUES ('101','Ali Can','SAT','Mert Yol')"

    ''' <summary>
    ''' Puts three counts in one string: course d1's chooser count, teacher o1's, then
    ''' number:courses for each class-9 student. Right after seeding this gives "1 1 101:1,102:0".
    ''' </summary>
    Private Function Sayilar() As String
        Return Deger("SELECT (SELECT group_concat(secen_ogr_say) FROM dersler WHERE ders_kodu='d1') || ' ' || (SELECT group_concat(secen_ogr_say) FROM ogretmenler WHERE ogretmen_kodu='o1') || ' ' || (SELECT group_concat(numarasi || ':' || sectigi_ders_say) FROM ogrenciler WHERE sinifi='9')")
    End Function

    <Fact>
    Public Sub Derse_surukenen_ogrenci_eklenir_geri_surukenen_cikarilir_sayilar_izler()
        Calistir(Tohum)
        Dim form = Formlar.Form10
        form.Show()
        Assert.Equal("Satranc|Mert Yol|9", form.Label13.Text & "|" & form.Label14.Text & "|" & form.Label15.Text)
        Assert.Equal("9-A|101|Ali Can|1", Liste(form.DataGridView1))
        Assert.Equal("9-B|102|Ayse Kaya|0", Liste(form.DataGridView2))
        ' Drops Ayse Kaya's row from the class list onto the course list. This raises Satranc,
        ' Mert Yol and student 102 by one each.
        Surukle(form, "sag", form.DataGridView1, Satir(form.DataGridView2, 1, "102"))
        Assert.Equal("9-A|101|Ali Can|1;9-B|102|Ayse Kaya|1", Liste(form.DataGridView1))
        Assert.Equal(0, form.DataGridView2.Rows.Count)
        Assert.Equal(2, form.DataGridView5.Rows(0).Cells(3).Value)
        Assert.Equal("2 2 101:1,102:1", Sayilar())
        ' The new selection row gets its own generated key, so only s1 is checked by name. Both
        ' rows now carry the course's new count of 2.
        Assert.Equal("s1:101:1:2;?:102:1:2", Deger("SELECT group_concat(CASE secim_kodu WHEN 's1' THEN 's1' ELSE '?' END || ':' || numarasi || ':' || sectigi_ders_say || ':' || secen_ogr_say, ';') FROM secimler"))
        ' The added selection copies the student's class and the course's name and teacher, with
        ' "-" as its group.
        Assert.Equal("9|9-B|102|Ayse Kaya|Satranc|Mert Yol|-", String.Join("|", Sorgu("SELECT sinif, sinif_adi, numarasi, ogrenci, dersin_adi, ogretmen, grup FROM secimler WHERE numarasi='102'").Rows(0).ItemArray))
        ' Moving Ali Can back out lowers the counts again and deletes his selection row.
        Surukle(form, "sol", form.DataGridView2, Satir(form.DataGridView1, 1, "101"))
        Assert.Equal("9-B|102|Ayse Kaya|1", Liste(form.DataGridView1))
        Assert.Equal("9-A|101|Ali Can|0", Liste(form.DataGridView2))
        Assert.Equal("1 1 101:0,102:1", Sayilar())
        Assert.Equal("102:1", Deger("SELECT group_concat(numarasi || ':' || secen_ogr_say) FROM secimler"))
        ' His schedule row for the course goes too, so no trace of Satranc is left for him.
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM ders_programi_ogrenci"))
    End Sub

    <Fact>
    Public Sub Ayni_listeye_birakmak_bir_sey_degistirmez_on_ogrencide_kirmizi_kalkar()
        Calistir(Tohum)
        Dim form = Formlar.Form10
        form.Show()
        ' Dropping a row back onto the list it came from, on either side, must leave every count
        ' unchanged.
        Surukle(form, "sol", form.DataGridView1, 0)
        Surukle(form, "sag", form.DataGridView2, 0)
        Assert.Equal("1 1 101:1,102:0", Sayilar())
        Assert.Equal(1, form.DataGridView1.Rows.Count)
        ' Choosing Resim reloads the labels and lists; both class-9 students are then free to add.
        form.DataGridView5.CurrentCell = form.DataGridView5.Rows(1).Cells(0)
        Assert.Equal("Resim", form.Label13.Text)
        Assert.Equal("9-A|101|Ali Can|1;9-B|102|Ayse Kaya|0", Liste(form.DataGridView2))
        ' Resim, with nine choosers, is shown red. The next drag brings it to ten and clears the
        ' colour.
        Assert.Equal(Drawing.Color.FromArgb(255, 102, 102), form.DataGridView5.Rows(1).Cells(1).Style.BackColor)
        Surukle(form, "sag", form.DataGridView1, 0)
        Assert.Equal(10, form.DataGridView5.Rows(1).Cells(3).Value)
        Assert.Equal(Drawing.Color.Empty, form.DataGridView5.Rows(1).Cells(1).Style.BackColor)
        Assert.Equal(10L, Deger("SELECT secen_ogr_say FROM dersler WHERE ders_kodu='d2'"))
    End Sub
End Class
