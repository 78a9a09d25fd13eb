' Courses of a student (Form12): drag between the student's and the class's course lists.
Public Class Form12Tests
    Inherits Ortam

    ''' <summary>
    ''' Selects the student with the given number in the left grid, which loads that student's
    ''' lists. It returns the form so calls can be chained.
    ''' </summary>
    Private Function Ogrenci(form As Form12, no As String) As Form12
        form.DataGridView5.CurrentCell = form.DataGridView5.Rows(Satir(form.DataGridView5, 1, no)).Cells(0)
        Return form
    End Function

    ''' <summary>
    ''' Gives the class-9 course counts, every teacher's count and student 101's course count. After
    ''' seeding this gives "1,9 1,9,0 1".
    ''' </summary>
    Private Function Sayilar() As String
        Return Deger("SELECT (SELECT group_concat(secen_ogr_say) FROM dersler WHERE sinif='9') || ' ' || (SELECT group_concat(secen_ogr_say) FROM ogretmenler) || ' ' || (SELECT sectigi_ders_say FROM ogrenciler WHERE numarasi='101')")
    End Function

    <Fact>
    Public Sub Ogrenciye_surukenen_ders_eklenir_geri_surukenen_silinir_sayilar_izler()
        Calistir(Form10Tests.Tohum)
        Dim form = Formlar.Form12
        form.Show()
        Ogrenci(form, "101")
        Assert.Equal("Ali Can|101|9-A", form.Label13.Text & "|" & form.Label14.Text & "|" & form.Label15.Text)
        Assert.Equal("9-A|Satranc|Mert Yol|1", Liste(form.DataGridView1))
        Assert.Equal("9|Resim|Ece Su|9", Liste(form.DataGridView2))
        ' Adding Resim raises Resim and Ece Su from 9 to 10 and student 101 from 1 to 2.
        Surukle(form, "sag", form.DataGridView1, 0)
        Assert.Equal("9-A|Satranc|Mert Yol|1;9-A|Resim|Ece Su|10", Liste(form.DataGridView1))
        Assert.Equal(0, form.DataGridView2.Rows.Count)
        Assert.Equal(2, form.DataGridView5.CurrentRow.Cells(3).Value)
        Assert.Equal("1,10 1,10,0 2", Sayilar())
        Assert.Equal("9|9-A|101|Ali Can|2|Resim|Ece Su|10|-", String.Join("|", Sorgu("SELECT sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup FROM secimler WHERE dersin_adi='Resim'").Rows(0).ItemArray))
        ' Every existing selection row of the student is updated to the new course count, not only
        ' the new row.
        Assert.Equal(2L, Deger("SELECT sectigi_ders_say FROM secimler WHERE secim_kodu='s1'"))
        ' Removing Satranc drops it to 0 and the student to 1; its selection and schedule rows are
        ' deleted.
        Surukle(form, "sol", form.DataGridView2, 0)
        Assert.Equal("9-A|Resim|Ece Su|10", Liste(form.DataGridView1))
        Assert.Equal("9|Satranc|Mert Yol|0", Liste(form.DataGridView2))
        Assert.Equal("0,10 0,10,0 1", Sayilar())
        Assert.Equal("Resim:1", Deger("SELECT group_concat(dersin_adi || ':' || sectigi_ders_say) FROM secimler"))
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM ders_programi_ogrenci"))
    End Sub

    <Fact>
    Public Sub Baska_sinifin_dersi_cikarilmaz_ayni_listeye_birakmak_bir_sey_degistirmez()
        ' Gives 101 a second selection in the class-10 course Robotik, so the student starts at
        ' two courses.
        Calistir(Form10Tests.Tohum & ";UPDATE ogrenciler SET sectigi_ders_say=2 WHERE numarasi='101';" &
                 "INSERT INTO secimler VALUES ('s2','10','9-A','101','Ali Can',2,'Robotik','Can Er',1,'-')")
        Dim form = Formlar.Form12
        form.Show()
        Ogrenci(form, "101")
        Surukle(form, "sag", form.DataGridView2, 0)
        Surukle(form, "sol", form.DataGridView1, 0)
        ' Removing the class-10 course is refused with a message, which is answered OK.
        Yanitla(Sub() Surukle(form, "sol", form.DataGridView2, Satir(form.DataGridView1, 1, "Robotik")), Cevap(DialogResult.OK))
        Assert.Contains("Ogrencinin Ait Oldugu Sinifa Ait Bir Ders Degildir", Mesajlar.Single())
        ' After the refusal, no wait panel is left showing.
        Assert.False(form.ExcelBekle.Visible Or form.Panel4.Visible)
        ' Nothing was removed: both selections stay, and the counts are as seeded apart from the
        ' student's two courses.
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM secimler WHERE numarasi='101'"))
        Assert.Equal("1,9 1,9,0 2", Sayilar())
        Assert.Equal(2, form.DataGridView1.Rows.Count)
    End Sub
End Class
