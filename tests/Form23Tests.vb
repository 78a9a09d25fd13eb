''' <summary>
''' Checks that Form23's Button12 deletes data only after a Yes answer. No leaves the dersler,
''' secimler and ogrenciler rows in place. Yes empties those tables but keeps the single
''' sabit_bilgiler row, followed by a success message.
''' </summary>
Public Class Form23Tests
    Inherits Ortam

    <Fact>
    Public Sub Tum_veriler_evet_ile_silinir_hayir_ile_kalir()
        Calistir("INSERT INTO dersler (ders_kodu) VALUES ('1'); INSERT INTO secimler (secim_kodu) VALUES ('2'); INSERT INTO ogrenciler (ogrenci_kodu) VALUES ('3')")
        Dim form = Formlar.Form23
        form.Show()
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.No))
        Assert.Equal(3L, Deger("SELECT (SELECT COUNT(*) FROM dersler) + (SELECT COUNT(*) FROM secimler) + (SELECT COUNT(*) FROM ogrenciler)"))
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal(0L, Deger("SELECT (SELECT COUNT(*) FROM dersler) + (SELECT COUNT(*) FROM secimler) + (SELECT COUNT(*) FROM ogrenciler)"))
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM sabit_bilgiler"))
        Assert.Contains("BASARIYLA SILINDI", Mesajlar.Last())
    End Sub
End Class
