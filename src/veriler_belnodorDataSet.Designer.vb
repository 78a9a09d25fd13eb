' The typed DataSet of veriler_belnodor.mdb and its TableAdapters. Access is not to be had here, so the
' adapters run their queries on the same file through SQLite (Mono.Data.Sqlite); the tables and their
' columns are in veriler_belnodor.sql.
Partial Public Class veriler_belnodorDataSet
    Inherits Global.System.Data.DataSet

    Private tableanaliz As analizDataTable
    Private tablecakisanlar As cakisanlarDataTable
    Private tableders_programi As ders_programiDataTable
    Private tableders_programi_ogrenci As ders_programi_ogrenciDataTable
    Private tabledersler As derslerDataTable
    Private tablederslikler As dersliklerDataTable
    Private tablegiris_cikis_saatleri As giris_cikis_saatleriDataTable
    Private tablemusait_saatler As musait_saatlerDataTable
    Private tableogrenciler As ogrencilerDataTable
    Private tableogretmen_kapatma As ogretmen_kapatmaDataTable
    Private tableogretmenler As ogretmenlerDataTable
    Private tablesabit_bilgiler As sabit_bilgilerDataTable
    Private tablesecimler As secimlerDataTable
    Private tablesiniflar As siniflarDataTable
    Private tableyerlesmeyen_dersler As yerlesmeyen_derslerDataTable

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "veriler_belnodorDataSet"
        Me.tableanaliz = New analizDataTable()
        MyBase.Tables.Add(Me.tableanaliz)
        Me.tablecakisanlar = New cakisanlarDataTable()
        MyBase.Tables.Add(Me.tablecakisanlar)
        Me.tableders_programi = New ders_programiDataTable()
        MyBase.Tables.Add(Me.tableders_programi)
        Me.tableders_programi_ogrenci = New ders_programi_ogrenciDataTable()
        MyBase.Tables.Add(Me.tableders_programi_ogrenci)
        Me.tabledersler = New derslerDataTable()
        MyBase.Tables.Add(Me.tabledersler)
        Me.tablederslikler = New dersliklerDataTable()
        MyBase.Tables.Add(Me.tablederslikler)
        Me.tablegiris_cikis_saatleri = New giris_cikis_saatleriDataTable()
        MyBase.Tables.Add(Me.tablegiris_cikis_saatleri)
        Me.tablemusait_saatler = New musait_saatlerDataTable()
        MyBase.Tables.Add(Me.tablemusait_saatler)
        Me.tableogrenciler = New ogrencilerDataTable()
        MyBase.Tables.Add(Me.tableogrenciler)
        Me.tableogretmen_kapatma = New ogretmen_kapatmaDataTable()
        MyBase.Tables.Add(Me.tableogretmen_kapatma)
        Me.tableogretmenler = New ogretmenlerDataTable()
        MyBase.Tables.Add(Me.tableogretmenler)
        Me.tablesabit_bilgiler = New sabit_bilgilerDataTable()
        MyBase.Tables.Add(Me.tablesabit_bilgiler)
        Me.tablesecimler = New secimlerDataTable()
        MyBase.Tables.Add(Me.tablesecimler)
        Me.tablesiniflar = New siniflarDataTable()
        MyBase.Tables.Add(Me.tablesiniflar)
        Me.tableyerlesmeyen_dersler = New yerlesmeyen_derslerDataTable()
        MyBase.Tables.Add(Me.tableyerlesmeyen_dersler)
    End Sub

    Public ReadOnly Property analiz() As analizDataTable
        Get
            Return Me.tableanaliz
        End Get
    End Property

    Public ReadOnly Property cakisanlar() As cakisanlarDataTable
        Get
            Return Me.tablecakisanlar
        End Get
    End Property

    Public ReadOnly Property ders_programi() As ders_programiDataTable
        Get
            Return Me.tableders_programi
        End Get
    End Property

    Public ReadOnly Property ders_programi_ogrenci() As ders_programi_ogrenciDataTable
        Get
            Return Me.tableders_programi_ogrenci
        End Get
    End Property

    Public ReadOnly Property dersler() As derslerDataTable
        Get
            Return Me.tabledersler
        End Get
    End Property

    Public ReadOnly Property derslikler() As dersliklerDataTable
        Get
            Return Me.tablederslikler
        End Get
    End Property

    Public ReadOnly Property giris_cikis_saatleri() As giris_cikis_saatleriDataTable
        Get
            Return Me.tablegiris_cikis_saatleri
        End Get
    End Property

    Public ReadOnly Property musait_saatler() As musait_saatlerDataTable
        Get
            Return Me.tablemusait_saatler
        End Get
    End Property

    Public ReadOnly Property ogrenciler() As ogrencilerDataTable
        Get
            Return Me.tableogrenciler
        End Get
    End Property

    Public ReadOnly Property ogretmen_kapatma() As ogretmen_kapatmaDataTable
        Get
            Return Me.tableogretmen_kapatma
        End Get
    End Property

    Public ReadOnly Property ogretmenler() As ogretmenlerDataTable
        Get
            Return Me.tableogretmenler
        End Get
    End Property

    Public ReadOnly Property sabit_bilgiler() As sabit_bilgilerDataTable
        Get
            Return Me.tablesabit_bilgiler
        End Get
    End Property

    Public ReadOnly Property secimler() As secimlerDataTable
        Get
            Return Me.tablesecimler
        End Get
    End Property

    Public ReadOnly Property siniflar() As siniflarDataTable
        Get
            Return Me.tablesiniflar
        End Get
    End Property

    Public ReadOnly Property yerlesmeyen_dersler() As yerlesmeyen_derslerDataTable
        Get
            Return Me.tableyerlesmeyen_dersler
        End Get
    End Property

    Public Class analizDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("analiz")
            Me.Columns.Add("satir_no", GetType(Integer))
            Me.Columns.Add("sutun_no", GetType(Integer))
            Me.Columns.Add("deger", GetType(Integer))
        End Sub
    End Class

    Public Class cakisanlarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("cakisanlar")
            Me.Columns.Add("numarasi", GetType(String))
            Me.Columns.Add("adi_soyadi", GetType(String))
            Me.Columns.Add("sinifi", GetType(String))
        End Sub
    End Class

    Public Class ders_programiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ders_programi")
            Me.Columns.Add("program_kodu", GetType(String))
            Me.Columns.Add("sinif", GetType(String))
            Me.Columns.Add("ders_adi", GetType(String))
            Me.Columns.Add("kisa_adi", GetType(String))
            Me.Columns.Add("ogretmen_kodu", GetType(String))
            Me.Columns.Add("ogretmen", GetType(String))
            Me.Columns.Add("grup_adi", GetType(String))
            Me.Columns.Add("gun", GetType(Integer))
            Me.Columns.Add("saat", GetType(Integer))
            Me.Columns.Add("derslik", GetType(String))
        End Sub
    End Class

    Public Class ders_programi_ogrenciDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ders_programi_ogrenci")
            Me.Columns.Add("program_kodu", GetType(String))
            Me.Columns.Add("sinifi", GetType(String))
            Me.Columns.Add("numarasi", GetType(String))
            Me.Columns.Add("adi_soyadi", GetType(String))
            Me.Columns.Add("dersin_kisa_adi", GetType(String))
            Me.Columns.Add("ogretmen", GetType(String))
            Me.Columns.Add("gun", GetType(Integer))
            Me.Columns.Add("saat", GetType(Integer))
            Me.Columns.Add("gun_adi", GetType(String))
            Me.Columns.Add("saat_adi", GetType(String))
            Me.Columns.Add("derslik", GetType(String))
            Me.Columns.Add("grup", GetType(String))
            Me.Columns.Add("durum", GetType(String))
            Me.Columns.Add("sinif_adi", GetType(String))
        End Sub
    End Class

    Public Class derslerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("dersler")
            Me.Columns.Add("ders_kodu", GetType(String))
            Me.Columns.Add("ders_adi", GetType(String))
            Me.Columns.Add("kisa_adi", GetType(String))
            Me.Columns.Add("sinif", GetType(String))
            Me.Columns.Add("hds", GetType(Integer))
            Me.Columns.Add("secen_ogr_say", GetType(Integer))
            Me.Columns.Add("ogretmeni", GetType(String))
            Me.Columns.Add("grup_sayisi", GetType(Integer))
        End Sub
    End Class

    Public Class dersliklerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("derslikler")
            Me.Columns.Add("derslik_kodu", GetType(String))
            Me.Columns.Add("derslik_adi", GetType(String))
            Me.Columns.Add("kapasite", GetType(Integer))
        End Sub
    End Class

    Public Class giris_cikis_saatleriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("giris_cikis_saatleri")
            Me.Columns.Add("ders_no", GetType(Integer))
            Me.Columns.Add("giris", GetType(String))
            Me.Columns.Add("cikis", GetType(String))
            Me.Columns.Add("gun_adi", GetType(String))
        End Sub
    End Class

    Public Class musait_saatlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("musait_saatler")
            Me.Columns.Add("gun_no", GetType(Integer))
            Me.Columns.Add("saat_no", GetType(Integer))
            Me.Columns.Add("toplam", GetType(Integer))
        End Sub
    End Class

    Public Class ogrencilerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ogrenciler")
            Me.Columns.Add("ogrenci_kodu", GetType(String))
            Me.Columns.Add("sinifi", GetType(String))
            Me.Columns.Add("subesi", GetType(String))
            Me.Columns.Add("sinif_adi", GetType(String))
            Me.Columns.Add("numarasi", GetType(String))
            Me.Columns.Add("adi_soyadi", GetType(String))
            Me.Columns.Add("sectigi_ders_say", GetType(Integer))
        End Sub
    End Class

    Public Class ogretmen_kapatmaDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ogretmen_kapatma")
            Me.Columns.Add("ogretmen_kodu", GetType(String))
        End Sub
    End Class

    Public Class ogretmenlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ogretmenler")
            Me.Columns.Add("ogretmen_kodu", GetType(String))
            Me.Columns.Add("adi_soyadi", GetType(String))
            Me.Columns.Add("bransi", GetType(String))
            Me.Columns.Add("secen_ogr_say", GetType(Integer))
        End Sub
    End Class

    Public Class sabit_bilgilerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("sabit_bilgiler")
            Me.Columns.Add("maksimum_ders_bes", GetType(Integer))
            Me.Columns.Add("maksimum_ders_alti", GetType(Integer))
            Me.Columns.Add("maksimum_ders_yedi", GetType(Integer))
            Me.Columns.Add("maksimum_ders_sekiz", GetType(Integer))
            Me.Columns.Add("maksimum_ders_dokuz", GetType(Integer))
            Me.Columns.Add("maksimum_ders_on", GetType(Integer))
            Me.Columns.Add("maksimum_ders_onbir", GetType(Integer))
            Me.Columns.Add("maksimum_ders_oniki", GetType(Integer))
            Me.Columns.Add("acilacak_saat_bes", GetType(Integer))
            Me.Columns.Add("acilacak_saat_alti", GetType(Integer))
            Me.Columns.Add("acilacak_saat_yedi", GetType(Integer))
            Me.Columns.Add("acilacak_saat_sekiz", GetType(Integer))
            Me.Columns.Add("acilacak_saat_dokuz", GetType(Integer))
            Me.Columns.Add("acilacak_saat_on", GetType(Integer))
            Me.Columns.Add("acilacak_saat_onbir", GetType(Integer))
            Me.Columns.Add("acilacak_saat_oniki", GetType(Integer))
            Me.Columns.Add("maksimum_saat_ogretmen", GetType(Integer))
            Me.Columns.Add("kurum_adi", GetType(String))
            Me.Columns.Add("mudur", GetType(String))
            Me.Columns.Add("duzenleyen", GetType(String))
            Me.Columns.Add("duzenleyen_unvan", GetType(String))
            Me.Columns.Add("kaymakamlik", GetType(String))
        End Sub
    End Class

    Public Class secimlerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("secimler")
            Me.Columns.Add("secim_kodu", GetType(String))
            Me.Columns.Add("sinif", GetType(String))
            Me.Columns.Add("sinif_adi", GetType(String))
            Me.Columns.Add("numarasi", GetType(String))
            Me.Columns.Add("ogrenci", GetType(String))
            Me.Columns.Add("sectigi_ders_say", GetType(Integer))
            Me.Columns.Add("dersin_adi", GetType(String))
            Me.Columns.Add("ogretmen", GetType(String))
            Me.Columns.Add("secen_ogr_say", GetType(Integer))
            Me.Columns.Add("grup", GetType(String))
        End Sub
    End Class

    Public Class siniflarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("siniflar")
            Me.Columns.Add("sinif_adi", GetType(String))
        End Sub
    End Class

    Public Class yerlesmeyen_derslerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("yerlesmeyen_dersler")
            Me.Columns.Add("sinif", GetType(String))
            Me.Columns.Add("kisa_adi", GetType(String))
            Me.Columns.Add("ogretmen", GetType(String))
            Me.Columns.Add("hds", GetType(Integer))
        End Sub
    End Class
