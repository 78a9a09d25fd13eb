''' <summary>
''' Checks Form24's list handling. Rows put into DataGridView5 are processed by Button4, saved by
''' Button3 after Yes and OK answers, and cleared by Button2, after which processing and saving each
''' give a warning.
''' </summary>
Public Class Form24Tests
    Inherits Ortam

    ' The web page reading step is not written, so the list is filled here as it would be.
    <Fact>
    Public Sub Liste_islenir_kaydedilir_ve_temizlenince_reddedilir()
        Dim form = Formlar.Form24
        form.Show()
        Assert.Null(form.WebBrowser1.Document)
        form.DataGridView5.Rows.Add("9", "A", "101", "ALI VELI", "Matematik", "AHMET YILMAZ")
        form.DataGridView5.Rows.Add("9", "A", "102", "CAN DEMIR", "Matematik", "AHMET YILMAZ")
        ' Two students of one class, sharing one course and teacher, give the label counts 1, 1, 2
        ' and 1.
        form.Button4.PerformClick()
        Assert.Equal({"1", "1", "2", "1"}, {form.Label12.Text, form.Label13.Text, form.Label14.Text, form.Label16.Text})
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Kaydedildi", Mesajlar.Last())
        ' Grade "9" and section "A" are stored together as the class name "9-A".
        Assert.Equal("1 1 2 2 9-A", Deger("SELECT (SELECT COUNT(*) FROM siniflar) || ' ' || (SELECT COUNT(*) FROM ogretmenler) || ' ' || (SELECT COUNT(*) FROM ogrenciler) || ' ' || (SELECT COUNT(*) FROM secimler) || ' ' || (SELECT sinif_adi FROM ogrenciler LIMIT 1)"))
        ' The course's student count is the number of rows that name it, here 2.
        Assert.Equal(2L, Deger("SELECT secen_ogr_say FROM dersler WHERE ders_adi = 'Matematik' AND ogretmeni = 'AHMET YILMAZ'"))
        form.Button2.PerformClick()
        Assert.Equal(0, form.DataGridView1.Rows.Count + form.DataGridView3.Rows.Count + form.DataGridView5.Rows.Count)
        Yanitla(Sub()
                    form.Button4.PerformClick()
                    form.Button3.PerformClick()
                End Sub)
        ' The two warnings come after the two messages from the earlier save, so they are at
        ' indexes 2 and 3.
        Assert.Equal(4, Mesajlar.Count)
        Assert.Contains("Ebadan Hicbir Bilgi Alinmamis", Mesajlar(2))
        Assert.Contains("Hicbir Bilgi Bulunamadi", Mesajlar(3))
    End Sub
End Class
