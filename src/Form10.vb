''' <summary>
''' Shows, for the course picked in the list on the left, which students of its class have chosen it
''' (DataGridView1) and which have not (DataGridView2), and lets the user move a student between the
''' two lists by drag and drop. Load fills the course grid and then calls Ders_Ogrencilerini_Dagit,
''' which rebuilds both student lists; each later selection change calls it again. Dragging a row
''' starts a drag whose only payload is the row index, and the drop handler on the opposite grid
''' uses it to write the change through the table adapters. The same handler also adjusts the
''' counters shown in the grids. The fields kaynak and surukleme carry the drag's source and state
''' from MouseDown through DragOver to DragDrop, and kontrol keeps SelectionChanged quiet until Load
''' has finished. Courses with fewer than 10 students are painted red, and every add or remove
''' recolours the selected course row.
''' </summary>
Public Class Form10
    ''' <summary>
    ''' Load keeps this False while it adds rows to DataGridView5, because each added or selected
    ''' row would otherwise fire SelectionChanged and rebuild the lists; it becomes True only after
    ''' the first explicit fill and stays False if no course exists.
    ''' </summary>
    Dim kontrol As Boolean 'kontrol false ise islem yapilmaz, true ise devam eder.
    Dim secilidersinkodu As String 'Ekranda sectigimiz sıradaki dersin kodunu tutmak icin.
    ''' <summary>
    ''' Set to "sol" or "sag" on MouseDown and reset to "-" after every drop; each drop handler acts
    ''' only when this names the other grid, so dropping a row back onto its own grid changes
    ''' nothing.
    ''' </summary>
    Dim kaynak As String 'surukleme baslarken tutulacak: Sol:soldaki datagrid'den baslatilmis, sag:sag taraftakinden
    ''' <summary>
    ''' Only DragOver sets this True, so a click that never passes over a grid can never reach the
    ''' data-changing branch of a drop handler.
    ''' </summary>
    Dim surukleme As Boolean 'Surukleme yapilirken true surukleme yoksa false olmasi icin.
    ''' <summary>
    ''' Course rows whose student count is below 10 get this colour, both at load and after each
    ''' move.
    ''' </summary>
    Dim kirmizi As Color = Color.FromArgb(255, 102, 102) 'kirmizi degiskeninin tanimlandigi yer
    ''' <summary>
    ''' Writing Color.Empty into a cell style clears the override, so the cell falls back to the
    ''' grid's normal colour.
    ''' </summary>
    Dim duzrenk As Color = Color.Empty           'duzrenk degiskeninin tanimi
    ''' <summary>
    ''' Indices run 0..2000 by 0..2; column 0 holds the long course name and column 1 the short one,
    ''' and only rows below Ders_Adi_Sayisi are meaningful.
    ''' </summary>
    Dim Ders_Adlari(2000, 2) As String           'tum ders bilgilerinin tutuldugu matrisin tanimi
    ''' <summary>
    ''' Number of filled rows in Ders_Adlari; Kisa_Ad_Bul searches only this many, so rows left over
    ''' from a larger earlier fill are ignored.
    ''' </summary>
    Dim Ders_Adi_Sayisi As Integer

    ''' <summary>
    ''' Scans the left grid row by row and returns True at the first row whose cells 1 and 2 equal
    ''' both arguments; an empty grid or a match on only one value gives False.
    ''' </summary>
    Public Function Ogrenci_Listede_Varmi(ByVal ogrno As String, ByVal ograd As String) As Boolean
        Dim A As Integer        'dongu degiskeni
        Dim Sonuc As Boolean = False 'Ogrenci derse secilenler listesinde varsa true olur
        For A = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(A).Cells(1).Value = ogrno And DataGridView1.Rows(A).Cells(2).Value = ograd Then
                Sonuc = True
                Exit For
            End If
        Next
        Return Sonuc
    End Function

    ''' <summary>
    ''' Must run after the courses are loaded and sorted in Load, since it copies whatever rows
    ''' DerslerDataGridView holds at that moment; the constant return value is never used.
    ''' </summary>
    Public Function Ders_Adlari_Doldur()
        'dersler datagridindeki uzun ve kisa ders adlarini diziye doldurur.
        Dim i As Integer
        Ders_Adi_Sayisi = DerslerDataGridView.Rows.Count
        If DerslerDataGridView.Rows.Count > 0 Then
            For i = 0 To Ders_Adi_Sayisi - 1
                Ders_Adlari(i, 0) = DerslerDataGridView.Rows(i).Cells(1).Value 'uzun ad
                Ders_Adlari(i, 1) = DerslerDataGridView.Rows(i).Cells(2).Value 'kisa ad
            Next
        End If
        Return 1
    End Function

    ''' <summary>
    ''' Linear search of the filled part of Ders_Adlari in which the first matching long name wins;
    ''' with no match, or no filled rows, the initial value of Sonuc is returned unchanged.
    ''' </summary>
    Public Function Kisa_Ad_Bul(ByVal Uzunad As String)
        'uzun ders adina gore dizideki kisa adi bulur.
        Dim Sonuc As String = ""             'function donus degiskeni
        Dim i As Integer
        If Ders_Adi_Sayisi > 0 Then
            For i = 0 To Ders_Adi_Sayisi - 1
                If Ders_Adlari(i, 0) = Uzunad Then
                    Sonuc = Ders_Adlari(i, 1)
                    Exit For
                End If
            Next
        End If
        Return Sonuc
    End Function

    ''' <summary>
    ''' Reads the selected course into Label13, Label14, Label15 and secilidersinkodu, which both
    ''' drop handlers later read back, and then rebuilds both lists: the left list gets the
    ''' selection rows for the course and the right list gets the class's students not found on the
    ''' left.
    ''' </summary>
    Public Function Ders_Ogrencilerini_Dagit()
        Dim sinifi As String
        Dim ogrno As String
        Dim derssay As Integer
        Dim cursira As Integer
        Dim ders As Integer
        Dim Ogr_Adi As String
        ' CurrentRow can be Nothing before any row is current; falling back to row 0 relies on at
        ' least one course row existing, which Load ensures before the first call.
        Try                                  'Secili satir yoksa ilk ders alinir.
            ders = DataGridView5.CurrentRow.Index 'seçili olan derslerdeki index değerini alır.
        Catch ex As Exception
            ders = 0
        End Try
        ' Refresh paints the wait message at once, because the loops below run on the UI thread
        ' and no repaint happens until they finish.
        ExcelBekle.Visible = True            'islem yapilirken bekleme mesaji gosterilir.
        ExcelBekle.Refresh()                 'bekleme mesajini hemen ciziyoruz.
        ' Given Load's Rows.Add order, cells 1, 2 and 0 here are dersler columns 1, 6 and 3; the
        ' three labels together identify the course for every query and update that follows.
        Label13.Text = DataGridView5.Rows(ders).Cells(1).Value 'sectigimiz dersi kutulara kopyaliyoruz. 1
        Label14.Text = DataGridView5.Rows(ders).Cells(2).Value 'sectigimiz dersi kutulara kopyaliyoruz. 2
        Label15.Text = DataGridView5.Rows(ders).Cells(0).Value 'sectigimiz dersi kutulara kopyaliyoruz. 0
        ' Hidden cell 4 holds dersler column 0, the key that Ogr_Say_Guncelle_Koda_Gore uses when
        ' the course's student count is changed.
        secilidersinkodu = DataGridView5.Rows(ders).Cells(4).Value 'secilen dersten kodunu aldim
        DataGridView1.Rows.Clear() 'Yeni ders icin listeleri bosaltiyoruz.
        DataGridView2.Rows.Clear()
        ' Refills the secimler table for the three label values; SecimlerDataGridView shows that
        ' table, and the loop below reads from it.
        SecimlerTableAdapter.Derse_Gore_Bul(Veriler_belnodorDataSet.secimler, Label13.Text, Label14.Text, Label15.Text)
        ' Sorting before the copy means the left list appears in the order of column 2.
        SecimlerDataGridView.Sort(SecimlerDataGridView.Columns(2), System.ComponentModel.ListSortDirection.Ascending) 'sinif adi sutununa gore siralatiyoruz.
        If SecimlerDataGridView.Rows.Count > 0 Then 'ders secmiş olanlar varsa 
            For cursira = 0 To SecimlerDataGridView.Rows.Count - 1
                derssay = SecimlerDataGridView.Rows(cursira).Cells(5).Value 'Ogrencinin sectigi ders sayisini alalim.
                DataGridView1.Rows.Add(SecimlerDataGridView.Rows(cursira).Cells(2).Value, SecimlerDataGridView.Rows(cursira).Cells(3).Value, SecimlerDataGridView.Rows(cursira).Cells(4).Value, derssay)
                'Secimlerde olanları soldaki listeye ekliyoruz.
            Next
            ' The class filter is Label15, so the right list only ever offers students of the
            ' course's own class.
            OgrencilerTableAdapter.Sinifa_Gore_Bul(Veriler_belnodorDataSet.ogrenciler, Label15.Text)
            If OgrencilerDataGridView.Rows.Count > 0 Then
                For cursira = 0 To OgrencilerDataGridView.Rows.Count - 1 'sınıfındaki öğrencileri listeliyoruz.
                    ogrno = OgrencilerDataGridView.Rows(cursira).Cells(4).Value '4: numarasi
                    sinifi = OgrencilerDataGridView.Rows(cursira).Cells(5).Value '5: adi soyadi
                    ' The check runs against the left list built just above, so a student who
                    ' already chose the course is not offered again on the right.
                    If Ogrenci_Listede_Varmi(ogrno, sinifi) = False Then
                        'dersi secenler listesinde yoksa secmeyenler listesine ekliyoruz.
                        derssay = OgrencilerDataGridView.Rows(cursira).Cells(6).Value
                        Ogr_Adi = OgrencilerDataGridView.Rows(cursira).Cells(3).Value
                        DataGridView2.Rows.Add(Ogr_Adi, ogrno, sinifi, derssay)
                    End If
                Next
            End If
        Else 'hiç seçimi yoksa
            ' With no selections the left list is empty, so every student of the class goes to the
            ' right list without the membership check.
            OgrencilerTableAdapter.Sinifa_Gore_Bul(Veriler_belnodorDataSet.ogrenciler, Label15.Text)
            If OgrencilerDataGridView.Rows.Count > 0 Then
                For cursira = 0 To OgrencilerDataGridView.Rows.Count - 1 'sınıfındaki öğrencileri listeliyoruz.
                    ogrno = OgrencilerDataGridView.Rows(cursira).Cells(4).Value
                    sinifi = OgrencilerDataGridView.Rows(cursira).Cells(5).Value
                    derssay = OgrencilerDataGridView.Rows(cursira).Cells(6).Value
                    Ogr_Adi = OgrencilerDataGridView.Rows(cursira).Cells(3).Value
                    DataGridView2.Rows.Add(Ogr_Adi, ogrno, sinifi, derssay)
                Next
            End If
        End If
        ExcelBekle.Visible = False
        ' The constant return value is ignored by every caller.
        Return 1
    End Function

    ''' <summary>
    ''' tablo "a" paints a row of the course grid DataGridView5 and "b" a row of DataGridView1,
    ''' while any other character does nothing; only cells 0-3 are painted because column 4 of the
    ''' course grid is hidden.
    ''' </summary>
    Public Function Kizart(ByVal satir As Integer, ByVal tablo As Char)
        If tablo = "a" Then 'a: ders listesindeki satiri kirmiziya boyar.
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
    ''' Mirror of Kizart that writes duzrenk instead of kirmizi, returning the same four cells to
    ''' the grid's default colour.
    ''' </summary>
    Public Function Kizartma_Gider(ByVal satir As Integer, ByVal tablo As Char)
        If tablo = "a" Then 'a: ders listesindeki satirin rengini geri alir.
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


    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim satir As Integer
        Dim ogr_say As Integer
        Me.DerslerTableAdapter.Fill(Me.Veriler_belnodorDataSet.dersler) 'Tüm dersleri yüklüyoruz
        ' Sorting on column 0 before copying makes both DataGridView5 and Ders_Adlari follow
        ' course-code order.
        DerslerDataGridView.Sort(DerslerDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending) 'dersleri kodlarına göre sıralatıyoruz.
        Ders_Adlari_Doldur() 'Ders adlarinin uzun ve kisa hallerini diziye aliyoruz.
        kontrol = False 'false olduktan sonra işlem yapmayacak.
        DataGridView5.Rows.Clear()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView1.AllowDrop = True 'dataGrid'e sürükle-bırak yapabilsin diye true yapıyoruz.
        DataGridView2.AllowDrop = True
        Me.AllowDrop = True
        ' Column 4 holds the course code that Ders_Ogrencilerini_Dagit reads, so it stays in the
        ' grid but is hidden from the user.
        DataGridView5.Columns(4).Visible = False
        'Dersleri listeliyoruz.
        If DerslerDataGridView.Rows.Count > 0 Then 'Eger ders kaydi varsa
            For satir = 0 To DerslerDataGridView.Rows.Count - 1 'Ders listesinin icindeki kayit kadar don
                ' Example of the threshold: a count of 9 paints the new row red, while a count of
                ' 10 leaves it in the normal colour.
                ogr_say = DerslerDataGridView.Rows(satir).Cells(5).Value
                DataGridView5.Rows.Add(DerslerDataGridView.Rows(satir).Cells(3).Value, DerslerDataGridView.Rows(satir).Cells(1).Value, DerslerDataGridView.Rows(satir).Cells(6).Value, ogr_say, DerslerDataGridView.Rows(satir).Cells(0).Value)
                If ogr_say < 10 Then 'Kontenjan yetersiz ise
                    Kizart(DataGridView5.Rows.Count - 1, "a")
                End If
            Next
            ' While kontrol is still False this selection does not trigger a reload, so the
            ' explicit call below fills the lists exactly once.
            DataGridView5.Rows(0).Selected = True
            Ders_Ogrencilerini_Dagit()
            kontrol = True 'kontrolu true yaparak artık yapması lazım olan işlemleri yapacak.
        Else
            MsgBox("          Sisteme Kayitli Hicbir Ders Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            ' With no course rows the form closes itself, so everything above relies on at least
            ' one course existing. Closed, not disposed: under Mono, ShowDialog throws on a form
            ' disposed in Load.
            Close()
        End If
        Panel4.Visible = False
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Every reload clears both student grids, so their scroll position and selection are lost each
    ''' time the course changes.
    ''' </summary>
    Private Sub DataGridView5_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView5.SelectionChanged
        If kontrol = True Then 'Form yuklenirken tetiklenmesini onlemek icin kontrol degiskenine bakiyoruz.
            Ders_Ogrencilerini_Dagit() 'Secilen dersin ogrencilerini listeliyoruz.
        End If
    End Sub

    Private Sub DataGridView1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseDown
        Dim satir As Integer 'Farenin bastığı datagrid satirinin indexi.
        ' HitTest returns a RowIndex of -1 for headers and empty space, so a press there starts no
        ' drag.
        Dim yolla As DataGridView.HitTestInfo = DataGridView1.HitTest(e.X, e.Y)
        satir = yolla.RowIndex 'Farenin bastigi noktadaki satir bulunuyor.
        surukleme = False 'Her fare basisinda surukleme false oluyor, surukleme basladiginda true oluyor.
        If satir > -1 Then
            kaynak = "sol" 'surukleme soldaki listeden basladi.
            DataGridView1.Rows(satir).Selected = True 'Bastığı satir seciliyor.
            ' Making the row current as well as selected keeps the highlight on the row that is
            ' being dragged.
            DataGridView1.CurrentCell = DataGridView1.Rows(satir).Cells(0) 'Sürüklenmeye kalkışılmış satır seçiliyor.
            DataGridView1.Refresh()
            Label22.Text = "Dersten Ogrenci Silme"
            Label23.Text = DataGridView1.Rows(satir).Cells(2).Value
            Label24.Text = DataGridView1.Rows(satir).Cells(0).Value
            Panel4.BackColor = Color.FromArgb(255, 192, 192) 'Panel4 uzerinde suruklenen satirin bilgileri gosteriliyor.
            Panel4.Visible = True
            ' The payload is only the row index, which the DataGridView2 drop handler uses to read
            ' this grid, so the rows must not change between the start of the drag and the drop.
            DataGridView1.DoDragDrop(satir, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the left-grid handler: it marks the source as "sag", shows the panel in green for
    ''' an addition, and passes the row index of DataGridView2.
    ''' </summary>
    Private Sub DataGridView2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseDown
        Dim satir As Integer
        Dim yolla As DataGridView.HitTestInfo = DataGridView2.HitTest(e.X, e.Y) 'farenin bastigi noktadaki satir bulunuyor.
        satir = yolla.RowIndex
        surukleme = False
        If satir > -1 Then
            kaynak = "sag"
            DataGridView2.Rows(satir).Selected = True
            DataGridView2.CurrentCell = DataGridView2.Rows(satir).Cells(0)
            DataGridView2.Refresh()

            Label22.Text = "Derse Ogrenci Ekleme"
            Label23.Text = DataGridView2.Rows(satir).Cells(2).Value
            Label24.Text = DataGridView2.Rows(satir).Cells(0).Value
            Panel4.BackColor = Color.FromArgb(192, 255, 192)

            Panel4.Visible = True
            DataGridView2.DoDragDrop(satir, DragDropEffects.Copy)
        End If
    End Sub

    ''' <summary>
    ''' Covers a press and release with no drag, hiding the information panel again and clearing the
    ''' drag flag.
    ''' </summary>
    Private Sub DataGridView1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseUp
        surukleme = False
        Panel4.Visible = False
    End Sub
    Private Sub DataGridView2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseUp
        surukleme = False
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Without setting an effect the grid refuses the drop; setting surukleme here proves the drag
    ''' actually reached a grid.
    ''' </summary>
    Private Sub DataGridView1_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub
    Private Sub DataGridView2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragOver
        e.Effect = DragDropEffects.Copy
        surukleme = True
    End Sub

    ''' <summary>
    ''' A row dropped here from the right list enrols the student in the selected course: the
    ''' counters are raised, a selection row is inserted, and the student moves to the left list.
    ''' </summary>
    Private Sub DataGridView1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView1.DragDrop

        If kaynak = "sag" And surukleme = True Then 'Surukleme sag taraftan baslamissa  buraya girecek

            Dim ilksira As Integer
            Dim ilkmetin As String
            Dim ilkmetin2 As String
            Dim ikincisira As Integer
            Dim ikincimetin As String
            Dim metin As String
            Dim ogrt As Integer
            Dim satir As Integer
            Dim derssay As Integer
            Dim secim_kodu As String
            Dim secim_dosya_kodu As String
            Dim burasi_bos_kalsin As String
            Dim ogrenci_kodu As String
            Dim Ogrt_ad, ogr_ad As String
            ' Turns the drag payload back into the row index of DataGridView2 that MouseDown
            ' stored.
            satir = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            ilkmetin = DataGridView2.Rows(satir).Cells(1).Value
            ilkmetin2 = DataGridView2.Rows(satir).Cells(2).Value
            ikincisira = DataGridView2.Rows(satir).Cells(3).Value
            ' A 17-digit timestamp running from the year down to milliseconds, used as the new
            ' selection row's key; two inserts within the same millisecond would get the same
            ' value.
            secim_dosya_kodu = Format(Now, "yyyyMMddHHmmssfff")
            ogrenci_kodu = DataGridView2.Rows(satir).Cells(0).Value
            Ogrt_ad = Label13.Text
            ogr_ad = Label14.Text
            DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(+1, secilidersinkodu)
            ' The grid counter is changed together with the database count on the line above, so
            ' the list shows the new value without a reload.
            ogrt = DataGridView5.CurrentRow.Cells(3).Value
            ogrt = ogrt + 1
            DataGridView5.CurrentRow.Cells(3).Value = ogrt
            ' Example: 9 becomes 10 and the red is cleared, while 8 becomes 9 and the row stays
            ' red.
            If ogrt < 10 Then
                Kizart(DataGridView5.CurrentRow.Index, "a")
            Else
                Kizartma_Gider(DataGridView5.CurrentRow.Index, "a")
            End If
            ' Four +1 updates follow: the student's course count in ogrenciler and in secimler,
            ' then the teacher's student count in ogretmenler and in secimler.
            OgrencilerTableAdapter.Ders_Sayisi_Guncelle(+1, ilkmetin, ilkmetin2)
            SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(+1, ilkmetin2, ilkmetin)
            OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(+1, ogr_ad, Ogrt_ad)
            SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(+1, ogr_ad, Ogrt_ad)
            ' The local copy is raised too, so the new left-list row shows the same course count
            ' the database now holds.
            ikincisira = ikincisira + 1
            ' Looks up the teacher by the two course labels; cell 3 of the first row found goes
            ' into the insert, and 1 is used when no row is found.
            OgretmenlerTableAdapter.Ogretmen_Bul(Veriler_belnodorDataSet.ogretmenler, ogr_ad, Ogrt_ad)
            If OgretmenlerDataGridView.Rows.Count > 0 Then
                ogrt = OgretmenlerDataGridView.Rows(0).Cells(3).Value
            Else
                ogrt = 1
            End If
            SecimlerTableAdapter.Insert(secim_dosya_kodu, Label15.Text, ogrenci_kodu, ilkmetin, ilkmetin2, ikincisira, Ogrt_ad, ogr_ad, ogrt, "-")
            ' Read before RemoveAt, after which this index no longer points at the same row.
            burasi_bos_kalsin = DataGridView2.Rows(satir).Cells(0).Value
            DataGridView2.Rows.RemoveAt(satir)
            DataGridView1.Rows.Add(burasi_bos_kalsin, ilkmetin, ilkmetin2, ikincisira)
            ogrt = DataGridView1.Rows.Count - 1
            ' The moved row is appended at the bottom of the list, so the grid scrolls to it and
            ' makes it the current row.
            DataGridView1.FirstDisplayedScrollingRowIndex = ogrt
            DataGridView1.Rows(ogrt).Cells(0).Selected = True
            DataGridView1.CurrentCell = DataGridView1.Rows(ogrt).Cells(0)
            satir = -1
            surukleme = False
            ExcelBekle.Visible = False
        End If
        ' Runs for every drop on this grid, whether or not it was accepted, so a stale source
        ' never carries over to the next drag.
        Panel4.Visible = False
        kaynak = "-"
    End Sub

    ''' <summary>
    ''' A row dropped here from the left list removes the student from the course: the counters are
    ''' lowered, the selection and lesson-programme rows are deleted, and the student moves to the
    ''' right list.
    ''' </summary>
    Private Sub DataGridView2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView2.DragDrop
        If kaynak = "sol" And surukleme = True Then
            Dim ilksira As Integer
            Dim ilkmetin As String
            Dim ilkmetin2 As String
            Dim ikincisira As Integer
            Dim metin As String
            Dim kisametin As String
            Dim ogrt As Integer
            Dim satir As Integer
            Dim derssay As Integer
            Dim ogrenci_kodu As String
            Dim ogr_ad, Ogrt_ad As String
            satir = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            ilkmetin = DataGridView1.Rows(satir).Cells(1).Value
            ilkmetin2 = DataGridView1.Rows(satir).Cells(2).Value
            ikincisira = DataGridView1.Rows(satir).Cells(3).Value
            Ogrt_ad = Label13.Text
            ogr_ad = Label14.Text
            ' The lesson-programme delete below needs the course's short name, so it is looked up
            ' from the long name shown in Label13.
            kisametin = Kisa_Ad_Bul(Ogrt_ad) 'dersin kisa adi
            DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(-1, secilidersinkodu)
            ogrt = DataGridView5.CurrentRow.Cells(3).Value
            ogrt = ogrt - 1
            DataGridView5.CurrentRow.Cells(3).Value = ogrt
            ' Example: 10 becomes 9 and the row turns red; 11 becomes 10 and any red is cleared.
            If ogrt < 10 Then
                Kizart(DataGridView5.CurrentRow.Index, "a")

            Else
                Kizartma_Gider(DataGridView5.CurrentRow.Index, "a")
            End If
            OgrencilerTableAdapter.Ders_Sayisi_Guncelle(-1, ilkmetin, ilkmetin2)
            SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(-1, ilkmetin2, ilkmetin)
            OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(-1, ogr_ad, Ogrt_ad)
            SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(-1, ogr_ad, Ogrt_ad)
            ' Deletes the selection rows that match the student and the course, and then the
            ' student's lesson-programme entry for the course's short name.
            SecimlerTableAdapter.Secim_Sil_Detayli(ilkmetin, ilkmetin2, Ogrt_ad, ogr_ad)
            Ders_programi_ogrenciTableAdapter.Ogrencinin_Dersini_Sil(ilkmetin, ilkmetin2, kisametin, ogr_ad)
            ' Taken before RemoveAt, because the index stops pointing at this row once it is
            ' removed.
            ogrenci_kodu = DataGridView1.Rows(satir).Cells(0).Value
            DataGridView1.Rows.RemoveAt(satir)
            ' Lowered to match the -1 already written for the student's course count.
            ikincisira = ikincisira - 1
            DataGridView2.Rows.Add(ogrenci_kodu, ilkmetin, ilkmetin2, ikincisira)
            ogrt = DataGridView2.Rows.Count - 1
            DataGridView2.FirstDisplayedScrollingRowIndex = ogrt
            DataGridView2.Rows(ogrt).Cells(0).Selected = True
            DataGridView2.CurrentCell = DataGridView2.Rows(ogrt).Cells(0)
            satir = -1
            surukleme = False
            ExcelBekle.Visible = False
        End If
        Panel4.Visible = False
        kaynak = "-"
    End Sub

    ''' <summary>
    ''' The form itself accepts drops, so a row released over the background only hides the
    ''' information panel and changes no data.
    ''' </summary>
    Private Sub Form10_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop

        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Opens a help video through the system's default handler; any failure to start it is caught
    ''' and ignored.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim Linkadresi As String
        Linkadresi = "https://www.videoyardim.example/videolar/belnodor/06_Derse_Ogrenci_Secme.mp4"
        Try
            System.Diagnostics.Process.Start(Linkadresi)
        Catch ex As Exception

        End Try
    End Sub

End Class