End Class

Namespace veriler_belnodorDataSetTableAdapters

    Public Class analizTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.analizDataTable) As Integer
            Return Doldur(dataTable, "SELECT satir_no, sutun_no, deger FROM analiz")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM analiz")
        End Function

        Public Function Deger_Arttir_Azalt(ByVal deger As Integer, ByVal sutun_no As Integer, ByVal satir_no As Integer) As Integer
            Return Calistir("UPDATE analiz SET deger = deger + ? WHERE sutun_no=? AND satir_no=?", deger, sutun_no, satir_no)
        End Function
    End Class

    Public Class cakisanlarTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.cakisanlarDataTable) As Integer
            Return Doldur(dataTable, "SELECT numarasi, adi_soyadi, sinifi FROM cakisanlar")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM cakisanlar")
        End Function

        Public Function Ogrenci_Sil(ByVal numarasi As String, ByVal adi_soyadi As String) As Integer
            Return Calistir("DELETE FROM cakisanlar WHERE numarasi=? AND adi_soyadi=?", numarasi, adi_soyadi)
        End Function

        Public Function Ogrenci_Guncelle(ByVal numarasi As String, ByVal adi_soyadi As String, ByVal sinifi As String, ByVal Original_numarasi As String, ByVal Original_adi_soyadi As String) As Integer
            Return Calistir("UPDATE cakisanlar SET numarasi=?, adi_soyadi=?, sinifi=? WHERE numarasi=? AND adi_soyadi=?", numarasi, adi_soyadi, sinifi, Original_numarasi, Original_adi_soyadi)
        End Function
    End Class

    Public Class ders_programiTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.ders_programiDataTable) As Integer
            Return Doldur(dataTable, "SELECT program_kodu, sinif, ders_adi, kisa_adi, ogretmen_kodu, ogretmen, grup_adi, gun, saat, derslik FROM ders_programi")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ders_programi")
        End Function

        Public Function Program_Bul(ByVal dataTable As veriler_belnodorDataSet.ders_programiDataTable, ByVal sinif As String, ByVal ogretmen As String, ByVal kisa_adi As String) As Integer
            Return Doldur(dataTable, "SELECT program_kodu, sinif, ders_adi, kisa_adi, ogretmen_kodu, ogretmen, grup_adi, gun, saat, derslik FROM ders_programi WHERE sinif=? AND ogretmen=? AND kisa_adi=?", sinif, ogretmen, kisa_adi)
        End Function

        Public Function Gruba_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.ders_programiDataTable, ByVal sinif As String, ByVal ogretmen As String, ByVal grup_adi As String, ByVal kisa_adi As String) As Integer
            Return Doldur(dataTable, "SELECT program_kodu, sinif, ders_adi, kisa_adi, ogretmen_kodu, ogretmen, grup_adi, gun, saat, derslik FROM ders_programi WHERE sinif=? AND ogretmen=? AND grup_adi=? AND kisa_adi=?", sinif, ogretmen, grup_adi, kisa_adi)
        End Function

        Public Function Gruba_Gore_Sil(ByVal sinif As String, ByVal kisa_adi As String, ByVal ogretmen As String, ByVal grup_adi As String) As Integer
            Return Calistir("DELETE FROM ders_programi WHERE sinif=? AND kisa_adi=? AND ogretmen=? AND grup_adi=?", sinif, kisa_adi, ogretmen, grup_adi)
        End Function

        Public Function Grup_Guncelle_Derse_Gore(ByVal grup_adi As String, ByVal sinif As String, ByVal kisa_adi As String, ByVal ogretmen As String, ByVal Original_grup_adi As String) As Integer
            Return Calistir("UPDATE ders_programi SET grup_adi=? WHERE sinif=? AND kisa_adi=? AND ogretmen=? AND grup_adi=?", grup_adi, sinif, kisa_adi, ogretmen, Original_grup_adi)
        End Function

        Public Function Ogretmen_Sil(ByVal ogretmen As String, ByVal kisa_adi As String) As Integer
            Return Calistir("DELETE FROM ders_programi WHERE ogretmen=? AND kisa_adi=?", ogretmen, kisa_adi)
        End Function

        Public Function Ders_Sil(ByVal sinif As String, ByVal ogretmen As String, ByVal kisa_adi As String) As Integer
            Return Calistir("DELETE FROM ders_programi WHERE sinif=? AND ogretmen=? AND kisa_adi=?", sinif, ogretmen, kisa_adi)
        End Function

        Public Function Ders_Guncelle(ByVal ders_adi As String, ByVal ogretmen As String, ByVal kisa_adi As String, ByVal sinif As String, ByVal Original_ogretmen As String, ByVal Original_kisa_adi As String) As Integer
            Return Calistir("UPDATE ders_programi SET ders_adi=?, ogretmen=?, kisa_adi=? WHERE sinif=? AND ogretmen=? AND kisa_adi=?", ders_adi, ogretmen, kisa_adi, sinif, Original_ogretmen, Original_kisa_adi)
        End Function

        Public Function Derslik_Guncelle(ByVal derslik As String, ByVal program_kodu As String) As Integer
            Return Calistir("UPDATE ders_programi SET derslik=? WHERE program_kodu=?", derslik, program_kodu)
        End Function
    End Class

    Public Class ders_programi_ogrenciTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.ders_programi_ogrenciDataTable) As Integer
            Return Doldur(dataTable, "SELECT program_kodu, sinifi, numarasi, adi_soyadi, dersin_kisa_adi, ogretmen, gun, saat, gun_adi, saat_adi, derslik, grup, durum, sinif_adi FROM ders_programi_ogrenci")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ders_programi_ogrenci")
        End Function

        Public Function Insert(ByVal program_kodu As String, ByVal sinifi As String, ByVal numarasi As String, ByVal adi_soyadi As String, ByVal dersin_kisa_adi As String, ByVal ogretmen As String, ByVal gun As Integer, ByVal saat As Integer, ByVal gun_adi As String, ByVal saat_adi As String, ByVal derslik As String, ByVal grup As String, ByVal durum As String, ByVal sinif_adi As String) As Integer
            Return Calistir("INSERT INTO ders_programi_ogrenci (program_kodu, sinifi, numarasi, adi_soyadi, dersin_kisa_adi, ogretmen, gun, saat, gun_adi, saat_adi, derslik, grup, durum, sinif_adi) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", program_kodu, sinifi, numarasi, adi_soyadi, dersin_kisa_adi, ogretmen, gun, saat, gun_adi, saat_adi, derslik, grup, durum, sinif_adi)
        End Function

        Public Function Ogretmen_Sil(ByVal ogretmen As String, ByVal dersin_kisa_adi As String) As Integer
            Return Calistir("DELETE FROM ders_programi_ogrenci WHERE ogretmen=? AND dersin_kisa_adi=?", ogretmen, dersin_kisa_adi)
        End Function

        Public Function Ders_Sil(ByVal sinifi As String, ByVal dersin_kisa_adi As String, ByVal ogretmen As String) As Integer
            Return Calistir("DELETE FROM ders_programi_ogrenci WHERE sinifi=? AND dersin_kisa_adi=? AND ogretmen=?", sinifi, dersin_kisa_adi, ogretmen)
        End Function

        Public Function Ders_Guncelle(ByVal ogretmen As String, ByVal dersin_kisa_adi As String, ByVal sinifi As String, ByVal Original_ogretmen As String, ByVal Original_dersin_kisa_adi As String) As Integer
            Return Calistir("UPDATE ders_programi_ogrenci SET ogretmen=?, dersin_kisa_adi=? WHERE sinifi=? AND ogretmen=? AND dersin_kisa_adi=?", ogretmen, dersin_kisa_adi, sinifi, Original_ogretmen, Original_dersin_kisa_adi)
        End Function

        Public Function Ogrenci_Sil(ByVal numarasi As String, ByVal adi_soyadi As String) As Integer
            Return Calistir("DELETE FROM ders_programi_ogrenci WHERE numarasi=? AND adi_soyadi=?", numarasi, adi_soyadi)
        End Function

        Public Function Ogrencinin_Dersini_Sil(ByVal numarasi As String, ByVal adi_soyadi As String, ByVal dersin_kisa_adi As String, ByVal ogretmen As String) As Integer
            Return Calistir("DELETE FROM ders_programi_ogrenci WHERE numarasi=? AND adi_soyadi=? AND dersin_kisa_adi=? AND ogretmen=?", numarasi, adi_soyadi, dersin_kisa_adi, ogretmen)
        End Function

        Public Function Gruba_Gore_Sil(ByVal sinifi As String, ByVal dersin_kisa_adi As String, ByVal ogretmen As String, ByVal grup As String) As Integer
            Return Calistir("DELETE FROM ders_programi_ogrenci WHERE sinifi=? AND dersin_kisa_adi=? AND ogretmen=? AND grup=?", sinifi, dersin_kisa_adi, ogretmen, grup)
        End Function

        Public Function Grup_Guncelle_Derse_Gore(ByVal grup As String, ByVal sinifi As String, ByVal dersin_kisa_adi As String, ByVal ogretmen As String, ByVal Original_grup As String) As Integer
            Return Calistir("UPDATE ders_programi_ogrenci SET grup=? WHERE sinifi=? AND dersin_kisa_adi=? AND ogretmen=? AND grup=?", grup, sinifi, dersin_kisa_adi, ogretmen, Original_grup)
        End Function

        Public Function Derslik_Guncelle(ByVal derslik As String, ByVal ogretmen As String, ByVal gun As Integer, ByVal saat As Integer) As Integer
            Return Calistir("UPDATE ders_programi_ogrenci SET derslik=? WHERE ogretmen=? AND gun=? AND saat=?", derslik, ogretmen, gun, saat)
        End Function

        Public Function Cakisma_Say(ByVal adi_soyadi As String, ByVal numarasi As String, ByVal gun As Integer, ByVal saat As Integer) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM ders_programi_ogrenci WHERE adi_soyadi=? AND numarasi=? AND gun=? AND saat=?", adi_soyadi, numarasi, gun, saat)
        End Function

        Public Function Ders_Bul_Ozel(ByVal dataTable As veriler_belnodorDataSet.ders_programi_ogrenciDataTable, ByVal numarasi As String, ByVal adi_soyadi As String, ByVal dersin_kisa_adi As String, ByVal ogretmen As String, ByVal grup As String) As Integer
            Return Doldur(dataTable, "SELECT program_kodu, sinifi, numarasi, adi_soyadi, dersin_kisa_adi, ogretmen, gun, saat, gun_adi, saat_adi, derslik, grup, durum, sinif_adi FROM ders_programi_ogrenci WHERE numarasi=? AND adi_soyadi=? AND dersin_kisa_adi=? AND ogretmen=? AND grup=?", numarasi, adi_soyadi, dersin_kisa_adi, ogretmen, grup)
        End Function
    End Class

    Public Class derslerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.derslerDataTable) As Integer
            Return Doldur(dataTable, "SELECT ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi FROM dersler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM dersler")
        End Function

        Public Function Insert(ByVal ders_kodu As String, ByVal ders_adi As String, ByVal kisa_adi As String, ByVal sinif As String, ByVal hds As Integer, ByVal secen_ogr_say As Integer, ByVal ogretmeni As String, ByVal grup_sayisi As Integer) As Integer
            Return Calistir("INSERT INTO dersler (ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi) VALUES (?,?,?,?,?,?,?,?)", ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi)
        End Function

        Public Function Ders_Varmi(ByVal sinif As String, ByVal ders_adi As String, ByVal ogretmeni As String) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM dersler WHERE sinif=? AND ders_adi=? AND ogretmeni=?", sinif, ders_adi, ogretmeni)
        End Function

        Public Function Ders_Varmi_Sinifsiz(ByVal ders_adi As String, ByVal ogretmeni As String) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM dersler WHERE ders_adi=? AND ogretmeni=?", ders_adi, ogretmeni)
        End Function

        Public Function DersAdiBul(ByVal dataTable As veriler_belnodorDataSet.derslerDataTable, ByVal ders_adi As String) As Integer
            Return Doldur(dataTable, "SELECT ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi FROM dersler WHERE ders_adi=?", ders_adi)
        End Function

        Public Function DersAdiBulKisa(ByVal dataTable As veriler_belnodorDataSet.derslerDataTable, ByVal kisa_adi As String) As Integer
            Return Doldur(dataTable, "SELECT ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi FROM dersler WHERE kisa_adi=?", kisa_adi)
        End Function

        Public Function Koda_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.derslerDataTable, ByVal ders_kodu As String) As Integer
            Return Doldur(dataTable, "SELECT ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi FROM dersler WHERE ders_kodu=?", ders_kodu)
        End Function

        Public Function Koda_Gore_Sil(ByVal ders_kodu As String) As Integer
            Return Calistir("DELETE FROM dersler WHERE ders_kodu=?", ders_kodu)
        End Function

        Public Function Ogretmene_Gore_Sil(ByVal ders_adi As String, ByVal ogretmeni As String) As Integer
            Return Calistir("DELETE FROM dersler WHERE ders_adi=? AND ogretmeni=?", ders_adi, ogretmeni)
        End Function

        Public Function Ogr_Sayisi_Guncelle(ByVal secen_ogr_say As Integer, ByVal sinif As String, ByVal ders_adi As String, ByVal ogretmeni As String) As Integer
            Return Calistir("UPDATE dersler SET secen_ogr_say = secen_ogr_say + ? WHERE sinif=? AND ders_adi=? AND ogretmeni=?", secen_ogr_say, sinif, ders_adi, ogretmeni)
        End Function

        Public Function Ogr_Say_Guncelle_Koda_Gore(ByVal secen_ogr_say As Integer, ByVal ders_kodu As String) As Integer
            Return Calistir("UPDATE dersler SET secen_ogr_say = secen_ogr_say + ? WHERE ders_kodu=?", secen_ogr_say, ders_kodu)
        End Function

        Public Function Bilgi_Guncelle(ByVal ders_adi As String, ByVal kisa_adi As String, ByVal hds As Integer, ByVal ogretmeni As String, ByVal ders_kodu As String) As Integer
            Return Calistir("UPDATE dersler SET ders_adi=?, kisa_adi=?, hds=?, ogretmeni=? WHERE ders_kodu=?", ders_adi, kisa_adi, hds, ogretmeni, ders_kodu)
        End Function

        Public Function Sinifa_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.derslerDataTable, ByVal sinif As String) As Integer
            Return Doldur(dataTable, "SELECT ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi FROM dersler WHERE sinif=?", sinif)
        End Function

        Public Function Ders_Bul(ByVal dataTable As veriler_belnodorDataSet.derslerDataTable, ByVal ders_adi As String, ByVal sinif As String, ByVal ogretmeni As String) As Integer
            Return Doldur(dataTable, "SELECT ders_kodu, ders_adi, kisa_adi, sinif, hds, secen_ogr_say, ogretmeni, grup_sayisi FROM dersler WHERE ders_adi=? AND sinif=? AND ogretmeni=?", ders_adi, sinif, ogretmeni)
        End Function

        Public Function Grup_Sayisi_Guncelle(ByVal grup_sayisi As Integer, ByVal ders_kodu As String) As Integer
            Return Calistir("UPDATE dersler SET grup_sayisi=? WHERE ders_kodu=?", grup_sayisi, ders_kodu)
        End Function
    End Class

    Public Class dersliklerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.dersliklerDataTable) As Integer
            Return Doldur(dataTable, "SELECT derslik_kodu, derslik_adi, kapasite FROM derslikler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM derslikler")
        End Function

        Public Function Insert(ByVal derslik_kodu As String, ByVal derslik_adi As String, ByVal kapasite As Integer) As Integer
            Return Calistir("INSERT INTO derslikler (derslik_kodu, derslik_adi, kapasite) VALUES (?,?,?)", derslik_kodu, derslik_adi, kapasite)
        End Function

        Public Function Sil(ByVal derslik_kodu As String) As Integer
            Return Calistir("DELETE FROM derslikler WHERE derslik_kodu=?", derslik_kodu)
        End Function
    End Class

    Public Class giris_cikis_saatleriTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.giris_cikis_saatleriDataTable) As Integer
            Return Doldur(dataTable, "SELECT ders_no, giris, cikis, gun_adi FROM giris_cikis_saatleri")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM giris_cikis_saatleri")
        End Function

        Public Function Gune_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.giris_cikis_saatleriDataTable, ByVal gun_adi As String) As Integer
            Return Doldur(dataTable, "SELECT ders_no, giris, cikis, gun_adi FROM giris_cikis_saatleri WHERE gun_adi=? ORDER BY ders_no", gun_adi)
        End Function
    End Class

    Public Class musait_saatlerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.musait_saatlerDataTable) As Integer
            Return Doldur(dataTable, "SELECT gun_no, saat_no, toplam FROM musait_saatler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM musait_saatler")
        End Function

        Public Function Insert(ByVal gun_no As Integer, ByVal saat_no As Integer, ByVal toplam As Integer) As Integer
            Return Calistir("INSERT INTO musait_saatler (gun_no, saat_no, toplam) VALUES (?,?,?)", gun_no, saat_no, toplam)
        End Function
    End Class

    Public Class ogrencilerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.ogrencilerDataTable) As Integer
            Return Doldur(dataTable, "SELECT ogrenci_kodu, sinifi, subesi, sinif_adi, numarasi, adi_soyadi, sectigi_ders_say FROM ogrenciler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ogrenciler")
        End Function

        Public Function Insert(ByVal ogrenci_kodu As String, ByVal sinifi As String, ByVal subesi As String, ByVal sinif_adi As String, ByVal numarasi As String, ByVal adi_soyadi As String, ByVal sectigi_ders_say As Integer) As Integer
            Return Calistir("INSERT INTO ogrenciler (ogrenci_kodu, sinifi, subesi, sinif_adi, numarasi, adi_soyadi, sectigi_ders_say) VALUES (?,?,?,?,?,?,?)", ogrenci_kodu, sinifi, subesi, sinif_adi, numarasi, adi_soyadi, sectigi_ders_say)
        End Function

        Public Function Numara_Say(ByVal numarasi As String) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM ogrenciler WHERE numarasi=?", numarasi)
        End Function

        Public Function Ogrenci_Guncelle(ByVal sinifi As String, ByVal subesi As String, ByVal sinif_adi As String, ByVal numarasi As String, ByVal adi_soyadi As String, ByVal ogrenci_kodu As String) As Integer
            Return Calistir("UPDATE ogrenciler SET sinifi=?, subesi=?, sinif_adi=?, numarasi=?, adi_soyadi=? WHERE ogrenci_kodu=?", sinifi, subesi, sinif_adi, numarasi, adi_soyadi, ogrenci_kodu)
        End Function

        Public Function Ogrenci_Sil(ByVal ogrenci_kodu As String) As Integer
            Return Calistir("DELETE FROM ogrenciler WHERE ogrenci_kodu=?", ogrenci_kodu)
        End Function

        Public Function Sinifa_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.ogrencilerDataTable, ByVal sinifi As String) As Integer
            Return Doldur(dataTable, "SELECT ogrenci_kodu, sinifi, subesi, sinif_adi, numarasi, adi_soyadi, sectigi_ders_say FROM ogrenciler WHERE sinifi=?", sinifi)
        End Function

        Public Function Ders_Sayisi_Guncelle(ByVal sectigi_ders_say As Integer, ByVal numarasi As String, ByVal adi_soyadi As String) As Integer
            Return Calistir("UPDATE ogrenciler SET sectigi_ders_say = sectigi_ders_say + ? WHERE numarasi=? AND adi_soyadi=?", sectigi_ders_say, numarasi, adi_soyadi)
        End Function
    End Class

    Public Class ogretmen_kapatmaTableAdapter
        Inherits TabloAdaptoru

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ogretmen_kapatma")
        End Function

        Public Function Ogretmen_Sil(ByVal ogretmen_kodu As String) As Integer
            Return Calistir("DELETE FROM ogretmen_kapatma WHERE ogretmen_kodu=?", ogretmen_kodu)
        End Function
    End Class

    Public Class ogretmenlerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.ogretmenlerDataTable) As Integer
            Return Doldur(dataTable, "SELECT ogretmen_kodu, adi_soyadi, bransi, secen_ogr_say FROM ogretmenler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM ogretmenler")
        End Function

        Public Function Insert(ByVal ogretmen_kodu As String, ByVal adi_soyadi As String, ByVal bransi As String, ByVal secen_ogr_say As Integer) As Integer
            Return Calistir("INSERT INTO ogretmenler (ogretmen_kodu, adi_soyadi, bransi, secen_ogr_say) VALUES (?,?,?,?)", ogretmen_kodu, adi_soyadi, bransi, secen_ogr_say)
        End Function

        Public Function Ogretmen_Varmi(ByVal adi_soyadi As String, ByVal bransi As String) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM ogretmenler WHERE adi_soyadi=? AND bransi=?", adi_soyadi, bransi)
        End Function

        Public Function Ogr_Sayisi_Guncelle(ByVal secen_ogr_say As Integer, ByVal adi_soyadi As String, ByVal bransi As String) As Integer
            Return Calistir("UPDATE ogretmenler SET secen_ogr_say = secen_ogr_say + ? WHERE adi_soyadi=? AND bransi=?", secen_ogr_say, adi_soyadi, bransi)
        End Function

        Public Function Ogretmen_Bul(ByVal dataTable As veriler_belnodorDataSet.ogretmenlerDataTable, ByVal adi_soyadi As String, ByVal bransi As String) As Integer
            Return Doldur(dataTable, "SELECT ogretmen_kodu, adi_soyadi, bransi, secen_ogr_say FROM ogretmenler WHERE adi_soyadi=? AND bransi=?", adi_soyadi, bransi)
        End Function

        Public Function Ogretmen_Sil(ByVal adi_soyadi As String, ByVal bransi As String) As Integer
            Return Calistir("DELETE FROM ogretmenler WHERE adi_soyadi=? AND bransi=?", adi_soyadi, bransi)
        End Function
    End Class

    Public Class sabit_bilgilerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.sabit_bilgilerDataTable) As Integer
            Return Doldur(dataTable, "SELECT maksimum_ders_bes, maksimum_ders_alti, maksimum_ders_yedi, maksimum_ders_sekiz, maksimum_ders_dokuz, maksimum_ders_on, maksimum_ders_onbir, maksimum_ders_oniki, acilacak_saat_bes, acilacak_saat_alti, acilacak_saat_yedi, acilacak_saat_sekiz, acilacak_saat_dokuz, acilacak_saat_on, acilacak_saat_onbir, acilacak_saat_oniki, maksimum_saat_ogretmen, kurum_adi, mudur, duzenleyen, duzenleyen_unvan, kaymakamlik FROM sabit_bilgiler")
        End Function

        Public Function Guncelle(ByVal maksimum_ders_bes As Integer, ByVal maksimum_ders_alti As Integer, ByVal maksimum_ders_yedi As Integer, ByVal maksimum_ders_sekiz As Integer, ByVal maksimum_ders_dokuz As Integer, ByVal maksimum_ders_on As Integer, ByVal maksimum_ders_onbir As Integer, ByVal maksimum_ders_oniki As Integer, ByVal acilacak_saat_bes As Integer, ByVal acilacak_saat_alti As Integer, ByVal acilacak_saat_yedi As Integer, ByVal acilacak_saat_sekiz As Integer, ByVal acilacak_saat_dokuz As Integer, ByVal acilacak_saat_on As Integer, ByVal acilacak_saat_onbir As Integer, ByVal acilacak_saat_oniki As Integer, ByVal maksimum_saat_ogretmen As Integer, ByVal kurum_adi As String, ByVal mudur As String, ByVal duzenleyen As String, ByVal duzenleyen_unvan As String, ByVal kaymakamlik As String) As Integer
            Return Calistir("UPDATE sabit_bilgiler SET maksimum_ders_bes=?, maksimum_ders_alti=?, maksimum_ders_yedi=?, maksimum_ders_sekiz=?, maksimum_ders_dokuz=?, maksimum_ders_on=?, maksimum_ders_onbir=?, maksimum_ders_oniki=?, acilacak_saat_bes=?, acilacak_saat_alti=?, acilacak_saat_yedi=?, acilacak_saat_sekiz=?, acilacak_saat_dokuz=?, acilacak_saat_on=?, acilacak_saat_onbir=?, acilacak_saat_oniki=?, maksimum_saat_ogretmen=?, kurum_adi=?, mudur=?, duzenleyen=?, duzenleyen_unvan=?, kaymakamlik=?", maksimum_ders_bes, maksimum_ders_alti, maksimum_ders_yedi, maksimum_ders_sekiz, maksimum_ders_dokuz, maksimum_ders_on, maksimum_ders_onbir, maksimum_ders_oniki, acilacak_saat_bes, acilacak_saat_alti, acilacak_saat_yedi, acilacak_saat_sekiz, acilacak_saat_dokuz, acilacak_saat_on, acilacak_saat_onbir, acilacak_saat_oniki, maksimum_saat_ogretmen, kurum_adi, mudur, duzenleyen, duzenleyen_unvan, kaymakamlik)
        End Function
    End Class

    Public Class secimlerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.secimlerDataTable) As Integer
            Return Doldur(dataTable, "SELECT secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup FROM secimler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM secimler")
        End Function

        Public Function Insert(ByVal secim_kodu As String, ByVal sinif As String, ByVal sinif_adi As String, ByVal numarasi As String, ByVal ogrenci As String, ByVal sectigi_ders_say As Integer, ByVal dersin_adi As String, ByVal ogretmen As String, ByVal secen_ogr_say As Integer, ByVal grup As String) As Integer
            Return Calistir("INSERT INTO secimler (secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup) VALUES (?,?,?,?,?,?,?,?,?,?)", secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup)
        End Function

        Public Function Ogrenci_Bul(ByVal dataTable As veriler_belnodorDataSet.secimlerDataTable, ByVal numarasi As String, ByVal ogrenci As String) As Integer
            Return Doldur(dataTable, "SELECT secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup FROM secimler WHERE numarasi=? AND ogrenci=?", numarasi, ogrenci)
        End Function

        Public Function Derse_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.secimlerDataTable, ByVal dersin_adi As String, ByVal ogretmen As String, ByVal sinif As String) As Integer
            Return Doldur(dataTable, "SELECT secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup FROM secimler WHERE dersin_adi=? AND ogretmen=? AND sinif=?", dersin_adi, ogretmen, sinif)
        End Function

        Public Function Ogretmene_Gore_Bul(ByVal dataTable As veriler_belnodorDataSet.secimlerDataTable, ByVal dersin_adi As String, ByVal ogretmen As String) As Integer
            Return Doldur(dataTable, "SELECT secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup FROM secimler WHERE dersin_adi=? AND ogretmen=?", dersin_adi, ogretmen)
        End Function

        Public Function Grubu_Secenler(ByVal dataTable As veriler_belnodorDataSet.secimlerDataTable, ByVal sinif As String, ByVal dersin_adi As String, ByVal ogretmen As String, ByVal grup As String) As Integer
            Return Doldur(dataTable, "SELECT secim_kodu, sinif, sinif_adi, numarasi, ogrenci, sectigi_ders_say, dersin_adi, ogretmen, secen_ogr_say, grup FROM secimler WHERE sinif=? AND dersin_adi=? AND ogretmen=? AND grup=?", sinif, dersin_adi, ogretmen, grup)
        End Function

        Public Function Kac_Kisi_Secmis(ByVal sinif As String, ByVal dersin_adi As String, ByVal ogretmen As String) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM secimler WHERE sinif=? AND dersin_adi=? AND ogretmen=?", sinif, dersin_adi, ogretmen)
        End Function

        Public Function Grup_Secenleri_Say(ByVal sinif As String, ByVal dersin_adi As String, ByVal ogretmen As String, ByVal grup As String) As Global.System.Nullable(Of Integer)
            Return Say("SELECT COUNT(*) FROM secimler WHERE sinif=? AND dersin_adi=? AND ogretmen=? AND grup=?", sinif, dersin_adi, ogretmen, grup)
        End Function

        Public Function Ogrenci_Ders_Sayisi_Guncelle(ByVal sectigi_ders_say As Integer, ByVal ogrenci As String, ByVal numarasi As String) As Integer
            Return Calistir("UPDATE secimler SET sectigi_ders_say = sectigi_ders_say + ? WHERE ogrenci=? AND numarasi=?", sectigi_ders_say, ogrenci, numarasi)
        End Function

        Public Function Ogretmen_Ders_Sayisi_Guncelle(ByVal secen_ogr_say As Integer, ByVal ogretmen As String, ByVal dersin_adi As String) As Integer
            Return Calistir("UPDATE secimler SET secen_ogr_say = secen_ogr_say + ? WHERE ogretmen=? AND dersin_adi=?", secen_ogr_say, ogretmen, dersin_adi)
        End Function

        Public Function Ogretmen_Secen_Sayisi_Belirle(ByVal secen_ogr_say As Integer, ByVal ogretmen As String, ByVal dersin_adi As String) As Integer
            Return Calistir("UPDATE secimler SET secen_ogr_say=? WHERE ogretmen=? AND dersin_adi=?", secen_ogr_say, ogretmen, dersin_adi)
        End Function

        Public Function Ders_Ogretmen_Guncelle(ByVal dersin_adi As String, ByVal ogretmen As String, ByVal secen_ogr_say As Integer, ByVal sinif As String, ByVal Original_dersin_adi As String, ByVal Original_ogretmen As String) As Integer
            Return Calistir("UPDATE secimler SET dersin_adi=?, ogretmen=?, secen_ogr_say=? WHERE sinif=? AND dersin_adi=? AND ogretmen=?", dersin_adi, ogretmen, secen_ogr_say, sinif, Original_dersin_adi, Original_ogretmen)
        End Function

        Public Function Ogrenci_Bilgi_Guncelle(ByVal sinif As String, ByVal sinif_adi As String, ByVal numarasi As String, ByVal ogrenci As String, ByVal Original_numarasi As String, ByVal Original_ogrenci As String) As Integer
            Return Calistir("UPDATE secimler SET sinif=?, sinif_adi=?, numarasi=?, ogrenci=? WHERE numarasi=? AND ogrenci=?", sinif, sinif_adi, numarasi, ogrenci, Original_numarasi, Original_ogrenci)
        End Function

        Public Function Secim_Sil(ByVal secim_kodu As String) As Integer
            Return Calistir("DELETE FROM secimler WHERE secim_kodu=?", secim_kodu)
        End Function

        Public Function Secim_Sil_Detayli(ByVal numarasi As String, ByVal ogrenci As String, ByVal dersin_adi As String, ByVal ogretmen As String) As Integer
            Return Calistir("DELETE FROM secimler WHERE numarasi=? AND ogrenci=? AND dersin_adi=? AND ogretmen=?", numarasi, ogrenci, dersin_adi, ogretmen)
        End Function

        Public Function Gruba_Gore_Sil(ByVal sinif As String, ByVal dersin_adi As String, ByVal ogretmen As String, ByVal grup As String) As Integer
            Return Calistir("DELETE FROM secimler WHERE sinif=? AND dersin_adi=? AND ogretmen=? AND grup=?", sinif, dersin_adi, ogretmen, grup)
        End Function

        Public Function Grup_Guncelle_Derse_Gore(ByVal grup As String, ByVal sinif As String, ByVal dersin_adi As String, ByVal ogretmen As String, ByVal Original_grup As String) As Integer
            Return Calistir("UPDATE secimler SET grup=? WHERE sinif=? AND dersin_adi=? AND ogretmen=? AND grup=?", grup, sinif, dersin_adi, ogretmen, Original_grup)
        End Function
    End Class

    Public Class siniflarTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.siniflarDataTable) As Integer
            Return Doldur(dataTable, "SELECT sinif_adi FROM siniflar")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM siniflar")
        End Function

        Public Function Insert(ByVal sinif_adi As String) As Integer
            Return Calistir("INSERT INTO siniflar (sinif_adi) VALUES (?)", sinif_adi)
        End Function
    End Class

    Public Class yerlesmeyen_derslerTableAdapter
        Inherits TabloAdaptoru

        Public Function Fill(ByVal dataTable As veriler_belnodorDataSet.yerlesmeyen_derslerDataTable) As Integer
            Return Doldur(dataTable, "SELECT sinif, kisa_adi, ogretmen, hds FROM yerlesmeyen_dersler")
        End Function

        Public Function Tumunu_Sil() As Integer
            Return Calistir("DELETE FROM yerlesmeyen_dersler")
        End Function

        Public Function Ogretmen_Sil(ByVal ogretmen As String, ByVal kisa_adi As String) As Integer
            Return Calistir("DELETE FROM yerlesmeyen_dersler WHERE ogretmen=? AND kisa_adi=?", ogretmen, kisa_adi)
        End Function

        Public Function Ders_Sil_Detayli(ByVal ogretmen As String, ByVal kisa_adi As String, ByVal sinif As String) As Integer
            Return Calistir("DELETE FROM yerlesmeyen_dersler WHERE ogretmen=? AND kisa_adi=? AND sinif=?", ogretmen, kisa_adi, sinif)
        End Function

        Public Function Ders_Guncelle(ByVal ogretmen As String, ByVal hds As Integer, ByVal kisa_adi As String, ByVal Original_ogretmen As String, ByVal Original_kisa_adi As String, ByVal sinif As String) As Integer
            Return Calistir("UPDATE yerlesmeyen_dersler SET ogretmen=?, hds=?, kisa_adi=? WHERE ogretmen=? AND kisa_adi=? AND sinif=?", ogretmen, hds, kisa_adi, Original_ogretmen, Original_kisa_adi, sinif)
        End Function
    End Class

    Public Class kurulum_bilgiTableAdapter
        Inherits TabloAdaptoru
    End Class

    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.IDbConnection
        Public Property analizTableAdapter As analizTableAdapter
        Public Property cakisanlarTableAdapter As cakisanlarTableAdapter
        Public Property ders_programiTableAdapter As ders_programiTableAdapter
        Public Property ders_programi_ogrenciTableAdapter As ders_programi_ogrenciTableAdapter
        Public Property derslerTableAdapter As derslerTableAdapter
        Public Property dersliklerTableAdapter As dersliklerTableAdapter
        Public Property giris_cikis_saatleriTableAdapter As giris_cikis_saatleriTableAdapter
        Public Property musait_saatlerTableAdapter As musait_saatlerTableAdapter
        Public Property ogrencilerTableAdapter As ogrencilerTableAdapter
        Public Property ogretmen_kapatmaTableAdapter As ogretmen_kapatmaTableAdapter
        Public Property ogretmenlerTableAdapter As ogretmenlerTableAdapter
        Public Property sabit_bilgilerTableAdapter As sabit_bilgilerTableAdapter
        Public Property secimlerTableAdapter As secimlerTableAdapter
        Public Property siniflarTableAdapter As siniflarTableAdapter
        Public Property yerlesmeyen_derslerTableAdapter As yerlesmeyen_derslerTableAdapter
        Public Property kurulum_bilgiTableAdapter As kurulum_bilgiTableAdapter
    End Class
End Namespace
