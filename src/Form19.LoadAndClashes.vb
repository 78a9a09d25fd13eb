' Fills the form's grids at startup, works out a minimum per-group student limit from the course
' list, and then records which student sits in which course slot. Form19_Load loads the lists,
' scans course rows for the largest rounded-up ratio of students to groups, and reads the
' open-hour count. Ogrenciyi_Derse_Kaydet appends enrolments to the shared ders_programi_ogrenci
' array, counted by dpo_say, and updates secimler through Grup_Guncelle. Cakisma_Varmi checks a
' group's day and hour slots against those recorded rows through Cakisma_Bul, so a clash is only
' found once the earlier enrolment has been saved. Kombinasyonlari_Bul lists every combination of
' the degerler counts in DataGridView8, and Cakisanlara_Ekle gathers clashing students without
' repeats.
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Group-size limit: starts at 5 in Form19_Load and is raised to the largest rounded-up
    ''' students-per-group value of any course.
    ''' </summary>
    Dim BirGruptakiOgrsinir As Integer
    ''' <summary>
    ''' Open-hour count taken from column 2 of the first musait_saatler row, or 0 when that table is
    ''' empty.
    ''' </summary>
    Dim aciksaatsayisi As Integer
    ''' <summary>
    ''' Message naming the course that set the limit; stays empty when no course needs more than 5
    ''' per group.
    ''' </summary>
    Dim BirGrupCumle As String

    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Musait_saatlerTableAdapter As Global.Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.musait_saatlerTableAdapter
    Friend WithEvents Musait_saatlerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents cakisanogrenciler As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

    Private Sub Form19_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Panel4.Top = 5
        Panel4.Left = 1170
        DataGridView5.Columns.Item(0).Visible = False
        Lisans_Ekrani_Kapat()
        Label68.Text = ""
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        CheckBox1.Checked = False
        DataGridView5.Columns(1).Visible = False 'hocanin rumuzu gizlenir
        DataGridView5.Columns(2).Visible = False 'derskodu gizlenir
        DataGridView1.Columns(4).Visible = False 'girdiği ders konusu gizlenir
        DataGridView1.Columns(5).Visible = False 'girdiği ders kodu gizlenir
        DataGridView2.Columns(0).Visible = False 'yeni grup listesinde yine ders kodu saklanır
        DataGridView2.Columns(1).Visible = False 'yeni grup listesinde yine hoca rumuzu saklanır
        DataGridView3.Columns(4).Visible = False 'isteklerdeki ders konusu gizlenir
        DataGridView3.Columns(5).Visible = False 'isteklerdeki ders kodu gizlenir
        DataGridView4.Columns(3).Visible = False 'acilan yeni grup listesinde
        DataGridView6.AllowDrop = True

        Arraya_Ata() 'excel dosyasini aracligiyla her yil dersler ve ogrenci listeleri degisebildigi icin program acildiginda otomatik olarak kullanicidan excel dosyasi secmesi istenir.
        'Kod da bundan sonra Ders ve Ogrenci Listelerini bu excel dosyasinin ilk iki sayfasindan dolduracak.
        Dersler_Tablosunu_Doldur() 'Excel dosyasindan veriler cekip okunur ve Derslerin Listesi Olusturulur. 

        BirGruptakiOgrsinir = 5
        BirGrupCumle = ""
        Dim ButunDegerler As Decimal
        Dim GrupHesaplamaOkunanDeger As Integer
        For i = 0 To DataGridView5.Rows.Count - 1
            ' Rows with zero or negative group counts are skipped, which also avoids dividing by
            ' zero.
            If DataGridView5.Rows(i).Cells(7).Value > 0 Then
                ButunDegerler = DataGridView5.Rows(i).Cells(8).Value / DataGridView5.Rows(i).Cells(7).Value
                ' Rounds the ratio up: 23 students in 5 groups gives 4.6, Int gives 4, which
                ' differs, so the value is 5; 20 in 5 gives exactly 4 and stays 4.
                If Int(ButunDegerler) <> ButunDegerler Then
                    GrupHesaplamaOkunanDeger = Int(ButunDegerler) + 1
                Else
                    GrupHesaplamaOkunanDeger = ButunDegerler
                End If
                ' Strictly greater, so when several courses share the maximum, the first one found
                ' writes the message.
                If GrupHesaplamaOkunanDeger > BirGruptakiOgrsinir Then
                    BirGruptakiOgrsinir = GrupHesaplamaOkunanDeger
                    BirGrupCumle = DataGridView5.Rows(i).Cells(5).Value & " Adli Ogretmenin " & DataGridView5.Rows(i).Cells(3).Value & ". Sinif " & DataGridView5.Rows(i).Cells(4).Value & " Dersini Secen " & DataGridView5.Rows(i).Cells(8).Value & " Ogrenci Var ve Bu Ders Icin " & DataGridView5.Rows(i).Cells(7).Value & " Grup Acilmis. Buna Gore Grup Basina " & BirGruptakiOgrsinir & " Ogrenciden Daha Az Olacak Sekilde Sinir Getirirseniz Tercihlerine Yerlesemeyen Ogrenciler Mutlaka Kalacaktir."

                End If

            End If
        Next

        NumericUpDown1.Value = Math.Max(BirGruptakiOgrsinir, NumericUpDown1.Minimum)

        NumericUpDown1.Value = 200

        ' Keeps row order fixed, because other methods here address course and student rows by
        ' index.
        For i = 0 To DataGridView5.Columns.Count - 1
            DataGridView5.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        For i = 0 To DataGridView1.Columns.Count - 1
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        Me.Musait_saatlerTableAdapter.Fill(Me.Veriler_belnodorDataSet.musait_saatler)
        ' An empty availability table leaves the open-hour count at 0.
        If Musait_saatlerDataGridView.Rows.Count > 0 Then
            aciksaatsayisi = Musait_saatlerDataGridView.Rows(0).Cells(2).Value
        Else
            aciksaatsayisi = 0
        End If
        ' Day names indexed 0 to 6 starting Monday; Ogrenciyi_Derse_Kaydet looks up
        ' gunler(gun_no), so gun_no must fall in that range.
        gunler(0) = "Pazartesi"
        gunler(1) = "Sali"
        gunler(2) = "Carsamba"
        gunler(3) = "Persembe"
        gunler(4) = "Cuma"
        gunler(5) = "Cumartesi"
        gunler(6) = "Pazar"


        CheckBox2.Checked = True
        ExcelBekle.Visible = False

    End Sub
    Private Sub DataGridView5_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView5.SelectionChanged

        ' Distribution for the selected course row runs only while kontrol is True; Refresh paints
        ' the wait label before the synchronous work starts.
        If kontrol = True Then
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Ders_Ogrencilerini_Dagit(DataGridView5.CurrentRow.Index, "a"c)
            ExcelBekle.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Sets column 9 on every secimler row up to sec_say whose column 0 matches the code; no match
    ''' changes nothing. Always returns 1.
    ''' </summary>
    Function Grup_Guncelle(ByVal yeni_grup_adi As String, ByVal secim_kodu As String)
        'ders programinda  bir secim varsa onun grubunu gunceller
        Dim i As Integer
        For i = 0 To sec_say - 1
            If secimler(i, 0) = secim_kodu Then
                secimler(i, 9) = yeni_grup_adi
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Builds a selection code from the current time parts and both row numbers, then writes one
    ''' enrolment row at index dpo_say and advances the counter.
    ''' </summary>
    Function Ogrenciyi_Derse_Kaydet(ByVal ders_satir_no As Integer, ByVal ogr_satir_no As Integer, ByVal gun_no As Integer, ByVal saat_no As Integer, ByVal grup_adi As String, ByVal derslik As String)
        Dim stmp(8) As String
        stmp(0) = Now.Year
        stmp(1) = Now.Month
        stmp(2) = Now.Day
        stmp(3) = Now.Hour
        stmp(4) = Now.Minute
        stmp(5) = Now.Second
        stmp(6) = Now.Millisecond
        stmp(7) = ders_satir_no
        stmp(8) = ogr_satir_no
        Dim secim_kodu As String
        ' The parts are joined as plain text, with no padding or separators.
        secim_kodu = stmp(0) & stmp(1) & stmp(2) & stmp(3) & stmp(4) & stmp(5) & stmp(6) & stmp(7) & stmp(8)
        ders_programi_ogrenci(dpo_say, 0) = secim_kodu 'SECIM KODU VERILIR
        ders_programi_ogrenci(dpo_say, 1) = DataGridView5.Rows(ders_satir_no).Cells(3).Value
        ders_programi_ogrenci(dpo_say, 2) = DataGridView1.Rows(ogr_satir_no).Cells(1).Value
        ders_programi_ogrenci(dpo_say, 3) = DataGridView1.Rows(ogr_satir_no).Cells(2).Value
        ders_programi_ogrenci(dpo_say, 4) = DataGridView5.Rows(ders_satir_no).Cells(2).Value
        ders_programi_ogrenci(dpo_say, 5) = DataGridView5.Rows(ders_satir_no).Cells(5).Value
        ' Day and hour are stored here and later compared by Cakisma_Bul after Int conversion.
        ders_programi_ogrenci(dpo_say, 6) = gun_no 'GUN BELIRLENIR
        ders_programi_ogrenci(dpo_say, 7) = saat_no 'SAAT BELIRLENIR
        ders_programi_ogrenci(dpo_say, 8) = gunler(gun_no)
        ders_programi_ogrenci(dpo_say, 9) = ""
        ders_programi_ogrenci(dpo_say, 10) = derslik
        ders_programi_ogrenci(dpo_say, 11) = grup_adi                                'GRUP ADI BELIRLENIR
        ders_programi_ogrenci(dpo_say, 12) = "EVET"
        ders_programi_ogrenci(dpo_say, 13) = DataGridView1.Rows(ogr_satir_no).Cells(0).Value
        dpo_say = dpo_say + 1
        ' The code passed on is the student row's column 5 value, not the secim_kodu built above.
        Grup_Guncelle(grup_adi, DataGridView1.Rows(ogr_satir_no).Cells(5).Value)
        Return 1
    End Function
    ''' <summary>
    ''' Scans recorded enrolments and returns True at the first row with the same name (column 3),
    ''' number (column 2), day and hour. With no rows yet it returns False.
    ''' </summary>
    Function Cakisma_Bul(ByVal ad As String, ByVal nosu As String, ByVal gun As Integer, ByVal saat As Integer)
        Dim i As Integer
        Dim varmi As Boolean
        varmi = False

        If dpo_say > 0 Then
            For i = 0 To dpo_say - 1
                ' And, not AndAlso, so every part is evaluated on each row.
                If (ad = ders_programi_ogrenci(i, 3) And nosu = ders_programi_ogrenci(i, 2)) And (gun = Int(ders_programi_ogrenci(i, 6))) And (saat = Int(ders_programi_ogrenci(i, 7))) Then
                    varmi = True
                    Exit For
                End If
            Next
        End If
        Return varmi
    End Function


    ''' <summary>
    ''' Each program row whose column 6 equals the group supplies a day (column 7) and hour (column
    ''' 8); the first slot the student already holds gives True, and a group with no rows gives
    ''' False.
    ''' </summary>
    Function Cakisma_Varmi(ByVal grup_adi As String, ByVal ogr_adi As String, ByVal ogr_no As String) As Boolean
        Dim varmi As Boolean 'ders programinda cakisan birşey varsa true, yoksa false döndür.
        Dim gun, saat As Integer

        varmi = False

        For i = 0 To Ders_programiDataGridView.Rows.Count - 1
            If grup_adi = Ders_programiDataGridView.Rows(i).Cells(6).Value Then
                gun = Ders_programiDataGridView.Rows(i).Cells(7).Value
                saat = Ders_programiDataGridView.Rows(i).Cells(8).Value
                If Cakisma_Bul(ogr_adi, ogr_no, gun, saat) = True Then
                    varmi = True
                    Exit For
                End If
            End If
        Next

        Return varmi

    End Function
    ''' <summary>
    ''' Lists every combination of the counts in degerler(1..deger_sayisi), one per DataGridView8
    ''' row, like a mixed-radix counter.
    ''' </summary>
    Function Kombinasyonlari_Bul(ByVal deger_sayisi As Integer)
        Dim ToplamKombinasyon As Integer
        Dim a, b, c, d, i, k, r, say As Integer
        Dim s As String
        Dim eklenecek(50) As Integer
        DataGridView8.Rows.Clear()
        ToplamKombinasyon = 1

        ' ToplamKombinasyon is the product of all counts, and eklenecek(i) is the product of the
        ' later counts, meaning how many rows each value of position i repeats for. With counts 2
        ' and 3: total 6, eklenecek(1)=3, eklenecek(2)=1.
        For i = 1 To deger_sayisi
            ToplamKombinasyon = ToplamKombinasyon * degerler(i)
            eklenecek(i) = 1
            If i < deger_sayisi Then
                For j = i + 1 To deger_sayisi
                    eklenecek(i) = eklenecek(i) * degerler(j)
                Next
            End If

        Next
        ' Adds ToplamKombinasyon empty rows, which the loops below fill.
        DataGridView8.Rows.Add(ToplamKombinasyon)

        say = 0
        For i = 1 To deger_sayisi
            k = degerler(i)
            r = eklenecek(i)
            say = 0
            ' With counts 2 and 3, position 1 writes 1 on rows 0-2 and 2 on rows 3-5; position 2
            ' cycles 1,2,3 twice, giving 1-1, 1-2, 1-3, 2-1, 2-2, 2-3.
            For a = 1 To (ToplamKombinasyon / (k * r))
                For c = 1 To k
                    For d = 1 To r
                        s = DataGridView8.Rows(say).Cells(0).Value
                        s = s & c & "-"
                        DataGridView8.Rows(say).Cells(0).Value = s
                        say = say + 1
                    Next
                Next
            Next
        Next

        For b = 0 To DataGridView8.Rows.Count - 1
            s = DataGridView8.Rows(b).Cells(0).Value
            ' Removes the trailing dash left after the last position.
            s = s.Substring(0, s.Length - 1)
            DataGridView8.Rows(b).Cells(0).Value = s
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Adds a clashing student once; duplicates are judged by number and name only, so the class
    ''' value is not compared.
    ''' </summary>
    Function Cakisanlara_Ekle(ByVal ogrno As String, ByVal ograd As String, ByVal sinifi As String)
        Dim i As Integer
        Dim varmi As Boolean
        If cakisanogrenciler.Rows.Count = 0 Then
            cakisanogrenciler.Rows.Add(ogrno, ograd, sinifi)
        Else
            varmi = False
            For i = 0 To cakisanogrenciler.Rows.Count - 1
                If cakisanogrenciler.Rows(i).Cells(0).Value = ogrno And cakisanogrenciler.Rows(i).Cells(1).Value = ograd Then
                    varmi = True
                    Exit For
                End If
            Next
            If varmi = False Then
                cakisanogrenciler.Rows.Add(ogrno, ograd, sinifi)
            End If
        End If
        Return 1
    End Function
End Class
