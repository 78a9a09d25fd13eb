' Handles part of a course-group assignment screen. It cancels one student's group assignments and
' gives the seats back. It checks per-grade weekly hour totals before a distribution starts. After
' a distribution, it rebalances group sizes and removes students from the clash list once their
' clashes are gone. The methods share form-level arrays (secimler/sec_say, ders_programi,
' ders_programi_ogrenci/dpo_say) and use several grids as scratch tables rather than as display.
' Optimizasyon fills opt_grupsayilari first. For each group it tries to move, it then refills
' grubusecenler and alternatifler just before calling transferdene.
Imports System.Math
Imports System.ComponentModel
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Scratch table filled by Button12_Click with one row per pair of DataGridView5 column 3 and
    ''' hours value. Its columns are the key, the hours, the summed weekly hours, and a flag: "K"
    ''' means over aciksaatsayisi, "B" means within it.
    ''' </summary>
    Friend WithEvents DataGridView9 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Filled in the first phase of Optimizasyon with seven cells per row; the later phases match
    ''' rows against it by cell position.
    ''' </summary>
    Friend WithEvents opt_grupsayilari As System.Windows.Forms.DataGridView
    Friend WithEvents grubusecenler As System.Windows.Forms.DataGridView
    Friend WithEvents alternatifler As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Scratch list rebuilt on every hala_cakisma_varmi call to detect a repeated pair of values
    ''' for one student.
    ''' </summary>
    Friend WithEvents DataGridView10 As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' After a Yes answer, resets the student via Ogrenci_Derslerini_Sifirla. Then, for each
    ''' DataGridView4 row not marked "-", it returns one seat to the matching DataGridView2 row and
    ''' to the Label21 counter, and marks the row "-".
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim sonuc As DialogResult
        sonuc = MsgBox("          Ogrencinizin Sectigi Derslere Ait Gruplara Yapilan Tum Atamalari Iptal Edilecektir, Ancak Sectigi Dersler Duracaktir. Boylelikle Manuel Olarak Ogrencinizi Sectigi Derslere Ait Gruplara Kendiniz Yerlestirebileceksiniz. Devam Edip Ogrencinize Ait Grup Atamalarinin Iptal Edilmesini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "UYARI")
        If sonuc = vbNo Then
            Exit Sub
        End If
        ' The loop below runs on the UI thread without pumping messages, so Refresh is needed for
        ' the wait indicator to paint before the work starts.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Ogrenci_Derslerini_Sifirla(Label46.Text, Label45.Text)
        Dim i As Integer
        Dim J As Integer
        Dim subekodu As String
        Dim subeadi As String
        Dim kapasite As Integer
        Dim ogrencibursi As String
        ogrencibursi = Label33.Text
        For i = 0 To DataGridView4.Rows.Count - 1
            If DataGridView4.Rows(i).Cells(2).Value <> "-" Then
                subekodu = DataGridView4.Rows(i).Cells(0).Value
                subeadi = DataGridView4.Rows(i).Cells(1).Value
                '----------------------------------------------------------------------
                'DersGrupKapasiteleri Tablosuna Yeni Kapasiteyi Yaz
                For J = 0 To DataGridView2.Rows.Count - 1
                    ' VB's And does not short-circuit, so all three comparisons are evaluated.
                    ' Only the first matching row is updated because of Exit For. If no row
                    ' matches, no seat is returned, but the row is still reset below.
                    If ogrencibursi = DataGridView2.Rows(J).Cells(2).Value And subekodu = DataGridView2.Rows(J).Cells(3).Value And subeadi = DataGridView2.Rows(J).Cells(4).Value Then
                        kapasite = DataGridView2.Rows(J).Cells(8).Value
                        kapasite = kapasite + 1
                        DataGridView2.Rows(J).Cells(8).Value = kapasite
                        ' Label21.Text is implicitly converted to Integer, so non-numeric text
                        ' here raises an InvalidCastException.
                        kapasite = Label21.Text
                        kapasite = kapasite + 1
                        Label21.Text = kapasite
                        Exit For
                    End If
                Next
                'ders_grup_kapasiteleri tablosuna yazildigi icin ders atamalari veritabani tablosuna yazilmiyor. Yoksa hata veriyor. Ancak yine de cakisma var mi yok mu hesaplamasi icin datagridview3'te alanlari bos donderiyoruz
                DataGridView3.CurrentRow.Cells(3).Value = "-"
                DataGridView4.Rows(i).Cells(2).Value = "-"
            End If
        Next
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim VideoAdresi As String = "https://www.videos.example/videolar/belnodor/11_Ogrenci_Ders_Programi.mp4"
        Try
            ' Process.Start hands the string to the shell's default handler; any failure to launch
            ' is swallowed, so nothing is shown to the user.
            Process.Start(VideoAdresi)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The label acts as a help link that only shows an explanatory message.
    ''' </summary>
    Private Sub Label70_Click(sender As Object, e As EventArgs) Handles Label70.Click
        MsgBox("          Bu Secenek Isaretli Ise, Program Oncelikle Gruplardaki Ogrenci Sayilarini Dengeli Olacak Sekilde Dagitim Yapar. Ardindan Yerlesmeyen Ogrenciler Olursa Bu Ogrencileri Tekrar Ele Alir ve Ders Cakismasi Yasamayacagi En Uygun Gruplara Tekrar Yerlestirmeye Calisir. Ancak Bu Detayli Yerlestirmede Amac Ogrenciyi Tercihine Cakisma Yasanmadan Yerlestirmek Oldugu Icin Grup Sayilarinin Arasinda Fark (Ayni Dersin Bir Grubu Diger Grubundan Daha Kalabalik) Olusabilir.")
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        ' Going below BirGruptakiOgrsinir is allowed only after confirmation.
        If NumericUpDown1.Value < BirGruptakiOgrsinir Then
            Dim sonuc As DialogResult
            sonuc = MsgBox("MATEMATIKSEL IMKANSIZLIK UYARISI" & vbCr & vbCr & "          " & BirGrupCumle & vbCr & vbCr & "          Yine de Devam Edip Grup Basina Dusen Maksimum Ogrenci Sayisini Dusurmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "UYARI")
            If sonuc = vbNo Then
                ' Resetting the value raises ValueChanged again, but the value then equals the
                ' limit, so the prompt is not shown a second time.
                NumericUpDown1.Value = BirGruptakiOgrsinir
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pre-check before a distribution. It sums groups times hours per key into DataGridView9, then
    ''' either lists every key in Form31 (with over-limit keys in red) or, if none exceed
    ''' aciksaatsayisi, proceeds straight to Button2.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If DataGridView5.Rows.Count = 0 Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Text = "Atama Icin On Hazirlik Yapiliyor." & vbCr & "Lutfen Bekleyiniz..."
        ExcelBekle.Refresh()
        ' PerformClick runs Button3's handler synchronously, so its work is finished before the
        ' totals are built.
        Button3.PerformClick()
        DataGridView9.Rows.Clear()

        Dim i As Integer
        Dim j As Integer
        Dim subekodu As String
        Dim grupsayisi As Integer
        Dim grupsaati As Integer
        Dim cakisma_var_mi As Boolean
        Dim bulundu As Boolean
        Dim t As Integer
        cakisma_var_mi = False
        For j = 0 To DataGridView5.Rows.Count - 1
            subekodu = DataGridView5.Rows(j).Cells(3).Value
            grupsayisi = DataGridView5.Rows(j).Cells(6).Value
            grupsaati = DataGridView5.Rows(j).Cells(7).Value
            ' The empty-grid branch does the same as the not-found branch below; it only avoids
            ' the search when there is nothing to search.
            If DataGridView9.Rows.Count > 0 Then
                bulundu = False
                For i = 0 To DataGridView9.Rows.Count - 1
                    ' Rows merge only when both the key and the hours value match, so the same key
                    ' with different hours gets separate rows.
                    If DataGridView9.Rows(i).Cells(0).Value = subekodu And DataGridView9.Rows(i).Cells(1).Value = grupsaati Then
                        t = DataGridView9.Rows(i).Cells(2).Value
                        ' Example with aciksaatsayisi = 30: a first row with 4 groups of 3 hours
                        ' stores 12 as "B". A second row for the same key and hours adds 7 × 3 =
                        ' 21, giving 33 > 30, so the flag becomes "K".
                        t = t + (grupsayisi * grupsaati)
                        DataGridView9.Rows(i).Cells(2).Value = t
                        If t > aciksaatsayisi Then
                            cakisma_var_mi = True
                            ' Once a row is flagged "K" it stays flagged. A within-limit total
                            ' never rewrites the flag in this branch.
                            DataGridView9.Rows(i).Cells(3).Value = "K"
                        End If
                        bulundu = True
                    End If
                Next
                If bulundu = False Then
                    If grupsayisi * grupsaati > aciksaatsayisi Then
                        DataGridView9.Rows.Add(subekodu, grupsaati, (grupsayisi * grupsaati), "K")
                        cakisma_var_mi = True
                    Else
                        DataGridView9.Rows.Add(subekodu, grupsaati, (grupsayisi * grupsaati), "B")
                    End If
                End If
            Else
                If grupsayisi * grupsaati > aciksaatsayisi Then
                    DataGridView9.Rows.Add(subekodu, grupsaati, (grupsayisi * grupsaati), "K")
                    cakisma_var_mi = True
                Else
                    DataGridView9.Rows.Add(subekodu, grupsaati, (grupsayisi * grupsaati), "B")
                End If
            End If
        Next
        ' Form31 is modal and Button2 is not pressed in this branch, so a single over-limit key
        ' stops the automatic start.
        If cakisma_var_mi = True Then
            Dim cakisma_Cumle As String
            Form31.DataGridView1.Rows.Clear()
            For i = 0 To DataGridView9.Rows.Count - 1
                cakisma_Cumle = "Acilan " & DataGridView9.Rows(i).Cells(1).Value & " Gruplu Derslerin Haftalik Toplam Saat Sayisi " & DataGridView9.Rows(i).Cells(2).Value
                If DataGridView9.Rows(i).Cells(3).Value = "K" Then
                    Form31.DataGridView1.Rows.Add(DataGridView9.Rows(i).Cells(0).Value & ". Sinif", cakisma_Cumle, "Cakisma Yasanabilir")
                    Form31.DataGridView1.Rows(Form31.DataGridView1.Rows.Count - 1).Cells(0).Style.BackColor = kirmizi
                    Form31.DataGridView1.Rows(Form31.DataGridView1.Rows.Count - 1).Cells(1).Style.BackColor = kirmizi
                    Form31.DataGridView1.Rows(Form31.DataGridView1.Rows.Count - 1).Cells(2).Style.BackColor = kirmizi
                Else
                    Form31.DataGridView1.Rows.Add(DataGridView9.Rows(i).Cells(0).Value & ". Sinif", cakisma_Cumle, "Uygun")
                End If
            Next
            ' Form31 receives the limit so it can be shown beside the totals.
            Form31.Label2.Text = aciksaatsayisi
            Form31.ShowDialog()
        Else
            Button2.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Runs in three phases. First, it builds one opt_grupsayilari row per distinct entry in
    ''' ders_programi. Second, for each DerslerDataGridView row, it repeatedly tries to move
    ''' students out of the fullest group until sizes are near the optimum. Third, it drops students
    ''' from cakisanogrenciler whose clash is gone. It always returns 1.
    ''' </summary>
    Public Function Optimizasyon()
        ExcelBekle.Text = "Dagitim Bitti." & vbCr & "Gruplar Optimize Ediliyor..."
        ExcelBekle.Refresh()


        ' The scratch table starts empty, so the duplicate check below sees only rows added during
        ' this call.
        opt_grupsayilari.Rows.Clear()
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        transfer_sayisi = 0
        ' The four scratch grids stay hidden for the whole pass and are shown again after it.
        opt_grupsayilari.Visible = False
        grupnufuslari.Visible = False
        grubusecenler.Visible = False
        alternatifler.Visible = False
        Dim sinif_seviyesi As Integer
        Dim ders_grubu As String
        Dim subekodu As String

        Dim ders_seviyesi_dpn_basi As Integer
        Dim ders_sube0lu_uzun_adi As String
        Dim optimum_grup_sayisi As Integer
        Dim kontenjan As Integer
        Dim bu_ders_bu_grupta_var_mi As Boolean
        Dim uzun_adi As String
        Dim ogretim_uyesi As String
        Dim krz_adi As String
        Dim programdaki_grup_sayisi As Integer
        Dim kural_bir_calisti_mi As Boolean
        For i As Integer = 0 To ders_programi_say - 1
            Dim ders_seviyesi As String = ders_programi(i, 5)
            Dim a_k_t_bursu As String = ders_programi(i, 3)
            Dim a_dersi_uzunadi As String = ders_programi(i, 1)
            Dim a_o_uyesi As String = ders_programi(i, 6)
            bu_ders_bu_grupta_var_mi = False
            If opt_grupsayilari.Rows.Count > 0 Then
                For k As Integer = 0 To opt_grupsayilari.Rows.Count - 1
                    ' An entry counts as a duplicate only if all four values match an existing
                    ' row, so each distinct combination is added once.
                    If opt_grupsayilari.Rows(k).Cells(0).Value = a_dersi_uzunadi And opt_grupsayilari.Rows(k).Cells(1).Value = ders_seviyesi And opt_grupsayilari.Rows(k).Cells(5).Value = a_k_t_bursu And opt_grupsayilari.Rows(k).Cells(3).Value = a_o_uyesi Then
                        bu_ders_bu_grupta_var_mi = True
                        Exit For
                    End If
                Next
            End If
            If bu_ders_bu_grupta_var_mi = False Then
                ogretim_uyesi = ""
                krz_adi = ""
                ders_sube0lu_uzun_adi = ""
                programdaki_grup_sayisi = 0
                ' The first matching DerslerDataGridView row supplies the extra values. Without a
                ' match they stay empty strings, and the row is still added with those empties.
                For t As Integer = 0 To DerslerDataGridView.Rows.Count - 1
                    If DerslerDataGridView.Rows(t).Cells(2).Value = a_k_t_bursu And DerslerDataGridView.Rows(t).Cells(3).Value = a_dersi_uzunadi And DerslerDataGridView.Rows(t).Cells(6).Value = ders_seviyesi Then
                        ogretim_uyesi = DerslerDataGridView.Rows(t).Cells(4).Value
                        krz_adi = DerslerDataGridView.Rows(t).Cells(1).Value
                        ders_sube0lu_uzun_adi = DerslerDataGridView.Rows(t).Cells(0).Value
                        Exit For
                    End If
                Next
                programdaki_grup_sayisi = grup_secenleri_say(a_dersi_uzunadi, krz_adi, ders_seviyesi, a_o_uyesi)
                opt_grupsayilari.Rows.Add(a_dersi_uzunadi, ders_seviyesi, krz_adi, a_o_uyesi, programdaki_grup_sayisi, a_k_t_bursu, ders_sube0lu_uzun_adi)
            End If
        Next
        Dim dpn_say As Integer = DerslerDataGridView.Rows.Count
        For i As Integer = 0 To dpn_say - 1
            ExcelBekle.Text = "Gruplar Optimize Ediliyor..." & vbCr & i & " / " & dpn_say
            ExcelBekle.Refresh()
            sinif_seviyesi = DerslerDataGridView.Rows(i).Cells(7).Value
            If sinif_seviyesi > 1 Then
                uzun_adi = DerslerDataGridView.Rows(i).Cells(1).Value
                krz_adi = Kisa_Ad_Bul(uzun_adi)
                ogretim_uyesi = DerslerDataGridView.Rows(i).Cells(3).Value
                ders_grubu = DerslerDataGridView.Rows(i).Cells(6).Value
                kontenjan = DerslerDataGridView.Rows(i).Cells(5).Value
                ' The division is floating-point and Int truncates it. For example, kontenjan 47
                ' with column 7 equal to 3 gives 15.67, which becomes 15.
                optimum_grup_sayisi = Int(kontenjan / sinif_seviyesi)
                ' DoEvents processes pending window messages, so other event handlers of the form
                ' can run in the middle of this pass.
                Application.DoEvents()
                kural_bir_calisti_mi = False
                grupnufuslari.Rows.Clear()
                For j As Integer = 0 To opt_grupsayilari.Rows.Count - 1
                    If opt_grupsayilari.Rows(j).Cells(0).Value = ogretim_uyesi And opt_grupsayilari.Rows(j).Cells(1).Value = ders_grubu And opt_grupsayilari.Rows(j).Cells(2).Value = uzun_adi Then
                        ders_seviyesi_dpn_basi = opt_grupsayilari.Rows(j).Cells(4).Value
                        ' With optimum 15, a group of 18 (difference 3) triggers rebalancing,
                        ' while 16 (difference 1) does not.
                        If Abs(ders_seviyesi_dpn_basi - optimum_grup_sayisi) > 1 Then
                            kural_bir_calisti_mi = True
                        End If
                        grupnufuslari.Rows.Add(opt_grupsayilari.Rows(j).Cells(3).Value, ders_seviyesi_dpn_basi)
                    End If
                Next
                Dim t As Integer
                Dim t_k As Boolean
                If kural_bir_calisti_mi = True Then
                    t = 0
                    ' The loop ends when at most one group is left or after 200 attempts, which
                    ' bounds the time spent on one row.
                    Do While grupnufuslari.Rows.Count > 1 And t < 200
                        ' The counts were added from an Integer, so a descending sort on column 1
                        ' puts the largest group in row 0.
                        grupnufuslari.Sort(grupnufuslari.Columns(1), ListSortDirection.Descending)

                        'Secenlere ekle ve kodu calistir...
                        grup_secenleri_listeye_ekle(ogretim_uyesi, uzun_adi, ders_grubu, grupnufuslari.Rows(0).Cells(0).Value)
                        diger_gruplari_alternatiflere_ekle(ogretim_uyesi, uzun_adi, ders_grubu, grupnufuslari.Rows(0).Cells(0).Value)
                        ' Both scratch lists are refilled for the current largest group
                        ' immediately before each transferdene call.
                        t_k = transferdene(ders_grubu, uzun_adi, ogretim_uyesi, krz_adi, grupnufuslari.Rows(0).Cells(0).Value)
                        If t_k = True Then
                            transfer_sayisi = transfer_sayisi + 1
                            Dim t_k_k As Boolean = False
                            For j As Integer = 0 To grupnufuslari.Rows.Count - 1
                                ders_seviyesi_dpn_basi = grupnufuslari.Rows(j).Cells(1).Value
                                ' Checks the counts as they now stand in grupnufuslari. Clearing
                                ' the table when none deviates by more than 1 ends the loop.
                                If Abs(ders_seviyesi_dpn_basi - optimum_grup_sayisi) > 1 Then
                                    t_k_k = True
                                End If
                            Next
                            If t_k_k = False Then
                                grupnufuslari.Rows.Clear()
                            End If
                        Else
                            ' If no transfer happened, the largest group is dropped so the next
                            ' iteration tries the next largest.
                            grupnufuslari.Rows.RemoveAt(0)
                        End If
                        Application.DoEvents()
                        t = t + 1
                    Loop
                End If
            End If
        Next
        opt_grupsayilari.Visible = True
        grupnufuslari.Visible = True
        grubusecenler.Visible = True
        alternatifler.Visible = True
        Dim t_k_l As Boolean
        If cakisanogrenciler.Rows.Count > 0 Then
            ' Iterating backwards keeps RemoveAt from shifting rows that have not been visited
            ' yet.
            For i As Integer = cakisanogrenciler.Rows.Count - 1 To 0 Step -1
                t_k_l = hala_cakisma_varmi(cakisanogrenciler.Rows(i).Cells(0).Value, cakisanogrenciler.Rows(i).Cells(1).Value)
                If t_k_l = False Then
                    cakisanogrenciler.Rows.RemoveAt(i)
                End If
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Counts secimler rows, among the first sec_say, whose columns 1, 6, 7 and 9 equal the four
    ''' arguments in that order. Returns 0 when none match.
    ''' </summary>
    Public Function grup_secenleri_say(ByVal sinif As String, ByVal uzun_adi As String, ByVal ogretmen As String, ByVal grup_adi As String)
        Dim s_s As Integer = 0
        For j As Integer = 0 To sec_say - 1
            If secimler(j, 1) = sinif And secimler(j, 6) = uzun_adi And secimler(j, 7) = ogretmen And secimler(j, 9) = grup_adi Then
                s_s = s_s + 1
            End If
        Next
        Return s_s
    End Function

    ''' <summary>
    ''' Uses the same filter as grup_secenleri_say, so for the same arguments it adds exactly that
    ''' many rows. Each row takes columns 3, 4, 0 and 2 of a matching secimler entry, and the grid
    ''' is cleared first.
    ''' </summary>
    Public Function grup_secenleri_listeye_ekle(ByVal sinif As String, ByVal uzun_adi As String, ByVal ogretmen As String, ByVal grup_adi As String)
        grubusecenler.Rows.Clear()
        For j As Integer = 0 To sec_say - 1
            If secimler(j, 1) = sinif And secimler(j, 6) = uzun_adi And secimler(j, 7) = ogretmen And secimler(j, 9) = grup_adi Then
                grubusecenler.Rows.Add(secimler(j, 3), secimler(j, 4), secimler(j, 0), secimler(j, 2))
            End If
        Next
        Return 1
    End Function

    ''' <summary>
    ''' Lists the other opt_grupsayilari rows that share the three given cells but have a different
    ''' cell 3. Each row copies cells 3 to 6, and the list is cleared first.
    ''' </summary>
    Public Function diger_gruplari_alternatiflere_ekle(ByVal sinif As String, ByVal uzun_adi As String, ByVal ogretmen As String, ByVal eklenmeyecek_grup_adi As String)
        alternatifler.Rows.Clear()
        For j As Integer = 0 To opt_grupsayilari.Rows.Count - 1
            If opt_grupsayilari.Rows(j).Cells(0).Value = sinif And opt_grupsayilari.Rows(j).Cells(2).Value = uzun_adi And opt_grupsayilari.Rows(j).Cells(1).Value = ogretmen And opt_grupsayilari.Rows(j).Cells(3).Value <> eklenmeyecek_grup_adi Then
                alternatifler.Rows.Add(opt_grupsayilari.Rows(j).Cells(3).Value, opt_grupsayilari.Rows(j).Cells(4).Value, opt_grupsayilari.Rows(j).Cells(5).Value, opt_grupsayilari.Rows(j).Cells(6).Value)
            End If
        Next
        ' The ascending sort on the count column puts the smallest group first.
        alternatifler.Sort(alternatifler.Columns(1), ListSortDirection.Ascending)
        Return 1
    End Function

    ''' <summary>
    ''' Gathers the pairs of columns 6 and 7 of ders_programi_ogrenci for rows whose columns 2 and 3
    ''' equal the arguments. Returns True as soon as a pair repeats. For example, (A, G1), (B, G2),
    ''' (A, G1) gives True at the third row, and a student with no rows gives False.
    ''' </summary>
    Public Function hala_cakisma_varmi(ByVal numarasi As String, ByVal adisoyadi As String)
        DataGridView10.Rows.Clear()
        Dim uzunadi As String
        Dim k_g_i_var_mi As Boolean
        Dim ders_grubu As String
        Dim d_k As Boolean = False
        For k As Integer = 0 To dpo_say - 1
            If ders_programi_ogrenci(k, 2) = numarasi And ders_programi_ogrenci(k, 3) = adisoyadi Then
                uzunadi = ders_programi_ogrenci(k, 6)
                ders_grubu = ders_programi_ogrenci(k, 7)
                ' Adding the first pair directly matches what the inner search would do on an
                ' empty list.
                If DataGridView10.Rows.Count = 0 Then
                    DataGridView10.Rows.Add(uzunadi, ders_grubu)
                Else
                    k_g_i_var_mi = False
                    For i As Integer = 0 To DataGridView10.Rows.Count - 1
                        If uzunadi = DataGridView10.Rows(i).Cells(0).Value And ders_grubu = DataGridView10.Rows(i).Cells(1).Value Then
                            k_g_i_var_mi = True
                            Exit For
                        End If
                    Next
                    If k_g_i_var_mi = False Then
                        DataGridView10.Rows.Add(uzunadi, ders_grubu)
                    Else
                        d_k = True
                        ' Stops scanning at the first repeat, so DataGridView10 may hold only part
                        ' of the student's pairs afterwards.
                        Exit For
                    End If
                End If
            End If
        Next
        Return d_k
    End Function

End Class
