''' <summary>
''' Moves students' course choices from one course to another and deletes courses, working on a
''' local Access database through typed table adapters. On load, every course is copied into two
''' grids. DataGridView5 picks the source course and DataGridView1 the target, and each row keeps
''' the course code in a hidden fifth column. Selecting a source row runs Ders_Ogrencilerini_Dagit,
''' which lists that course's students in the checkbox grid DataGridView2; Button2 moves the checked
''' students and Button11 deletes the source course. The labels hold the two selected courses'
''' class, name, teacher and count, and the transfer and delete code read their values from those
''' labels rather than from the grids.
''' </summary>
Public Class Form26
    ''' <summary>
    ''' Red marks rows whose student count is below 10. duzrenk is Color.Empty, which removes a
    ''' cell's own back colour so the cell falls back to the grid's default style.
    ''' </summary>
    Dim kirmizi As Color = Color.FromArgb(255, 102, 102)
    Dim duzrenk As Color = Color.Empty
    ''' <summary>
    ''' Rows.Add and setting Selected both raise SelectionChanged, so this stays False while
    ''' Form26_Load and the reset in Button11 fill and select rows; the two selection handlers act
    ''' only when it is True.
    ''' </summary>
    Dim kontrol As Boolean
    ''' <summary>
    ''' secilidersinkodu is the hidden code of the source course and hedefdersinkodu that of the
    ''' target; after a transfer they are used to find the same course's row in the other grid.
    ''' </summary>
    Dim secilidersinkodu, hedefdersinkodu As String
    ''' <summary>
    ''' Holds the full course name in column 0 and the short name in column 1 for each dersler row,
    ''' with row indices 0 to 2000. It is taken once at load, so Kisa_Ad_Bul still works after
    ''' Button11 refills the dersler table with a single course.
    ''' </summary>
    Dim Ders_Adlari(2000, 2) As String
    Dim Ders_Adi_Sayisi As Integer

    ''' <summary>
    ''' Copies cells 1 and 2 of each DerslerDataGridView row into Ders_Adlari and stores the row
    ''' count in Ders_Adi_Sayisi. It must run right after the full dersler fill, before any other
    ''' query replaces that table's rows. Callers ignore the returned 1.
    ''' </summary>
    Function Ders_Adlari_Doldur()
        Ders_Adi_Sayisi = DerslerDataGridView.Rows.Count
        If DerslerDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To Ders_Adi_Sayisi - 1
                Ders_Adlari(i, 0) = DerslerDataGridView.Rows(i).Cells(1).Value
                Ders_Adlari(i, 1) = DerslerDataGridView.Rows(i).Cells(2).Value
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Searches the snapshot in order and returns the short name of the first row whose full name
    ''' equals Uzunad exactly. It returns an empty string when no row matches or the snapshot is
    ''' empty, and that value is passed on unchanged as the short name in the deletion calls.
    ''' </summary>
    Function Kisa_Ad_Bul(ByVal Uzunad As String)
        Dim Kisaad As String = ""
        If Ders_Adi_Sayisi > 0 Then
            For i As Integer = 0 To Ders_Adi_Sayisi - 1
                If Ders_Adlari(i, 0) = Uzunad Then
                    Kisaad = Ders_Adlari(i, 1)
                    Exit For
                End If
            Next
        End If
        Return Kisaad
    End Function

    ''' <summary>
    ''' Paints cells 0 to 3 of row satir red. "a" selects the source grid DataGridView5 and "b" the
    ''' target grid DataGridView1; any other letter changes nothing. The hidden code cell 4 is not
    ''' painted.
    ''' </summary>
    Function Kizart(ByVal satir As Integer, ByVal tablo As Char)
        If tablo = "a" Then
            DataGridView5.Rows(satir).Cells(0).Style.BackColor = kirmizi
            DataGridView5.Rows(satir).Cells(1).Style.BackColor = kirmizi
            DataGridView5.Rows(satir).Cells(2).Style.BackColor = kirmizi
            DataGridView5.Rows(satir).Cells(3).Style.BackColor = kirmizi
        End If
        If tablo = "b" Then
            DataGridView1.Rows(satir).Cells(0).Style.BackColor = kirmizi
            DataGridView1.Rows(satir).Cells(1).Style.BackColor = kirmizi
            DataGridView1.Rows(satir).Cells(2).Style.BackColor = kirmizi
            DataGridView1.Rows(satir).Cells(3).Style.BackColor = kirmizi
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Reverses Kizart on the same four cells. It is used when a count reaches 10 or more, so a row
    ''' that was red goes back to the default colour.
    ''' </summary>
    Function Kizartma_Gider(ByVal satir As Integer, ByVal tablo As Char)
        If tablo = "a" Then
            DataGridView5.Rows(satir).Cells(0).Style.BackColor = duzrenk
            DataGridView5.Rows(satir).Cells(1).Style.BackColor = duzrenk
            DataGridView5.Rows(satir).Cells(2).Style.BackColor = duzrenk
            DataGridView5.Rows(satir).Cells(3).Style.BackColor = duzrenk
        End If
        If tablo = "b" Then
            DataGridView1.Rows(satir).Cells(0).Style.BackColor = duzrenk
            DataGridView1.Rows(satir).Cells(1).Style.BackColor = duzrenk
            DataGridView1.Rows(satir).Cells(2).Style.BackColor = duzrenk
            DataGridView1.Rows(satir).Cells(3).Style.BackColor = duzrenk
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Loads the current DataGridView5 row into the source labels and secilidersinkodu, then lists
    ''' that course's students in DataGridView2. Any checks the user made in the old list are lost.
    ''' </summary>
    Function Ders_Ogrencilerini_Dagit()
        Dim index As Integer
        Dim i As Integer
        Dim Sinif As Integer
        Try
            ' CurrentRow is Nothing when the grid has no current cell; the exception is caught and
            ' row 0 is used instead, which still needs at least one row.
            index = DataGridView5.CurrentRow.Index
        Catch ex As Exception
            index = 0
        End Try
        ' The wait panel is refreshed by hand because the query below runs on the UI thread, and
        ' the form would not repaint until the query ends.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Label13.Text = DataGridView5.Rows(index).Cells(1).Value
        Label14.Text = DataGridView5.Rows(index).Cells(2).Value
        Label15.Text = DataGridView5.Rows(index).Cells(0).Value
        Label24.Text = DataGridView5.Rows(index).Cells(3).Value
        secilidersinkodu = DataGridView5.Rows(index).Cells(4).Value
        DataGridView2.Rows.Clear()
        ' The query is filtered by the label values (course name, teacher, class), not by the
        ' course code, so the label assignments above must come first.
        SecimlerTableAdapter.Derse_Gore_Bul(Veriler_belnodorDataSet.secimler, Label13.Text, Label14.Text, Label15.Text)
        ' Sorted on column 2, which becomes column 1 of DataGridView2, so the list is grouped by
        ' that value.
        SecimlerDataGridView.Sort(SecimlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        If SecimlerDataGridView.Rows.Count > 0 Then
            For i = 0 To SecimlerDataGridView.Rows.Count - 1
                Sinif = SecimlerDataGridView.Rows(i).Cells(5).Value
                ' Each row starts unchecked. The columns are the checkbox, the sorted class value,
                ' the student number, the student name, and the value that Button2 later sends to
                ' the insert as secim_sayisi.
                DataGridView2.Rows.Add(False, SecimlerDataGridView.Rows(i).Cells(2).Value, SecimlerDataGridView.Rows(i).Cells(3).Value, SecimlerDataGridView.Rows(i).Cells(4).Value, Sinif)
            Next
        End If
        ExcelBekle.Visible = False
        Return 1
    End Function

    Private Sub Form26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, Sinif As Integer
        ' The loop below and Ders_Adlari_Doldur read DerslerDataGridView right after this fill, so
        ' they see every course.
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        Ders_Adlari_Doldur() 'Ders kodu tablosundan kısa ad bulmak için diziyi doldur
        DataGridView5.Rows.Clear()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        ' Column 4 holds the course code. It is hidden but still read to match the same course
        ' across the two grids.
        DataGridView1.Columns(4).Visible = False
        DataGridView5.Columns(4).Visible = False
        Label5.Text = ""
        Label3.Text = ""
        Label1.Text = ""
        Label27.Text = ""
        Label13.Text = ""
        Label14.Text = ""
        Label15.Text = ""
        Label24.Text = ""
        kontrol = False

        ' Each course gets an identical row in both grids, so an index refers to the same course
        ' in each until rows are removed. For example, a count of 7 turns both rows red, while a
        ' count of 10 leaves the default colour.
        If DerslerDataGridView.Rows.Count > 0 Then
            For i = 0 To DerslerDataGridView.Rows.Count - 1
                ' Sinif takes dersler column 5, the enrolled count, which is shown in grid column
                ' 3 and tested against 10.
                Sinif = DerslerDataGridView.Rows(i).Cells(5).Value
                DataGridView1.Rows.Add(DerslerDataGridView.Rows(i).Cells(3).Value, DerslerDataGridView.Rows(i).Cells(1).Value, DerslerDataGridView.Rows(i).Cells(6).Value, Sinif, DerslerDataGridView.Rows(i).Cells(0).Value)
                DataGridView5.Rows.Add(DerslerDataGridView.Rows(i).Cells(3).Value, DerslerDataGridView.Rows(i).Cells(1).Value, DerslerDataGridView.Rows(i).Cells(6).Value, Sinif, DerslerDataGridView.Rows(i).Cells(0).Value)
                If Sinif < 10 Then
                    Kizart(DataGridView5.Rows.Count - 1, "a")
                    Kizart(DataGridView1.Rows.Count - 1, "b")
                End If
            Next

            ' Row 0 starts as both source and target. Button2 rejects identical source and target,
            ' so the user must move one of the selections first.
            DataGridView1.Rows(0).Selected = True
            DataGridView5.Rows(0).Selected = True
            Label5.Text = DataGridView1.Rows(0).Cells(2).Value
            Label3.Text = DataGridView1.Rows(0).Cells(1).Value
            Label1.Text = DataGridView1.Rows(0).Cells(0).Value
            Label27.Text = DataGridView1.Rows(0).Cells(3).Value
            hedefdersinkodu = DataGridView1.Rows(0).Cells(4).Value
            secilidersinkodu = DataGridView5.Rows(0).Cells(4).Value
            ' This is called while kontrol is still False, so the selection changes above have not
            ' already loaded the list once.
            Ders_Ogrencilerini_Dagit()
            kontrol = True
        Else
            MsgBox("          Sisteme Kayitli Hicbir Ders Bulunamadi.", vbOKOnly, "UYARI")
            ' With no courses the form is closed at once (not disposed: under Mono, ShowDialog throws
            ' on a form disposed in Load). The code below expects at least one row in both grids.
            Me.Close()
        End If
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Reloads the student list each time the source selection moves, after loading has finished.
    ''' </summary>
    Private Sub DataGridView5_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView5.SelectionChanged
        If kontrol Then
            Ders_Ogrencilerini_Dagit()
        End If
    End Sub

    ''' <summary>
    ''' Only updates the target labels and hedefdersinkodu, with no query. If CurrentRow is Nothing
    ''' the exception is swallowed and the previous values stay.
    ''' </summary>
    Private Sub DataGridView1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If kontrol Then
            Try
                Label5.Text = DataGridView1.CurrentRow.Cells(2).Value
                Label3.Text = DataGridView1.CurrentRow.Cells(1).Value
                Label1.Text = DataGridView1.CurrentRow.Cells(0).Value
                Label27.Text = DataGridView1.CurrentRow.Cells(3).Value
                hedefdersinkodu = DataGridView1.CurrentRow.Cells(4).Value
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' This reads column 0 of CurrentRow whatever cell was clicked, so clicking the content of any
    ''' cell in a row toggles that row's box.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        If DataGridView2.CurrentRow.Cells(0).Value = True Then
            DataGridView2.CurrentRow.Cells(0).Value = False
        Else
            DataGridView2.CurrentRow.Cells(0).Value = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the selection, backs up the database file, then for each checked student runs the
    ''' source-side deletions and the target-side insert, and finally shifts the counts shown in
    ''' both grids. The database file is restored from the backup if any step fails.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView2.Rows.Count = 0 Then Exit Sub 'listeye kayitli ogrenci yoksa islem yapma
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        If DataGridView2.Rows.Count = 0 Then Exit Sub 'transfer edilecek ogrenci yoksa islem yapma
        Dim sinif_adi As String
        Dim ders_adi As String
        Dim eski_ders_sinif_sayisi As Integer
        Dim yeni_ders_sinif_sayisi As Integer
        Dim kaynak_kisa_adi As String
        Dim ogretmen_adi As String
        Dim hedef_ders_ogretmen_sayisi As Integer
        Dim ogrenci_no As String
        Dim ogrenci_adi As String
        Dim sabit_bilgi As String
        Dim secim_sayisi As Integer
        Dim dongu As Integer
        Dim karar As Integer
        Dim eskiziv As String 'veritabaninin bulundugu klasorun yolu
        Dim geciciziv As String 'veritabaninin yedeklendigi klasorun yolu
        Dim i As Integer

        ' dongu starts at 0 and counts the checked rows. The grid counts are shifted by this
        ' number after the database work succeeds.
        For i = 0 To DataGridView2.Rows.Count - 1
            If DataGridView2.Rows(i).Cells(0).Value = True Then
                dongu += 1 'listeden kac tane ogrencinin transfer edilecegini bulmak icin kullanilir
            End If
        Next
        If dongu = 0 Then 'hic ogrenci transfer edilecek olarak secilmedi
            ExcelBekle.Visible = False
            MsgBox("          Transfer Etmek Amaciyla Hicbir Ogrenci Secmemissiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        ' Source and target count as the same course when name, teacher and class all match.
        If Label13.Text = Label3.Text And Label14.Text = Label5.Text And Label15.Text = Label1.Text Then 'kaynak ve hedef derslerin her seyi ayni
            ExcelBekle.Visible = False
            MsgBox("       Transfer Etmek Icin Sectiginiz Kaynak Ders Ile Hedef Ders Ayni. Lutfen Farkli Bir Hedef Ders Belirleyin.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        ' Students can move only between courses opened for the same class (Label15 against
        ' Label1).
        If Label15.Text <> Label1.Text Then
            ExcelBekle.Visible = False
            MsgBox("          Transfer Etmek Amaciyla Sectiginiz Ogrenciler " & Label15.Text & ". Sinif Ogrencileridir Ancak Bu Ogrencileri Transfer Etmek Istediginiz Ders " & Label1.Text & ". Siniflar Icin Acilmis Bir Derstir. Bu Sebeple Transfer Islemi Gerceklestirilemiyor.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        ExcelBekle.Visible = False
        karar = MsgBox("          " & Label14.Text & " Adli Ogretmenin " & Label15.Text & ".Sinif " & Label13.Text & " Dersine Kayitli " & dongu & " Ogrenciyi, " & Label5.Text & " Adli Ogretmenin " & Label1.Text & ".Sinif " & Label3.Text & " Dersine Transfer Etmek Uzeresiniz. Devam Edip Transfer Islemini Tamamlamak Istediginizden Emin Misiniz?", vbYesNo, "ONAY ALMA")
        ' Choosing No leaves everything as it was, since nothing has been written yet.
        If karar = vbNo Then Exit Sub 'secimden vazgecti
        'veritabani yedekleme basi (ana rutinde bozulma meydana gelirse silinen ogrenciyi geri yuklemek icin)
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The backup goes into a Geciciyedek folder under the current directory and overwrites any
        ' earlier copy there. If the copy fails, nothing has been changed yet, so leaving the
        ' method is enough.
        eskiziv = My.Computer.FileSystem.CurrentDirectory
        geciciziv = My.Computer.FileSystem.CurrentDirectory & "\Geciciyedek" 'veritabaninin yedeklenecegi yer
        Try
            My.Computer.FileSystem.CreateDirectory(geciciziv)
            My.Computer.FileSystem.CopyFile(eskiziv & "\veriler_belnodor.mdb", geciciziv & "\veriler_belnodor.mdb", True)
        Catch ex As Exception
            ExcelBekle.Visible = False
            MsgBox("          Veritabaniniz Yazma, Kopyalama Islemini Kabul Etmiyor. Lutfen Bilgisayarinizin Okuma-Yazma-Kopyalama Islemlerine Karsi Korumali Olmadigindan Emin Olun ve Silme Islemini Tekrar Deneyin.", vbOKOnly, "UYARI")
            Exit Sub
        End Try
        'veritabani yedekleme sonu (ana rutinde bozulma meydana gelirse silinen ogrenciyi geri yuklemek icin)
        Try
            ' Processes the checked rows in grid order. For each one, the three source-side count
            ' updates get -1 and the target-side updates get +1, so n students add up to n calls
            ' each way. This matches the dongu arithmetic on the grids afterwards.
            For i = 0 To DataGridView2.Rows.Count - 1
                If DataGridView2.Rows(i).Cells(0).Value = True Then
                    Application.DoEvents()
                    '**************************Eski ders kayitlarinin Silinmesi Basi******************************
                    ogrenci_adi = DataGridView2.Rows(i).Cells(3).Value
                    sinif_adi = DataGridView2.Rows(i).Cells(1).Value
                    ogrenci_no = DataGridView2.Rows(i).Cells(2).Value
                    ' ders_adi and ogretmen_adi first hold the source course name
                    ' and teacher for the deletions. They are reassigned to the target values
                    ' before the insert, so the deletion block must stay ahead of the insert
                    ' block.
                    ders_adi = Label13.Text
                    ogretmen_adi = Label14.Text
                    ' The short name comes from the load-time snapshot and is needed because the
                    ' ders_programi_ogrenci deletion takes the short name, not the full name.
                    kaynak_kisa_adi = Kisa_Ad_Bul(ders_adi)
                    eski_ders_sinif_sayisi = -1
                    ' The source side is addressed by code for dersler and by teacher and course
                    ' name for the other two updates. All three get the same -1.
                    DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(eski_ders_sinif_sayisi, secilidersinkodu)
                    OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(eski_ders_sinif_sayisi, ogretmen_adi, ders_adi)
                    SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(eski_ders_sinif_sayisi, ogretmen_adi, ders_adi)
                    SecimlerTableAdapter.Secim_Sil_Detayli(ogrenci_no, ogrenci_adi, ders_adi, ogretmen_adi)
                    Ders_programi_ogrenciTableAdapter.Ogrencinin_Dersini_Sil(ogrenci_no, ogrenci_adi, kaynak_kisa_adi, ogretmen_adi) 'ders_programi_ogrenci tablosundan kaydi silinir
                    '**************************Eski ders kayitlarinin Silinmesi Sonu******************************

                    'eldeki degiskenler kullanilarak yeni ders icin yeni ders kayit bilgisini hazirla
                    sabit_bilgi = Format(Now, "yyyyMMddHHmmssfff")


                    '**************************Yeni ders kayitlarinin Girilmesi Basi******************************
                    ders_adi = Label3.Text
                    ogretmen_adi = Label5.Text
                    secim_sayisi = DataGridView2.Rows(i).Cells(4).Value
                    yeni_ders_sinif_sayisi = 1
                    ' The target uses hedefdersinkodu and the target labels, read at this moment,
                    ' so changing the target selection during DoEvents would change where later
                    ' students go.
                    DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(yeni_ders_sinif_sayisi, hedefdersinkodu)
                    OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(yeni_ders_sinif_sayisi, ogretmen_adi, ders_adi)
                    SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(yeni_ders_sinif_sayisi, ogretmen_adi, ders_adi)
                    ' Refills the ogretmenler table with the target teacher and course. Cell 3 of
                    ' its first row is stored in the new choice, and 1 is used when no row is
                    ' found.
                    OgretmenlerTableAdapter.Ogretmen_Bul(Veriler_belnodorDataSet.ogretmenler, ogretmen_adi, ders_adi)
                    If OgretmenlerDataGridView.Rows.Count > 0 Then
                        hedef_ders_ogretmen_sayisi = OgretmenlerDataGridView.Rows(0).Cells(3).Value
                    Else
                        hedef_ders_ogretmen_sayisi = 1
                    End If
                    ' DoEvents lets the form repaint and handle clicks while the loop runs.
                    Application.DoEvents()
                    ' The first value is sabit_bilgi, the date and time parts zero-padded. Hour 9,
                    ' minute 7, second 2 and millisecond 45 append 090702045.
                    SecimlerTableAdapter.Insert(sabit_bilgi, Label15.Text, sinif_adi, ogrenci_no, ogrenci_adi, secim_sayisi, ders_adi, ogretmen_adi, hedef_ders_ogretmen_sayisi, "-")
                    '**************************Yeni ders kayitlarini Girilmesi Sonu******************************
                End If
            Next
        Catch ex As Exception
            ' Any exception from any student lands here, possibly after earlier students were
            ' already written. That is why the whole file is restored rather than single rows
            ' undone.
            ExcelBekle.Visible = False
            MsgBox("          Kayit Islemi Duzgun Olarak Tamamlanamadi. Lutfen Tekrar Deneyiniz.", vbOKOnly, "UYARI")
            Try
                ' This copies the saved file back over the live one and removes the folder. If that
                ' fails, the user is told where the copy is, and the grids are left untouched.
                My.Computer.FileSystem.CopyFile(geciciziv & "\veriler_belnodor.mdb", eskiziv & "\veriler_belnodor.mdb", True)
                My.Computer.FileSystem.DeleteDirectory(geciciziv, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex1 As Exception
                MsgBox("          Veritabaniniz Eski Haline Geri Yuklenemedi. Islem Oncesi Kopya " & geciciziv & " Klasorunde Duruyor. Lutfen Bu Kopyayi Veritabaninizin Yerine Elle Kopyalayin.", vbOKOnly, "UYARI")
            End Try
            Exit Sub
        End Try

        '*******************************Grid guncelleme islemi Basi******************************
        eski_ders_sinif_sayisi = Label24.Text
        eski_ders_sinif_sayisi -= dongu
        Label24.Text = eski_ders_sinif_sayisi
        DataGridView5.CurrentRow.Cells(3).Value = eski_ders_sinif_sayisi
        If eski_ders_sinif_sayisi < 10 Then
            Kizart(DataGridView5.CurrentRow.Index, "a")
        Else
            Kizartma_Gider(DataGridView5.CurrentRow.Index, "a")
        End If
        ' The source course also has a row in the target grid. It is found by its hidden code, and
        ' the search stops at the first match.
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(4).Value = secilidersinkodu Then
                DataGridView1.Rows(i).Cells(3).Value = eski_ders_sinif_sayisi
                If eski_ders_sinif_sayisi < 10 Then
                    Kizart(i, "b")
                Else
                    Kizartma_Gider(i, "b")
                End If
                Exit For '2. for
            End If
        Next
        ' For example, Label27 at 7 plus dongu 3 gives 10, which is not below 10, so
        ' Kizartma_Gider removes the red.
        yeni_ders_sinif_sayisi = Label27.Text
        yeni_ders_sinif_sayisi += dongu
        Label27.Text = yeni_ders_sinif_sayisi
        DataGridView1.CurrentRow.Cells(3).Value = yeni_ders_sinif_sayisi
        If yeni_ders_sinif_sayisi < 10 Then
            Kizart(DataGridView1.CurrentRow.Index, "b")
        Else
            Kizartma_Gider(DataGridView1.CurrentRow.Index, "b")
        End If
        ' The target course's row in the source grid is found the same way, using hedefdersinkodu.
        For i = 0 To DataGridView5.Rows.Count - 1
            If DataGridView5.Rows(i).Cells(4).Value = hedefdersinkodu Then
                DataGridView5.Rows(i).Cells(3).Value = yeni_ders_sinif_sayisi
                If yeni_ders_sinif_sayisi < 10 Then
                    Kizart(i, "a")
                Else
                    Kizartma_Gider(i, "a")
                End If
                Exit For '3. for
            End If
        Next
        ' Rows are removed from the bottom up because RemoveAt shifts later rows up. With rows 1
        ' and 2 checked, removing 2 and then 1 works, while going upward from 1 would move row 2
        ' to index 1 and skip it.
        For i = DataGridView2.Rows.Count - 1 To 0 Step -1
            If DataGridView2.Rows(i).Cells(0).Value = True Then
                DataGridView2.Rows.RemoveAt(i)
            End If
        Next
        '*******************************Grid guncelleme islemi sonu******************************
        ExcelBekle.Visible = False
        MsgBox("          Secilen " & dongu & " Ogrenci Basariyla Yeni Derse Transfer Edildi.", vbOKOnly, "ISLEM BASARILI")
    End Sub


    ''' <summary>
    ''' Checks every row in the student list. Button1 below clears them all the same way.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i As Integer
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(0).Value = True
            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                DataGridView2.Rows(i).Cells(0).Value = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Before closing, scans the count column of the source grid and stops at the first course with
    ''' 0. It asks for confirmation only when one is found.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim karar As Integer
        Dim i As Integer
        Dim bulundu As Boolean = False
        Dim Sinif As Integer
        For i = 0 To DataGridView5.Rows.Count - 1
            Sinif = DataGridView5.Rows(i).Cells(3).Value
            If Sinif = 0 Then
                bulundu = True
                Exit For
            End If
        Next
        If bulundu = True Then
            karar = MsgBox("          (Ogretmen ve Dersleri) Listenizde Dersine Hicbir Ogrencinin Kayitli Olmadigi Ogretmen(ler) Var. Sayfadan Ayrilmadan Once Bu Dersleri Silmenizi Oneririz. Yine de Sayfadan Cikmak Istediginizden Emin Misiniz?", vbYesNo, "UYARI")
            If karar = vbNo Then Exit Sub 'secim iptal
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the selected source course together with its students' choices, programme rows and,
    ''' in one case, the teacher record. It then removes the course from both grids and reselects
    ''' row 0.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If DataGridView5.Rows.Count = 0 Then Exit Sub 'gosterilen hic ders yoksa silme yapilmaz
        Dim ders_kodu, ogretmen_adi, ogrenci_adi, secim_kodu As String
        Dim numarasi, sinifi As String
        Dim ders_adi As String
        Dim hedefders_ogrsay As Integer 'silinecek derse kayitli ogrenci sayisi
        Dim karar, i As Integer 'karar icin kullanilir
        Dim ogretmen_ad_soyad As String 'dersi veren ogretmenin adini tutmak icin kullanilir
        Dim kisa_adi As String
        ' The message and every deletion below use the source labels, so the course deleted is the
        ' one last loaded by Ders_Ogrencilerini_Dagit.
        karar = MsgBox("          " & Label14.Text & " Adli Ogretmenin " & Label15.Text & ".Sinif " & Label13.Text & " Dersini Silmek Uzeresiniz. Bu Ders Sistemden silinecek ve Varsa Bu Derse Kayitli Ogrencilerin Ders Secimleri de Iptal Edilecektir. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", vbYesNo, "SILME ONAYI")
        If karar = vbNo Then Exit Sub 'secimden vazgecti
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ders_kodu = secilidersinkodu
        ogretmen_adi = Label14.Text
        ders_adi = Label13.Text
        sinifi = Label15.Text
        kisa_adi = Kisa_Ad_Bul(ders_adi)

        ' This refill leaves only the rows with this code in the dersler table. Row 0 cell 5 is
        ' the count, which is negated (for example 14 becomes -14) and passed to both teacher-side
        ' count updates.
        DerslerTableAdapter.Koda_Gore_Bul(Veriler_belnodorDataSet.dersler, ders_kodu)
        hedefders_ogrsay = DerslerDataGridView.Rows(0).Cells(5).Value
        hedefders_ogrsay = hedefders_ogrsay * (-1)
        OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(hedefders_ogrsay, ogretmen_adi, ders_adi)
        SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(hedefders_ogrsay, ogretmen_adi, ders_adi)
        ' Lists the course's choices by name, teacher and class. For each one, -1 goes to the
        ' student's two count updates, keyed by number and name, and the choice is then deleted by
        ' its own code in column 0.
        SecimlerTableAdapter.Derse_Gore_Bul(Veriler_belnodorDataSet.secimler, ders_adi, ogretmen_adi, sinifi)
        If SecimlerDataGridView.Rows.Count > 0 Then
            For i = 0 To SecimlerDataGridView.Rows.Count - 1
                secim_kodu = SecimlerDataGridView.Rows(i).Cells(0).Value
                numarasi = SecimlerDataGridView.Rows(i).Cells(3).Value
                ogrenci_adi = SecimlerDataGridView.Rows(i).Cells(4).Value
                OgrencilerTableAdapter.Ders_Sayisi_Guncelle(-1, numarasi, ogrenci_adi)
                SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(-1, ogrenci_adi, numarasi)
                SecimlerTableAdapter.Secim_Sil(secim_kodu) 'secimler tablosundan kayit siline
            Next
        End If
        ' The course row goes after its choices have been read, because the lookups above still
        ' need the course's name, teacher and class.
        DerslerTableAdapter.Koda_Gore_Sil(ders_kodu) 'dersler tablosu siline
        Ders_programiTableAdapter.Ders_Sil(sinifi, ogretmen_adi, kisa_adi) 'ders programi tablosu siline
        Ders_programi_ogrenciTableAdapter.Ders_Sil(sinifi, kisa_adi, ogretmen_adi) 'ders programi tablosu siline
        Yerlesmeyen_derslerTableAdapter.Ders_Sil_Detayli(ogretmen_adi, kisa_adi, sinifi)
        ' Ogretmen_Sil runs only when the teacher name is empty or only spaces after Trim.
        ogretmen_ad_soyad = Trim(ogretmen_adi)
        If Len(ogretmen_ad_soyad) = 0 Then
            OgretmenlerTableAdapter.Ogretmen_Sil(ogretmen_adi, ders_adi) 'Hedef ders ogretmeni yok ise ogretmeni de sil
        End If
        ' Removes the course from the source grid and then its copy in the target grid, matched by
        ' code and searching from the bottom.
        DataGridView5.Rows.RemoveAt(DataGridView5.CurrentRow.Index)
        For i = DataGridView1.Rows.Count - 1 To 0 Step -1
            If DataGridView1.Rows(i).Cells(4).Value = ders_kodu Then
                DataGridView1.Rows.RemoveAt(i)
                Exit For
            End If
        Next
        DataGridView2.Rows.Clear()
        ' When no course is left, the labels and both codes are emptied and kontrol keeps its
        ' value.
        If DataGridView5.Rows.Count = 0 Then
            Label13.Text = ""
            Label14.Text = ""
            Label15.Text = ""
            Label24.Text = ""
            Label3.Text = ""
            Label5.Text = ""
            Label1.Text = ""
            Label27.Text = ""
            secilidersinkodu = ""
            hedefdersinkodu = ""
        Else
            ' kontrol is cleared while row 0 is reselected, so the handlers stay quiet. The target
            ' grid's current row moves to row 0 too, as the transfer writes the target count there.
            ' Ders_Ogrencilerini_Dagit then reads CurrentRow and sets secilidersinkodu again.
            kontrol = False
            ' Setting CurrentCell is what moves DataGridView1's CurrentRow; setting Selected alone
            ' does not move it.
            DataGridView1.CurrentCell = DataGridView1.Rows(0).Cells(0)
            DataGridView1.Rows(0).Selected = True
            DataGridView5.Rows(0).Selected = True
            Label5.Text = DataGridView1.Rows(0).Cells(2).Value
            Label3.Text = DataGridView1.Rows(0).Cells(1).Value
            Label1.Text = DataGridView1.Rows(0).Cells(0).Value
            Label27.Text = DataGridView1.Rows(0).Cells(3).Value
            hedefdersinkodu = DataGridView1.Rows(0).Cells(4).Value
            secilidersinkodu = DataGridView5.Rows(0).Cells(4).Value
            Ders_Ogrencilerini_Dagit()
            kontrol = True
        End If
        ExcelBekle.Visible = False
        MsgBox("          Dersiniz Basariyla Silindi.", vbOKOnly, "ISLEM BASARILI")
    End Sub

    ''' <summary>
    ''' Opens the help video address with the system's default handler and ignores any failure.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim url As String
        url = "https://www.help.example/videolar/belnodor/08_Ogrenci_Transferi.mp4"
        Try
            Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub
End Class
