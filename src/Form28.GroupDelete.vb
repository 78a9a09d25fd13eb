' Deletes a teaching group and keeps the counts, timetable and group numbering in the Access
' database consistent, and supports dragging student rows from DataGridView2 into DataGridView3.
' Button3_Click takes the group from the selected DataGridView1 row and the students listed in
' DataGridView2. It backs up the database file, then runs the table-adapter queries and refreshes
' the list. The guncelle flag must be False while the group list is refilled, so that
' SelectionChanged does not load students mid-refresh. The surukleme flag is cleared on mouse down
' and mouse up and set True while a drag is over DataGridView3.
Partial Public Class Form28
    Inherits System.Windows.Forms.Form

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ' Clearing guncelle first keeps the refill and deselection below from firing the student
        ' lookup in DataGridView1_SelectionChanged; it is set back afterwards.
        guncelle = False
        Grup_Listesi_Doldur()
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.CurrentRow.Selected = False
        End If
        guncelle = True
    End Sub
    Private Sub DataGridView1_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If guncelle Then
            ' The wait panel is shown and repainted before the blocking lookup, because the UI
            ' thread cannot paint while Ogrencileri_Getir runs.
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Ogrencileri_Getir()
            ExcelBekle.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Builds names GRUP 1 to grup_sayisi in column 0 and gives the survivors consecutive names in
    ''' column 1. For example, with 4 and "GRUP 2", rows GRUP 1, 3, 4 remain and map to GRUP 1, 2,
    ''' 3. The return value carries no information.
    ''' </summary>
    Public Function grup_cikar(ByVal grup_sayisi As Integer, ByVal grup_adi As String)
        DataGridView4.Rows.Clear()
        For i = 1 To grup_sayisi
            DataGridView4.Rows.Add("GRUP " & i, "GRUP " & i)
        Next
        ' Rows are removed from the last index down so removals do not shift rows that are still
        ' to be checked.
        For i = DataGridView4.Rows.Count - 1 To 0 Step -1
            If DataGridView4.Rows(i).Cells(0).Value = grup_adi Then
                DataGridView4.Rows.RemoveAt(i)
            End If
        Next
        For i = 0 To DataGridView4.Rows.Count - 1
            DataGridView4.Rows(i).Cells(1).Value = "GRUP " & i + 1
        Next
        Return 1
    End Function
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If
        ' CurrentRow can be Nothing when no row is current, so reading its index is guarded and
        ' the click is ignored.
        Dim satirveri As Integer
        Try
            satirveri = DataGridView1.CurrentRow.Index
        Catch ex As Exception
            Exit Sub
        End Try
        Dim sinifi, ogretmeni, dersin_adi, silinen_grup, grup_ad, grup_kod, secili_ders_kodu, kisa_adi, ders_kod As String
        Dim ogr_say As Integer
        sinifi = DataGridView1.Rows(satirveri).Cells(0).Value
        ogretmeni = DataGridView1.Rows(satirveri).Cells(1).Value
        dersin_adi = DataGridView1.Rows(satirveri).Cells(2).Value
        kisa_adi = DataGridView1.Rows(satirveri).Cells(5).Value
        silinen_grup = DataGridView1.Rows(satirveri).Cells(3).Value
        ' Columns 0 to 6 of the list supply the class, teacher, course, group name, student count,
        ' short name and course code used by every query below.
        ogr_say = DataGridView1.Rows(satirveri).Cells(4).Value
        secili_ders_kodu = DataGridView1.Rows(satirveri).Cells(6).Value
        If MsgBox("          " & ogretmeni & " Adli Ogretmenin " & dersin_adi _
                                        & " Dersine Ait " & ogr_say & " Ogrencinin Kayitli Oldugu " & silinen_grup & " Adli Grubu Silmek (Kapatmak) Uzeresiniz. Grubu Sildiginizde Eger Bu Gruba Kayitli Ogrenciler Varsa, Tum Bu Ogrencilerin Secimleri Kalici Olarak Iptal Olacaktir. Devam Edip Grubu Silmek Istediginizden Emin Misiniz?", _
                              MsgBoxStyle.YesNo, "SILME ONAYI") = MsgBoxResult.No Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim dosya, hedef, ogrenci_no, ogrenci_adi As String
        ' The whole .mdb file is copied into the Geciciyedek subfolder before anything is changed.
        ' If the copy fails, the handler stops before any database call.
        dosya = My.Computer.FileSystem.CurrentDirectory
        hedef = My.Computer.FileSystem.CurrentDirectory & "\Geciciyedek"
        Try
            My.Computer.FileSystem.CreateDirectory(hedef)
            My.Computer.FileSystem.CopyFile(dosya & "\veriler_belnodor.mdb", hedef & "\veriler_belnodor.mdb", True)
        Catch ex As Exception
            ExcelBekle.Visible = False
            MsgBox("          Veritabaniniz Yazma, Kopyalama Islemini Kabul Etmiyor. Lutfen Bilgisayarinizin Okuma-Yazma-Kopyalama Islemlerine Karsi Korumali Olmadigindan Emin Olun ve Silme Islemini Tekrar Deneyin.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End Try
        Dim silinecek_kayit_sayi As Integer
        Try
            If DataGridView2.Rows.Count > 0 Then
                silinecek_kayit_sayi = DataGridView2.Rows.Count
                ' The student count is negated before it is passed to the count queries, so 5
                ' listed students give -5.
                silinecek_kayit_sayi = silinecek_kayit_sayi * (-1)
                DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(silinecek_kayit_sayi, secili_ders_kodu)
                OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(silinecek_kayit_sayi, ogretmeni, dersin_adi)
                SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(silinecek_kayit_sayi, ogretmeni, dersin_adi)
                Ders_programi_ogrenciTableAdapter.Gruba_Gore_Sil(sinifi, kisa_adi, ogretmeni, silinen_grup)
                SecimlerTableAdapter.Gruba_Gore_Sil(sinifi, dersin_adi, ogretmeni, silinen_grup)
                ' Each listed student also gets -1 passed to their own course-count queries;
                ' DoEvents lets the form repaint during long loops.
                For i = 0 To DataGridView2.Rows.Count - 1
                    Application.DoEvents()
                    ogrenci_no = DataGridView2.Rows(i).Cells(0).Value
                    ogrenci_adi = DataGridView2.Rows(i).Cells(1).Value
                    OgrencilerTableAdapter.Ders_Sayisi_Guncelle(-1, ogrenci_no, ogrenci_adi)
                    SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(-1, ogrenci_adi, ogrenci_no)
                Next
            End If
            ' Timetable slots must be read before Gruba_Gore_Sil removes them. Columns 7 and 8
            ' give the day and period passed with -1 to the analysis table.
            Ders_programiTableAdapter.Gruba_Gore_Bul(Veriler_belnodorDataSet.ders_programi, sinifi, ogretmeni, silinen_grup, kisa_adi)
            If Ders_programiDataGridView.Rows.Count > 0 Then
                Dim gun, ders_saati As Integer
                For i = 0 To Ders_programiDataGridView.Rows.Count - 1
                    gun = Ders_programiDataGridView.Rows(i).Cells(7).Value
                    ders_saati = Ders_programiDataGridView.Rows(i).Cells(8).Value
                    AnalizTableAdapter.Deger_Arttir_Azalt(-1, gun, ders_saati)
                Next
            End If
            Ders_programiTableAdapter.Gruba_Gore_Sil(sinifi, kisa_adi, ogretmeni, silinen_grup)
            DerslerTableAdapter.Ders_Bul(Veriler_belnodorDataSet.dersler, dersin_adi, sinifi, ogretmeni)
            If DerslerDataGridView.Rows.Count > 0 Then
                ' Column 7 of the matched course row holds the group count. A count of 0 or 1, or
                ' a non-numeric value, deletes the course record itself; otherwise the count is
                ' passed on reduced by one.
                grup_kod = DerslerDataGridView.Rows(0).Cells(7).Value
                ders_kod = DerslerDataGridView.Rows(0).Cells(0).Value
                If IsNumeric(grup_kod) Then
                    If grup_kod = 1 Or grup_kod = 0 Then
                        DerslerTableAdapter.Koda_Gore_Sil(ders_kod)
                    Else
                        DerslerTableAdapter.Grup_Sayisi_Guncelle(grup_kod - 1, ders_kod)
                    End If
                Else
                    DerslerTableAdapter.Koda_Gore_Sil(ders_kod)
                End If
            End If
            ' grup_kod stays Nothing when no course row matched, so IsNumeric fails and
            ' renumbering is skipped. Renumbering runs only when the group count before deletion
            ' was above one.
            If IsNumeric(grup_kod) = True Then
                If grup_kod > 1 Then
                    ' Removes the deleted group from a list of GRUP 1..n and gives each remaining
                    ' group its new consecutive name. grup_kod still holds the group count from
                    ' before the decrement, and silinen_grup is the deleted group's name.
                    grup_cikar(grup_kod, silinen_grup)
                    If DataGridView4.Rows.Count > 0 Then
                        ' Renaming runs in ascending order so each target name is already free.
                        ' For example, GRUP 3 becomes GRUP 2 after GRUP 2's records were deleted,
                        ' then GRUP 4 becomes GRUP 3. Here grup_kod is reused to hold the new
                        ' name.
                        For i = 0 To DataGridView4.Rows.Count - 1
                            grup_ad = DataGridView4.Rows(i).Cells(0).Value
                            grup_kod = DataGridView4.Rows(i).Cells(1).Value
                            SecimlerTableAdapter.Grup_Guncelle_Derse_Gore(grup_kod, sinifi, dersin_adi, ogretmeni, grup_ad)
                            Ders_programiTableAdapter.Grup_Guncelle_Derse_Gore(grup_kod, sinifi, kisa_adi, ogretmeni, grup_ad)
                            Ders_programi_ogrenciTableAdapter.Grup_Guncelle_Derse_Gore(grup_kod, sinifi, kisa_adi, ogretmeni, grup_ad)
                        Next
                    End If
                End If
            End If
            ' The grids are changed only after every query succeeded, so on failure they still
            ' match the restored file.
            DataGridView2.Rows.Clear()
            DataGridView1.Rows.RemoveAt(satirveri)
        Catch ex As Exception
            ExcelBekle.Visible = False
            MsgBox("          Kayitlari Silme Islemi Duzgun Olarak Tamamlanamadi. Lutfen Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "UYARI")
            ' Puts the pre-delete copy back over the database. If the restore fails, the copy is
            ' kept in the backup folder and the user is told, and the grids are left as they were.
            Try
                My.Computer.FileSystem.CopyFile(hedef & "\veriler_belnodor.mdb", dosya & "\veriler_belnodor.mdb", True)
                My.Computer.FileSystem.DeleteDirectory(hedef, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex1 As Exception
                MsgBox("          Veritabaniniz Eski Haline Geri Yuklenemedi. Silme Oncesi Kopya " & hedef & " Klasorunde Duruyor. Lutfen Bu Kopyayi Veritabaninizin Yerine Elle Kopyalayin.", MsgBoxStyle.OkOnly, "UYARI")
            End Try
            Exit Sub
        End Try
        ' The list is refilled with guncelle off, as in Button13_Click. The backup folder is
        ' deleted only on this success path.
        guncelle = False
        Grup_Listesi_Doldur()
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.CurrentRow.Selected = False
        End If
        guncelle = True
        My.Computer.FileSystem.DeleteDirectory(hedef, FileIO.DeleteDirectoryOption.DeleteAllContents)
        ExcelBekle.Visible = False
        MsgBox("          Grubunuz Basariyla Silindi.", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
    End Sub
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Changing the radio selection empties both student grids, so results from the previous
        ' choice are not kept.
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
    End Sub
    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
    End Sub
    Private Sub DataGridView2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDown
        ' A drag only starts when both grids have rows. The hit-tested row index, -1 outside any
        ' row, is selected, made current and sent as the drag data.
        If DataGridView2.Rows.Count = 0 Or DataGridView3.Rows.Count = 0 Then
            Exit Sub
        End If
        Dim indeks As Integer = DataGridView2.HitTest(e.X, e.Y).RowIndex
        surukleme = False
        If (indeks > -1) Then
            DataGridView2.Rows(indeks).Selected = True
            DataGridView2.CurrentCell = DataGridView2.Rows(indeks).Cells(0)
            DataGridView2.Refresh()
            DataGridView2.DoDragDrop(indeks, DragDropEffects.Copy)
        End If
    End Sub
    Private Sub DataGridView2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseUp
        surukleme = False
    End Sub
    Private Sub DataGridView3_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView3.MouseUp
        surukleme = False
    End Sub
    Private Sub DataGridView3_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView3.DragOver
        ' Accepting the drop as Copy matches the effect offered by DoDragDrop; surukleme marks
        ' that a drag is over DataGridView3.
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub
End Class
