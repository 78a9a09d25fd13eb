''' <summary>
''' Lets a user move lessons between one student's chosen list and the lessons still open to that
''' student's class by dragging rows between grids, and writes each move through the table adapters.
''' Load copies every student into DataGridView5 and calls Dersleri_Dagit. Dersleri_Dagit rebuilds
''' DataGridView1 from the student's selections and DataGridView2 from the class's lessons not yet
''' chosen. After Load sets kontrol, each change of selected student reruns that rebuild. A
''' MouseDown on either grid starts a drag that carries the row index, records the source in kaynak
''' and shows Panel4; a drop on the other grid, once DragOver has set surukleme, makes the add or
''' remove calls and moves the row across.
''' </summary>
Public Class Form12
    ''' <summary>
    ''' Stays False while Load fills DataGridView5, so the SelectionChanged events raised by adding
    ''' and selecting rows do not each rebuild the lesson grids. Load sets it True after its own
    ''' single call to Dersleri_Dagit.
    ''' </summary>
    Dim kontrol As Boolean
    ''' <summary>
    ''' Source grid of the current drag: "sol" from DataGridView1, "sag" from DataGridView2, and "-"
    ''' after a drop. Each DragDrop handler acts only when the drag came from the other grid, so
    ''' dropping a row back on its own grid changes nothing.
    ''' </summary>
    Dim kaynak As String
    Dim secilenogrkod As String
    ''' <summary>
    ''' Class of the selected student, taken from hidden column 5 of DataGridView5. It filters the
    ''' class lesson query and the lesson lookup on removal, and fills column 0 of a row moved back
    ''' to DataGridView2.
    ''' </summary>
    Dim secilenogrsnf As String

    ''' <summary>
    ''' Cleared on each MouseDown and set by DragOver on either grid, so a drop is processed only
    ''' after the drag has passed over a grid.
    ''' </summary>
    Dim surukleme As Boolean
    ''' <summary>
    ''' Snapshot of the full lesson table taken once at Load: column 0 holds DerslerDataGridView
    ''' cell 1 and column 1 holds cell 2. Later queries that refill DerslerDataGridView with one
    ''' class or one lesson do not touch it, and only the first Ders_Adi_Sayisi rows are meaningful.
    ''' </summary>
    Dim Ders_Adlari(2000, 2) As String
    Dim Ders_Adi_Sayisi As Integer

    ''' <summary>
    ''' Must run right after the unfiltered Fill in Load and before Dersleri_Dagit narrows the grid
    ''' to one class. The returned 1 is ignored by the caller.
    ''' </summary>
    Function Ders_Adlari_Doldur()
        Ders_Adi_Sayisi = DerslerDataGridView.Rows.Count
        If DerslerDataGridView.Rows.Count > 0 Then
            For i = 0 To Ders_Adi_Sayisi - 1
                Ders_Adlari(i, 0) = DerslerDataGridView.Rows(i).Cells(1).Value
                Ders_Adlari(i, 1) = DerslerDataGridView.Rows(i).Cells(2).Value
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Searches the Ders_Adlari snapshot in order and returns column 1 of the first row whose
    ''' column 0 equals Uzunad, or "" when nothing matches or the snapshot is empty. For example, if
    ''' a row holds ("A", "B"), Kisa_Ad_Bul("A") returns "B".
    ''' </summary>
    Function Kisa_Ad_Bul(ByVal Uzunad As String)
        Dim Kisa_Ad As String = ""
        If Ders_Adi_Sayisi > 0 Then
            For i = 0 To Ders_Adi_Sayisi - 1
                If Ders_Adlari(i, 0) = Uzunad Then
                    Kisa_Ad = Ders_Adlari(i, 1)
                    Exit For
                End If
            Next
        End If
        Return Kisa_Ad
    End Function

    ''' <summary>
    ''' Returns True on the first DataGridView1 row whose lesson name (cell 1) and teacher (cell 2)
    ''' both match. Because both values must match, a lesson with the same name but another teacher
    ''' still counts as not chosen.
    ''' </summary>
    Function Ders_Varmi(ByVal dersadi As String, ByVal ogretmen As String) As Boolean
        Dim sonuc As Boolean = False
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(1).Value = dersadi And DataGridView1.Rows(i).Cells(2).Value = ogretmen Then
                    sonuc = True
                    Exit For
                End If
            Next
        End If

        Return sonuc
    End Function

    ''' <summary>
    ''' Reads the selected student's row first because the queries below take their values from the
    ''' labels and secilenogrsnf. DataGridView1 must be filled before DataGridView2, since the
    ''' filter for DataGridView2 reads DataGridView1 through Ders_Varmi.
    ''' </summary>
    Function Dersleri_Dagit()
        Dim bakilacakders As String
        Dim bakilacakogretmen As String

        Dim Sayi As Integer
        Dim indexno As Integer
        Dim kac_kisi_secmis As Integer

        Dim bakilacak_ders_kodu As String

        'GRIDDEKI OGRENCININ BILGILERINI KUTULARA AKTAR
        Try
            ' When there is no current row, CurrentRow is Nothing and reading Index throws, so the
            ' first student is used instead.
            indexno = DataGridView5.CurrentRow.Index
        Catch ex As Exception
            indexno = 0
        End Try

        ' Refresh paints the wait label immediately, because the queries below run on the UI
        ' thread before this method returns.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The drop handlers read Label14 and Label13 back as the student identifiers for every
        ' database call, and store Label15 with a new selection.
        Label13.Text = DataGridView5.Rows(indexno).Cells(2).Value
        Label14.Text = DataGridView5.Rows(indexno).Cells(1).Value
        Label15.Text = DataGridView5.Rows(indexno).Cells(0).Value

        secilenogrkod = DataGridView5.Rows(indexno).Cells(4).Value
        secilenogrsnf = DataGridView5.Rows(indexno).Cells(5).Value

        ' Clearing both grids keeps rows from the previous student out of the new lists.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()

        'SECTIGI DERSLERI GRID1 E AKTAR
        SecimlerTableAdapter.Ogrenci_Bul(Veriler_belnodorDataSet.secimler, Label14.Text, Label13.Text)

        'GRIDDEKI OGRENCININ DERSLERINI
        If SecimlerDataGridView.Rows.Count > 0 Then
            ' Each selection row becomes a DataGridView1 row: selection cell 2, the name, the
            ' teacher, the count returned by Kac_Kisi_Secmis, and selection cell 0 in hidden
            ' column 4.
            For i = 0 To SecimlerDataGridView.Rows.Count - 1
                bakilacakogretmen = SecimlerDataGridView.Rows(i).Cells(7).Value
                bakilacakders = SecimlerDataGridView.Rows(i).Cells(6).Value
                bakilacak_ders_kodu = SecimlerDataGridView.Rows(i).Cells(1).Value
                kac_kisi_secmis = SecimlerTableAdapter.Kac_Kisi_Secmis(bakilacak_ders_kodu, bakilacakders, bakilacakogretmen)
                DataGridView1.Rows.Add(SecimlerDataGridView.Rows(i).Cells(2).Value, bakilacakders, bakilacakogretmen, kac_kisi_secmis, SecimlerDataGridView.Rows(i).Cells(0).Value)
            Next

        End If

        'BU SINIFTA OKUTULAN TUM DERSLERI SIRALA
        DerslerTableAdapter.Sinifa_Gore_Bul(Veriler_belnodorDataSet.dersler, secilenogrsnf)
        ' DataGridView2 rows are added in this grid's order, so this sort also orders the
        ' available lessons.
        DerslerDataGridView.Sort(DerslerDataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        'SECEBILECEK TUM DERSLERI GRID2 YE AKTAR
        If DerslerDataGridView.Rows.Count > 0 Then
            ' Lesson cell 5 becomes the shown count and cell 0 goes to hidden column 4; the
            ' addition drop passes that hidden value to Ogr_Say_Guncelle_Koda_Gore.
            For i = 0 To DerslerDataGridView.Rows.Count - 1
                bakilacakders = DerslerDataGridView.Rows(i).Cells(1).Value
                bakilacakogretmen = DerslerDataGridView.Rows(i).Cells(6).Value
                If Ders_Varmi(bakilacakders, bakilacakogretmen) = False Then
                    Sayi = DerslerDataGridView.Rows(i).Cells(5).Value
                    DataGridView2.Rows.Add(DerslerDataGridView.Rows(i).Cells(3).Value, bakilacakders, bakilacakogretmen, Sayi, DerslerDataGridView.Rows(i).Cells(0).Value)
                End If
            Next
        End If
        ExcelBekle.Visible = False

        Return 1

    End Function

    ''' <summary>
    ''' The full lesson table is loaded and copied into Ders_Adlari before Dersleri_Dagit filters
    ''' DerslerDataGridView to one class.
    ''' </summary>
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.OgrencilerTableAdapter.Fill(Me.Veriler_belnodorDataSet.ogrenciler)
        ' This sort sets the order in which students are copied into DataGridView5.
        OgrencilerDataGridView.Sort(OgrencilerDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)

        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        Ders_Adlari_Doldur()

        kontrol = False

        'GRIDI TEMIZLE
        DataGridView5.Rows.Clear()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()

        'DRAG - DROP
        DataGridView1.AllowDrop = True
        DataGridView2.AllowDrop = True
        Me.AllowDrop = True

        ' These hidden columns hold values the code reads back: student columns 4 and 5 feed
        ' secilenogrkod and secilenogrsnf, and column 4 of each lesson grid holds the source row's
        ' cell 0 or the new selection's timestamp.
        DataGridView5.Columns(4).Visible = False
        DataGridView5.Columns(5).Visible = False
        DataGridView1.Columns(4).Visible = False
        DataGridView2.Columns(4).Visible = False

        'OGRENCILERI GRIDE AKTAR
        If OgrencilerDataGridView.Rows.Count > 0 Then
            For i = 0 To OgrencilerDataGridView.Rows.Count - 1
                Dim sect_ders_sayisi As Integer
                ' Column 3 of DataGridView5 holds the student's chosen lesson count, which the
                ' drop handlers raise or lower by 1.
                sect_ders_sayisi = OgrencilerDataGridView.Rows(i).Cells(6).Value

                DataGridView5.Rows.Add(OgrencilerDataGridView.Rows(i).Cells(3).Value, OgrencilerDataGridView.Rows(i).Cells(4).Value, OgrencilerDataGridView.Rows(i).Cells(5).Value, sect_ders_sayisi, OgrencilerDataGridView.Rows(i).Cells(0).Value, OgrencilerDataGridView.Rows(i).Cells(1).Value)
            Next
            ' With kontrol still False, this selection raises no rebuild, so the explicit call
            ' shows the first student exactly once.
            DataGridView5.Rows(0).Selected = True
            Dersleri_Dagit()
            kontrol = True
        Else
            ' With no students there is nothing to show, so the form is closed during Load (not
            ' disposed: under Mono, ShowDialog throws on a form disposed in Load).
            MsgBox("          Sisteme Kayitli Hicbir Ogrenci Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            Me.Close()
        End If

        Panel4.Visible = False
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Once kontrol is True, each change of selected student rebuilds both lesson grids.
    ''' </summary>
    Private Sub DataGridView5_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView5.SelectionChanged
        If kontrol = True Then
            Dersleri_Dagit()
        End If
    End Sub

    ''' <summary>
    ''' HitTest gives RowIndex -1 off the data rows, such as on the header, and then no drag starts.
    ''' DoDragDrop does not return until the drop ends, so the DataGridView2 drop handler runs while
    ''' this handler waits.
    ''' </summary>
    Private Sub DataGridView1_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseDown
        Dim ilksatir As Integer
        ilksatir = DataGridView1.HitTest(e.X, e.Y).RowIndex
        surukleme = False
        If ilksatir > -1 Then
            kaynak = "sol"
            DataGridView1.Rows(ilksatir).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(ilksatir).Cells(0)
            DataGridView1.Refresh()
            Label22.Text = "Ogrenciden Ders Silme"
            Label23.Text = DataGridView1.Rows(ilksatir).Cells(1).Value
            Label24.Text = DataGridView1.Rows(ilksatir).Cells(2).Value
            ' A light red panel marks a removal; the DataGridView2 handler uses light green for an
            ' addition.
            Panel4.BackColor = Color.FromArgb(255, 192, 192)
            Panel4.Visible = True
            DataGridView1.DoDragDrop(ilksatir, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub DataGridView2_MouseDown(sender As Object, e As MouseEventArgs) Handles DataGridView2.MouseDown
        Dim ilksatir As Integer
        ilksatir = DataGridView2.HitTest(e.X, e.Y).RowIndex
        surukleme = False
        If ilksatir > -1 Then
            kaynak = "sag"
            DataGridView2.Rows(ilksatir).Selected = True
            DataGridView2.CurrentCell = DataGridView2.Rows(ilksatir).Cells(0)
            DataGridView2.Refresh()
            Label22.Text = "Ogrenciye Ders Ekleme"
            Label23.Text = DataGridView2.Rows(ilksatir).Cells(1).Value
            Label24.Text = DataGridView2.Rows(ilksatir).Cells(2).Value
            Panel4.BackColor = Color.FromArgb(192, 255, 192)
            Panel4.Visible = True
            DataGridView2.DoDragDrop(ilksatir, DragDropEffects.Copy)
        End If
    End Sub

    Private Sub DataGridView1_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView1.MouseUp
        surukleme = False
        Panel4.Visible = False
    End Sub

    Private Sub DataGridView2_MouseUp(sender As Object, e As MouseEventArgs) Handles DataGridView2.MouseUp
        surukleme = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Accepting Copy matches the only effect DoDragDrop offers. It also fires over the source
    ''' grid, which is why the drop handlers check kaynak.
    ''' </summary>
    Private Sub DataGridView1_DragOver(sender As Object, e As DragEventArgs) Handles DataGridView1.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub

    Private Sub DataGridView2_DragOver(sender As Object, e As DragEventArgs) Handles DataGridView2.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub

    Private Sub DataGridView1_DragDrop(sender As Object, e As DragEventArgs) Handles DataGridView1.DragDrop
        If kaynak = "sag" And surukleme = True Then
            ' The payload is the source row index set in DataGridView2_MouseDown.
            Dim secim_sirasi As Integer = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            Dim Ogrnumarasi As String
            Dim bakilacak_ders_kodu As String
            Dim bakilacak_snf_kodu As String
            Dim dersadi As String
            Dim ders_kodu As Integer
            Dim ogretmen As String
            Dim dos_sayi As String

            Dim son_ogr_say As Integer
            Dim elemansayisi As Integer
            Dim emr As Integer
            Dim mylistunique As String

            ExcelBekle.Visible = True
            ExcelBekle.Refresh()

            Ogrnumarasi = Label14.Text
            bakilacak_ders_kodu = Label13.Text
            ' The student's chosen lesson count plus 1; for example, 4 becomes 5 and is written
            ' back to DataGridView5 below.
            ders_kodu = DataGridView5.CurrentRow.Cells(3).Value
            ders_kodu = ders_kodu + 1

            ' A 17-character millisecond timestamp identifies the new selection, both in the
            ' Insert and in hidden column 4 of the new DataGridView1 row.
            mylistunique = Format(Now, "yyyyMMddHHmmssfff")
            bakilacak_snf_kodu = DataGridView2.Rows(secim_sirasi).Cells(0).Value
            dersadi = DataGridView2.Rows(secim_sirasi).Cells(1).Value
            ogretmen = DataGridView2.Rows(secim_sirasi).Cells(2).Value
            dos_sayi = DataGridView2.Rows(secim_sirasi).Cells(4).Value
            ' The count shown in DataGridView2 is raised by 1 for the new DataGridView1 row; for
            ' example, 12 becomes 13.
            son_ogr_say = DataGridView2.Rows(secim_sirasi).Cells(3).Value
            son_ogr_say = son_ogr_say + 1

            'ders programinda kullanmak uzere ogrenciye ders kazandir
            elemansayisi = 1
            DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(elemansayisi, dos_sayi)

            'diger dersleri guncelle
            DataGridView5.CurrentRow.Cells(3).Value = ders_kodu
            OgrencilerTableAdapter.Ders_Sayisi_Guncelle(elemansayisi, Ogrnumarasi, bakilacak_ders_kodu)
            SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(elemansayisi, bakilacak_ders_kodu, Ogrnumarasi)
            OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(elemansayisi, ogretmen, dersadi)
            SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(elemansayisi, ogretmen, dersadi)

            ' Ogretmen_Bul refills the ogretmenler table. Cell 3 of its first row, or 1 when none
            ' is found, is stored with the new selection.
            OgretmenlerTableAdapter.Ogretmen_Bul(Veriler_belnodorDataSet.ogretmenler, ogretmen, dersadi)
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                elemansayisi = OgretmenlerDataGridView.Rows(0).Cells(3).Value
            Else
                elemansayisi = 1
            End If
            SecimlerTableAdapter.Insert(mylistunique, bakilacak_snf_kodu, Label15.Text, Ogrnumarasi, bakilacak_ders_kodu, ders_kodu, dersadi, ogretmen, elemansayisi, "-")

            'grid2 den grid1 e aktar
            DataGridView2.Rows.RemoveAt(secim_sirasi)
            DataGridView1.Rows.Add(Label15.Text, dersadi, ogretmen, son_ogr_say, mylistunique)

            emr = DataGridView1.Rows.Count - 1
            DataGridView1.FirstDisplayedScrollingRowIndex = emr
            DataGridView1.Rows(emr).Cells(0).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(emr).Cells(0)

            secim_sirasi = -1
            surukleme = False
            ExcelBekle.Visible = False

        End If
        ' These resets run on every drop, processed or not, so the next drag must set kaynak
        ' again.
        Panel4.Visible = False
        kaynak = "-"

    End Sub

    Private Sub DataGridView2_DragDrop(sender As Object, e As DragEventArgs) Handles DataGridView2.DragDrop
        If kaynak = "sol" And surukleme = True Then
            Dim secim_sirasi As Integer = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            Dim Ogrnumarasi As String
            Dim bakilacak_ders_kodu As String
            Dim dersadi As String
            Dim ders_kod As String
            Dim ogretmen As String

            Dim ders_kodu As Integer
            Dim Sayi As Integer
            Dim kisa_ad As String
            Dim son_ogr_say As Integer

            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Ogrnumarasi = Label14.Text
            bakilacak_ders_kodu = Label13.Text

            ' The shown count falls by 1 for the row moved back; for example, 13 becomes 12.
            son_ogr_say = DataGridView1.Rows(secim_sirasi).Cells(3).Value
            son_ogr_say = son_ogr_say - 1
            dersadi = DataGridView1.Rows(secim_sirasi).Cells(1).Value
            ogretmen = DataGridView1.Rows(secim_sirasi).Cells(2).Value

            ' The student's chosen count minus 1, written back to DataGridView5 only after the
            ' lookup below succeeds.
            ders_kodu = DataGridView5.CurrentRow.Cells(3).Value
            ders_kodu = ders_kodu - 1
            ' Searches the load-time snapshot, so the result does not depend on Ders_Bul below
            ' refilling DerslerDataGridView with a single lesson.
            kisa_ad = Kisa_Ad_Bul(dersadi)
            ' The lesson code is looked up by name, class and teacher. When no row matches, the
            ' method hides the wait label and drag panel and exits before any database change.
            DerslerTableAdapter.Ders_Bul(Veriler_belnodorDataSet.dersler, dersadi, secilenogrsnf, ogretmen)
            If DerslerDataGridView.Rows.Count > 0 Then
                ders_kod = DerslerDataGridView.Rows(0).Cells(0).Value
            Else
                ExcelBekle.Visible = False
                Panel4.Visible = False
                MsgBox("          Bu Ders, Ogrencinin Ait Oldugu Sinifa Ait Bir Ders Degildir Yada Dersler Tablosunda Bu Ders Bulunamiyor. Bu Sebeple Isleme Devam Edilemiyor.", MsgBoxStyle.OkOnly, "UYARI")
                Exit Sub
            End If

            ' The same update calls the addition drop makes with +1 are made here with -1. The
            ' selection row and the lesson program entry are then deleted by student, lesson and
            ' teacher.
            Sayi = -1
            DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(Sayi, ders_kod)

            'diger dersleri guncelle
            DataGridView5.CurrentRow.Cells(3).Value = ders_kodu
            Sayi = -1
            OgrencilerTableAdapter.Ders_Sayisi_Guncelle(Sayi, Ogrnumarasi, bakilacak_ders_kodu)
            SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(Sayi, bakilacak_ders_kodu, Ogrnumarasi)
            OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(Sayi, ogretmen, dersadi)
            SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(Sayi, ogretmen, dersadi)
            SecimlerTableAdapter.Secim_Sil_Detayli(Ogrnumarasi, bakilacak_ders_kodu, dersadi, ogretmen)
            Ders_programi_ogrenciTableAdapter.Ogrencinin_Dersini_Sil(Ogrnumarasi, bakilacak_ders_kodu, kisa_ad, ogretmen)

            'grid1 den grid2 ye aktar
            DataGridView1.Rows.RemoveAt(secim_sirasi)
            ' The looked-up code goes to hidden column 4 so that a later addition can pass it to
            ' Ogr_Say_Guncelle_Koda_Gore. The row is appended at the end, so DataGridView2 stays
            ' out of sorted order until the next rebuild.
            DataGridView2.Rows.Add(secilenogrsnf, dersadi, ogretmen, son_ogr_say, ders_kod)

            Sayi = DataGridView2.Rows.Count - 1
            DataGridView2.FirstDisplayedScrollingRowIndex = Sayi
            DataGridView2.Rows(Sayi).Cells(0).Selected = True
            DataGridView2.CurrentCell = DataGridView2.Rows(Sayi).Cells(0)
            secim_sirasi = -1
            surukleme = False
            ExcelBekle.Visible = False
        End If
        Panel4.Visible = False
        kaynak = "-"
    End Sub

    ''' <summary>
    ''' Any exception from starting the help video, such as having no program to open it, is ignored
    ''' and the form stays usable.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim link As String = "https://www.videohelp.example/videolar/belnodor/07_Ogrenciye_Ders_Secme.mp4"

        Try
            System.Diagnostics.Process.Start(link)
        Catch ex As Exception
        End Try
    End Sub
End Class
