''' <summary>
''' Uses the ders_programi_ogrenci table adapter directly. Inserts bind their values in parameter
''' order, and Cakisma_Say matches only when its arguments come in that order. A Nothing teacher is
''' stored as empty text, and Fill types saat as numbers.
''' </summary>
Public Class VeriKatmaniTests
    Inherits Ortam

    <Fact>
    Public Sub Sorgular_degerleri_sirasiyla_baglar_bos_metni_kaydeder_ve_sayilari_sayi_olarak_doldurur()
        Dim program As New veriler_belnodorDataSetTableAdapters.ders_programi_ogrenciTableAdapter()
        program.Insert("p1", "9", "12", "Ali Can", "RES", Nothing, 2, 10, "Carsamba", "", "-", "GRUP 1", "EVET", "9-A")
        program.Insert("p2", "9", "12", "Ali Can", "MUZ", "Veli", 2, 9, "Carsamba", "", "-", "GRUP 1", "EVET", "9-A")
        Assert.Equal(1, program.Cakisma_Say("Ali Can", "12", 2, 10))
        Assert.Equal(0, program.Cakisma_Say("12", "Ali Can", 2, 10))
        Assert.Equal(1L, Deger("SELECT COUNT(*) FROM ders_programi_ogrenci WHERE ogretmen = ''"))

        Dim veri As New veriler_belnodorDataSet()
        Assert.Equal(2, program.Fill(veri.ders_programi_ogrenci))
        ' Sorting on saat gives 9 before 10 only because the column holds numbers; as text, 10
        ' would come first.
        Dim gorunum As New DataView(veri.ders_programi_ogrenci, "", "saat", DataViewRowState.CurrentRows)
        Assert.Equal({9, 10}, gorunum.Cast(Of DataRowView).Select(Function(r) CInt(r("saat"))))
        ' With ClearBeforeFill off, a second Fill adds the same two rows again.
        program.ClearBeforeFill = False
        program.Fill(veri.ders_programi_ogrenci)
        Assert.Equal(4, veri.ders_programi_ogrenci.Rows.Count)
    End Sub
End Class
