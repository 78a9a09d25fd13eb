''' <summary>
''' Checks Form15's group-count step: the constructor seeds one open-hours row, three courses with
''' no groups yet, and one row in each table that a successful save clears. Button2 computes the
''' groups and Button3 saves them after a Yes/OK confirmation; Gruplar reads the stored counts back
''' as "code=count" in code order.
''' </summary>
Public Class Form15Tests
    Inherits Ortam

    Public Sub New()
        Calistir("INSERT INTO musait_saatler VALUES (0, 0, 4);" &
                 "INSERT INTO dersler VALUES ('k1', 'Resim', 'RES', '9', 2, 50, 'Ali', 0), ('k2', 'Resim', 'RES', '10', 2, 24, 'Ali', 0), ('k3', 'Muzik', 'MUZ', '9', 2, 5, 'Veli', 0);" &
                 "INSERT INTO ders_programi (program_kodu) VALUES ('p1'); INSERT INTO ders_programi_ogrenci (program_kodu) VALUES ('p1'); INSERT INTO cakisanlar (numarasi) VALUES ('1')")
    End Sub

    Private Function Gruplar() As String
        Return String.Join(" ", Sorgu("SELECT ders_kodu || '=' || grup_sayisi FROM dersler ORDER BY ders_kodu").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Function

    <Fact>
    Public Sub Grup_sayilari_hesaplanir_kaydedilir_ve_ders_programi_silinir()
        Dim form = Formlar.Form15
        form.Show()
        form.Button2.PerformClick()
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal("k1=2 k2=1 k3=1", Gruplar())
        Assert.Equal(0L, Deger("SELECT (SELECT COUNT(*) FROM ders_programi) + (SELECT COUNT(*) FROM ders_programi_ogrenci) + (SELECT COUNT(*) FROM cakisanlar)"))
        Assert.Contains("Basariyla Kaydedildi", Mesajlar.Last())
    End Sub

    <Fact>
    Public Sub Haftalik_saati_asan_ogretmen_kirmizi_olur_ve_kaydi_engeller()
        Dim form = Formlar.Form15
        form.Show()
        ' With NumericUpDown1 at 10 a teacher goes over the weekly limit, so the save is refused
        ' with a Kirmizi warning, no group count is written and ders_programi keeps its row.
        form.NumericUpDown1.Value = 10
        form.Button2.PerformClick()
        Assert.Equal("6", form.Label12.Text)
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Kirmizi", Mesajlar.Last())
        Assert.Equal("k1=0 k2=0 k3=0", Gruplar())
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM ders_programi"))
    End Sub
End Class
