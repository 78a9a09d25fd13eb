' Saves the timetable edits held in memory back to the Access database through DAO, and drives the
' manual screen where a student's selected course is moved between groups by drag and drop. The
' save copies the database file to a Geciciyedek folder first, rewrites three tables from the
' shared arrays and a grid, and copies the backup back if any step fails. On the manual screen,
' choosing a row in DataGridView2 fills DataGridView3, choosing a student there fills
' DataGridView4, and choosing a course there fills DataGridView6 with its groups and head counts.
' The kontrol, kontrol2 and kontrol3 flags keep those SelectionChanged handlers from running while
' another handler refills the grid they watch. A drop on DataGridView6 edits
' ders_programi_ogrenci, dpo_say and the on-screen counts; nothing is written to the database
' until Button4 is pressed.
Imports DAO

Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gates DataGridView3_SelectionChanged; it is turned off while DataGridView3 is being refilled
    ''' so the handler does not run for each row added.
    ''' </summary>
    Dim kontrol2 As Boolean
    ''' <summary>
    ''' Gates DataGridView4_SelectionChanged in the same way, for the refill done by
    ''' Ogrenci_Derslerini_Bul and the programmatic selection in the MouseDown handler.
    ''' </summary>
    Dim kontrol3 As Boolean
    ''' <summary>
    ''' Set False on mouse down and mouse up in DataGridView4, and True whenever a drag passes over
    ''' DataGridView6.
    ''' </summary>
    Dim surukleme As Boolean

    Friend WithEvents sinif_adi As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Used only by the save, to empty the cakisanlar table before the conflicting students are
    ''' written again.
    ''' </summary>
    Friend WithEvents CakisanlarTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.cakisanlarTableAdapter

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If MsgBox("          Yapmis Oldugunuz Degisiklikler Varsa Veritabanina Kaydedilecek ve Sayfadan Cikilacaktir. Programin Yapmis Oldugunuz Bu Son Halini Veritabanina Kaydetmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "UYARI") = MsgBoxResult.No Then Exit Sub

        ' The work below runs on the UI thread, so Refresh is needed to paint the wait message
        ' before the long copy and write steps start.
        ExcelBekle.Text = "Ders Programiniz Kaydediliyor." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim db1 As String
        Dim gun As Integer
        Dim saat As Integer
        Dim i As Integer
        Dim buraya_kaydet As String = My.Computer.FileSystem.CurrentDirectory
        db1 = My.Computer.FileSystem.CurrentDirectory + "\Geciciyedek"

        Try
            ' The copy overwrites any backup left by an earlier save, so the folder always holds
            ' the file as it was just before this save began.
            My.Computer.FileSystem.CreateDirectory(db1)
            My.Computer.FileSystem.CopyFile(buraya_kaydet + "\veriler_belnodor.mdb", db1 + "\veriler_belnodor.mdb", True)
        Catch ex As Exception
            ExcelBekle.Visible = False
            MsgBox("          Veritabaniniz Yazma, Kopyalama Islemini Kabul Etmiyor. Lutfen Bilgisayarinizin Okuma-Yazma-Kopyalama Islemlerine Karsi Korumali Olmadigindan Emin Olun ve Silme Islemini Tekrar Deneyin.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End Try

        Dim fieldsmas() As Field
        Dim db As Database = Nothing
        Dim dbEngine1 As DBEngine
        Dim rs As Recordset
        Dim veritabaniimiz As String

        Try
            veritabaniimiz = My.Computer.FileSystem.CurrentDirectory + "\veriler_belnodor.MDB"

            dbEngine1 = New DBEngine()
            db = dbEngine1.OpenDatabase(veritabaniimiz)

            ' Gives 15 slots, 0 to 14; the widest table below uses 14 of them, and the same array
            ' is rebound to each recordset in turn.
            ReDim fieldsmas(14)

            'Ders Programi Ogrenci Tablosuna Ders Programim 2 Tablosundaki Bilgileri Isleme


            Ders_programi_ogrenciTableAdapter.Tumunu_Sil()

            ' With zero entries the table stays empty after the clear above, and no recordset is
            ' opened for it.
            If dpo_say > 0 Then

                rs = db.OpenRecordset("Ders_programi_ogrenci")
                fieldsmas(0) = rs.Fields("program_kodu")
                fieldsmas(1) = rs.Fields("sinifi")
                fieldsmas(2) = rs.Fields("numarasi")
                fieldsmas(3) = rs.Fields("adi_soyadi")
                fieldsmas(4) = rs.Fields("dersin_kisa_adi")
                fieldsmas(5) = rs.Fields("ogretmen")
                fieldsmas(6) = rs.Fields("gun")
                fieldsmas(7) = rs.Fields("saat")
                fieldsmas(8) = rs.Fields("gun_adi")
                fieldsmas(9) = rs.Fields("saat_adi")
                fieldsmas(10) = rs.Fields("derslik")
                fieldsmas(11) = rs.Fields("grup")
                fieldsmas(12) = rs.Fields("durum")
                fieldsmas(13) = rs.Fields("sinif_adi")

                ExcelBekle.Text = "Ders Programiniz Kaydediliyor." & Chr(13) & "Lutfen Bekleyiniz..."
                ExcelBekle.Refresh()

                ' Each row of ders_programi_ogrenci maps column for column onto the 14 fields
                ' bound above; columns 6 and 7 pass through Integer variables, so they are stored
                ' as whole numbers.
                For i = 0 To dpo_say - 1
                    gun = ders_programi_ogrenci(i, 6)
                    saat = ders_programi_ogrenci(i, 7)
                    rs.AddNew()
                    fieldsmas(0).Value = ders_programi_ogrenci(i, 0)
                    fieldsmas(1).Value = ders_programi_ogrenci(i, 1)
                    fieldsmas(2).Value = ders_programi_ogrenci(i, 2)
                    fieldsmas(3).Value = ders_programi_ogrenci(i, 3)
                    fieldsmas(4).Value = ders_programi_ogrenci(i, 4)
                    fieldsmas(5).Value = ders_programi_ogrenci(i, 5)
                    fieldsmas(6).Value = gun
                    fieldsmas(7).Value = saat
                    fieldsmas(8).Value = ders_programi_ogrenci(i, 8)
                    fieldsmas(9).Value = ders_programi_ogrenci(i, 9)
                    fieldsmas(10).Value = ders_programi_ogrenci(i, 10)
                    fieldsmas(11).Value = ders_programi_ogrenci(i, 11)
                    fieldsmas(12).Value = ders_programi_ogrenci(i, 12)
                    fieldsmas(13).Value = ders_programi_ogrenci(i, 13)

                    ' Commits the row staged by AddNew; rows written before a later failure stay
                    ' in the file, which is why the error path copies the whole backup file back.
                    rs.Update(1, False)
                Next

            End If

            'Ogrenci Secimleri Tablosuna Secimler Tablosundaki Bilgileri Isleme

            SecimlerTableAdapter.Tumunu_Sil()

            If sec_say > 0 Then

                ' Only slots 0 to 9 are rebound here; slots 10 to 13 still refer to the earlier
                ' recordset's fields but are not written in this loop.
                rs = db.OpenRecordset("Secimler")
                fieldsmas(0) = rs.Fields("secim_kodu")
                fieldsmas(1) = rs.Fields("sinif")
                fieldsmas(2) = rs.Fields("sinif_adi")
                fieldsmas(3) = rs.Fields("numarasi")
                fieldsmas(4) = rs.Fields("ogrenci")
                fieldsmas(5) = rs.Fields("sectigi_ders_say")
                fieldsmas(6) = rs.Fields("dersin_adi")
                fieldsmas(7) = rs.Fields("ogretmen")
                fieldsmas(8) = rs.Fields("secen_ogr_say")
                fieldsmas(9) = rs.Fields("grup")

       
                ExcelBekle.Text = "Ogrenci Secimleriniz Kaydediliyor." & Chr(13) & "Lutfen Bekleyiniz..."
                ExcelBekle.Refresh()

                For i = 0 To sec_say - 1
                    ' Columns 5 and 8 of secimler are routed through the Integer variables gun and
                    ' saat, so those two fields are converted to whole numbers before they are
                    ' stored.
                    gun = secimler(i, 5)
                    saat = secimler(i, 8)
                    rs.AddNew()
                    fieldsmas(0).Value = secimler(i, 0)
                    fieldsmas(1).Value = secimler(i, 1)
                    fieldsmas(2).Value = secimler(i, 2)
                    fieldsmas(3).Value = secimler(i, 3)
                    fieldsmas(4).Value = secimler(i, 4)
                    fieldsmas(5).Value = gun
                    fieldsmas(6).Value = secimler(i, 6)
                    fieldsmas(7).Value = secimler(i, 7)
                    fieldsmas(8).Value = saat
                    fieldsmas(9).Value = secimler(i, 9)
                    rs.Update(1, False)
                Next
            End If

            'Dersi Cakisan Ogrenciler Tablosunu Doldurma
            CakisanlarTableAdapter.Tumunu_Sil()

            ' Unlike the first two tables, this one is filled from the rows shown in the
            ' cakisanogrenciler grid, using only its first three cells.
            If cakisanogrenciler.Rows.Count > 0 Then
                rs = db.OpenRecordset("cakisanlar")
                fieldsmas(0) = rs.Fields("numarasi")
                fieldsmas(1) = rs.Fields("adi_soyadi")
                fieldsmas(2) = rs.Fields("sinifi")
                ExcelBekle.Text = "Dersi Cakisan Ogrenciler Kaydediliyor." & Chr(13) & "Lutfen Bekleyiniz..."
                ExcelBekle.Refresh()

                For i = 0 To cakisanogrenciler.Rows.Count - 1
                    rs.AddNew()
                    fieldsmas(0).Value = cakisanogrenciler.Rows(i).Cells(0).Value
                    fieldsmas(1).Value = cakisanogrenciler.Rows(i).Cells(1).Value
                    fieldsmas(2).Value = cakisanogrenciler.Rows(i).Cells(2).Value
                    rs.Update(1, False)
                Next
            End If

            ' Closing here, inside the Try, means a failure while closing also takes the restore
            ' path.
            db.Close()

        Catch ex As Exception
            ExcelBekle.Visible = False
            MsgBox("          Kayit Islemi Duzgun Olarak Tamamlanamadi. Lutfen Tekrar Deneyiniz.", MsgBoxStyle.OkOnly, "UYARI")
            ' The database is closed first so the backup copy can be written over it.
            Try
                ' If OpenDatabase failed, db is still Nothing; the resulting exception is absorbed
                ' by the empty Catch so the restore still runs.
                db.Close()
            Catch ex2 As Exception
            End Try
            Try
                ' The restore runs only when saving fails. Errors while restoring are reported
                ' to the user with the backup folder.
                My.Computer.FileSystem.CopyFile(db1 + "\veriler_belnodor.mdb", buraya_kaydet + "\veriler_belnodor.mdb", True)
                ' This line is reached only when the copy back succeeded, so the backup folder is
                ' deleted only after the original file has been put back.
                My.Computer.FileSystem.DeleteDirectory(db1, FileIO.DeleteDirectoryOption.DeleteAllContents)
            Catch ex1 As Exception
                MsgBox("          Veritabaniniz Eski Haline Dondurulurken Hata Olustu. Tablolariniz Bos Kalmis Olabilir. Yedek Kopyaniz Su Klasordedir: " & db1, MsgBoxStyle.OkOnly, "UYARI")

            End Try

            Exit Sub
        End Try
        ExcelBekle.Visible = False
        ' The form is closed only after all three tables are written and the database is closed.
        Me.Close()

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The flags stay off while the grids are cleared and refilled, so their SelectionChanged
        ' handlers do not run on partial data. kontrol3 comes back on when a student is selected.
        kontrol = False
        kontrol2 = False
        kontrol3 = False
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView6.Rows.Clear()
        ' The grids are cleared first so rows from an earlier visit to this screen do not remain
        ' alongside the refilled data.
        Dersler_Tablosunu_Doldur_Manuel_Ekran(0)
        ' kontrol3 is deliberately left off here; DataGridView4 stays inert until a student row in
        ' DataGridView3 is chosen.
        kontrol = True
        kontrol2 = True
        ' Moves Panel4 to x=5; Button7 moves it back to x=1170.
        Panel4.Left = 5
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dersler_Tablosunu_Doldur()
        Panel4.Left = 1170
    End Sub

    Private Sub DataGridView2_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView2.SelectionChanged
        If kontrol Then
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            ' kontrol2 is off while Ders_Ogrencilerini_Dagit runs, so DataGridView3's handler does
            ' not fire for each row it adds.
            kontrol2 = False
            Ders_Ogrencilerini_Dagit(DataGridView2.CurrentRow.Index, "b"c)
            kontrol2 = True
            ExcelBekle.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Fills DataGridView4 with every selection in secimler whose number and name match the
    ''' student, and shows the student's number, name and class in Label46, Label45 and Label44. It
    ''' has no declared return type, so it returns Object, and the value is always 1.
    ''' </summary>
    Public Function Ogrenci_Derslerini_Bul(ogr_no As String, ad_soyad As String, sinifi As String)
        Dim i As Integer
        DataGridView4.Rows.Clear()
        For i = 0 To sec_say - 1
            ' Both number and name must match, so two students with the same number but different
            ' names are kept apart.
            If secimler(i, 3) = ogr_no And secimler(i, 4) = ad_soyad Then
                ' Cell order in DataGridView4 is course name (column 6), teacher (column 7), group
                ' (column 9) and selection code (column 0); the drag-and-drop and group code read
                ' the cells by these positions.
                DataGridView4.Rows.Add((secimler(i, 6)), (secimler(i, 7)), (secimler(i, 9)), (secimler(i, 0)))
            End If
        Next
        Label46.Text = ogr_no
        Label45.Text = ad_soyad
        Label44.Text = sinifi


        ' Removes the highlight from the first row so no course looks chosen until the user clicks
        ' one.
        DataGridView4.CurrentRow.Selected = False

        Return 1

    End Function

    Private Sub DataGridView3_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView3.SelectionChanged
        If kontrol2 Then
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            kontrol3 = False
            ' DataGridView3 holds class in cell 0, number in cell 1 and name in cell 2, so the
            ' arguments are passed in the order number, name, class.
            Ogrenci_Derslerini_Bul(DataGridView3.CurrentRow.Cells(1).Value, DataGridView3.CurrentRow.Cells(2).Value, DataGridView3.CurrentRow.Cells(0).Value)
            ' The group grid belonged to the previously chosen student's course, so it is emptied
            ' until a course in DataGridView4 is chosen.
            DataGridView6.Rows.Clear()
            kontrol3 = True
            ExcelBekle.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds DataGridView6 for the course chosen in DataGridView4: one row per group of the
    ''' course, each with the number of students in Label33's class who are in that group. Returns 1
    ''' only when it finishes.
    ''' </summary>
    Public Function Grup_Adlarini_Doldur(sat)
        Dim i As Integer
        Dim j As Integer
        Dim grpno As String
        Dim ders_ad As String
        DataGridView6.Rows.Clear()
        ' Fills the dersler table using the course name, the class in Label33 and the teacher;
        ' DerslerDataGridView is expected to show the result, and its first row supplies the group
        ' count.
        DerslerTableAdapter.Ders_Bul(Veriler_belnodorDataSet.dersler, DataGridView4.CurrentRow.Cells(0).Value, Label33.Text, DataGridView4.CurrentRow.Cells(1).Value)
        If DerslerDataGridView.Rows.Count > 0 Then
            ' Cell 7 of the first matching course gives the number of groups; if no course
            ' matches, DataGridView6 is left empty.
            Dim grup_say As Integer = DerslerDataGridView.Rows(0).Cells(7).Value
            Dim yenigrupno As Integer
            Dim seckatad As String = DataGridView4.CurrentRow.Cells(1).Value
            ders_ad = DataGridView4.CurrentRow.Cells(0).Value

            ' Group names are built as "GRUP " plus the number, e.g. a count of 3 gives GRUP 1,
            ' GRUP 2 and GRUP 3, each starting at 0; column 9 of secimler must use the same
            ' spelling to be counted.
            For i = 1 To grup_say
                grpno = "GRUP " & i
                yenigrupno = 0
                DataGridView6.Rows.Add(grpno, yenigrupno)
                DataGridView6.Rows(DataGridView6.Rows.Count - 1).Height = 30
            Next
            For i = 0 To sec_say - 1
                ' A selection is counted only when class, teacher and course all match; a
                ' selection whose group is "-" finds no row below and so adds to no count.
                If Label33.Text = secimler(i, 1) And seckatad = secimler(i, 7) And ders_ad = secimler(i, 6) Then
                    grpno = secimler(i, 9)

                    For j = 0 To DataGridView6.Rows.Count - 1
                        If DataGridView6.Rows(j).Cells(0).Value = grpno Then
                            yenigrupno = DataGridView6.Rows(j).Cells(1).Value
                            yenigrupno = yenigrupno + 1
                            DataGridView6.Rows(j).Cells(1).Value = yenigrupno
                            Exit For
                        End If
                    Next

                End If
            Next
        End If
        Return 1
    End Function
    Private Sub DataGridView4_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView4.SelectionChanged
        ' Off while the grid is being refilled or while MouseDown is selecting a row itself.
        If kontrol3 Then
            Dim sat As Integer
            sat = DataGridView4.CurrentRow.Index
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Grup_Adlarini_Doldur(sat)
            ExcelBekle.Visible = False
        End If
    End Sub

    Private Sub DataGridView4_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView4.MouseDown

        If DataGridView4.Rows.Count = 0 Then Exit Sub
        ' RowIndex is -1 when the press lands outside a data row, e.g. on the header, and then
        ' nothing is selected or dragged.
        Dim i As Integer = DataGridView4.HitTest(e.X, e.Y).RowIndex
        surukleme = False
        If (i > -1) Then
            ' kontrol3 is off while the row is selected in code, so SelectionChanged does not run;
            ' Grup_Adlarini_Doldur is then called once directly.
            kontrol3 = False
            DataGridView4.Rows(i).Selected = True
            DataGridView4.CurrentCell = DataGridView4.Rows(i).Cells(0)
            DataGridView4.Refresh()
            kontrol3 = True
            Grup_Adlarini_Doldur(i)
            ' The payload is the row index as an Integer, which the DragDrop handler reads back to
            ' find the course row.
            DataGridView4.DoDragDrop(i, DragDropEffects.Copy)
        End If

    End Sub

    Private Sub DataGridView4_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles DataGridView4.MouseUp
        surukleme = False
    End Sub

    Private Sub DataGridView6_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView6.DragOver
        ' Any position over the group grid accepts the drop; the DragDrop handler decides whether
        ' the drop hit a cell.
        e.Effect = DragDropEffects.Copy
        surukleme = True

    End Sub

    Private Sub DataGridView6_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles DataGridView6.DragDrop
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim i As Integer
        Dim j As Integer
        Dim saymiz As Integer
        Dim yenigrupno As Integer
        Dim dergun As Integer
        Dim derssaatno As String
        Dim dersisim As String
        Dim dersogretim As String
        Dim dersls As String
        Dim derskisaad As String
        ' Recovers the DataGridView4 row index placed in the drag data by DoDragDrop.
        Dim index As Integer = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))
        ' Drag coordinates are in screen space, so they are converted to the grid's client space
        ' before hit-testing.
        Dim p As Point = DataGridView6.PointToClient(New Point(e.X, e.Y))
        Dim hti As DataGridView.HitTestInfo = DataGridView6.HitTest(p.X, p.Y)
        Dim dghit As Boolean
        ' Drops on headers or empty space do nothing apart from showing and hiding the wait label.
        If hti.Type = DataGridViewHitTestType.Cell Then
            Dim ogrgrup As String
            Dim ograd As String
            Dim gitgrup As String
            Dim dersaz As Integer
            Dim derszay As Integer
            Dim derslik As String
            yenigrupno = hti.RowIndex
            ' From the dragged row: cell 2 is the current group, cell 1 the teacher, cell 0 the
            ' course name, and cell 3 the selection code; the target group name comes from cell 0
            ' of the row dropped on.
            ogrgrup = DataGridView4.Rows(index).Cells(2).Value
            gitgrup = DataGridView6.Rows(yenigrupno).Cells(0).Value
            ograd = DataGridView4.Rows(index).Cells(1).Value
            dersisim = DataGridView4.Rows(index).Cells(0).Value
            dersogretim = DataGridView4.Rows(index).Cells(3).Value
            dersls = Label33.Text

            derskisaad = Kisa_Ad_Bul(dersisim)

            ' Dropping onto the group the course is already in stops with a message and changes
            ' nothing.
            If ogrgrup = gitgrup Then
                MsgBox("          Ogrenciniz Su An Zaten (" & ogrgrup & ") Adli Grupta Kayitlidir.", MsgBoxStyle.OkOnly, "UYARI")
                ExcelBekle.Visible = False
                Exit Sub
            End If

            ' Loads the timetable rows for this class, teacher and short course name; the conflict
            ' check runs only when at least one row was found.
            Ders_programiTableAdapter.Program_Bul(Veriler_belnodorDataSet.ders_programi, dersls, ograd, derskisaad)
            dghit = False
            If Ders_programiDataGridView.Rows.Count > 0 Then
                dghit = Cakisma_Varmi(gitgrup, Label45.Text, Label46.Text)
            End If

            If dghit Then
                MsgBox("          Ogrencinizi (" & gitgrup & ") Adli Gruba Tasimaniz Durumunda Baska Dersleri Ile Cakisma Yasanacaktir. Bu Sebeple Tasima Islemi Yapilamiyor.", MsgBoxStyle.OkOnly, "UYARI")
                ExcelBekle.Visible = False
                Exit Sub
            End If

            'Ogrencinin Ders Programi Ogrenci Tablosundaki Kayitlarinda Bir Degisiklik Yapilip Yapilmayacagini Kontrol Et
            If ogrgrup <> "-" Then
                ' Compacts ders_programi_ogrenci through ders_programi_ogrenci_tut, dropping this
                ' student's entries for this course; only entries matching all five of class,
                ' number, name, short name and teacher are removed.
                dersaz = 0
                derszay = 0
                For j = 0 To dpo_say - 1
                    If ders_programi_ogrenci(j, 1) <> dersls Or ders_programi_ogrenci(j, 2) <> Label46.Text Or ders_programi_ogrenci(j, 3) <> Label45.Text Or ders_programi_ogrenci(j, 4) <> derskisaad Or ders_programi_ogrenci(j, 5) <> ograd Then
                        For i = 0 To 13
                            ders_programi_ogrenci_tut(dersaz, i) = ders_programi_ogrenci(j, i)
                        Next
                        dersaz = dersaz + 1
                    Else
                        derszay = derszay + 1
                    End If
                Next

                ' E.g. 10 entries with 2 matches leaves dpo_say at 8, and only the first 8 kept
                ' rows are copied back below.
                dpo_say = dpo_say - derszay


                For j = 0 To dpo_say - 1
                    For i = 0 To 13
                        ders_programi_ogrenci(j, i) = ders_programi_ogrenci_tut(j, i)
                    Next
                Next
            End If
            'Ders Programi Ogrenci Tablosunda Degisiklik Varsa Degisiklikleri Yap
            For dersaz = 0 To Ders_programiDataGridView.Rows.Count - 1
                ' Only timetable rows for the target group are added, one entry per row; cell 7
                ' goes to column 6, cell 8 to column 7, and cell 9 to column 10.
                If Ders_programiDataGridView.Rows(dersaz).Cells(6).Value = gitgrup Then
                    saymiz = Ders_programiDataGridView.Rows(dersaz).Cells(7).Value
                    dergun = Ders_programiDataGridView.Rows(dersaz).Cells(8).Value
                    derslik = Ders_programiDataGridView.Rows(dersaz).Cells(9).Value

                    ' The code joins the current time parts and the row index with no separators,
                    ' so its length varies with the date and time.
                    derssaatno = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond & dersaz

                    ders_programi_ogrenci(dpo_say, 0) = derssaatno
                    ders_programi_ogrenci(dpo_say, 1) = Label33.Text
                    ders_programi_ogrenci(dpo_say, 2) = Label46.Text
                    ders_programi_ogrenci(dpo_say, 3) = Label45.Text
                    ders_programi_ogrenci(dpo_say, 4) = derskisaad
                    ders_programi_ogrenci(dpo_say, 5) = ograd
                    ders_programi_ogrenci(dpo_say, 6) = saymiz
                    ders_programi_ogrenci(dpo_say, 7) = dergun
                    ' Column 8 takes the name from gunler at the index stored in column 6; column
                    ' 9 is left empty.
                    ders_programi_ogrenci(dpo_say, 8) = gunler(saymiz)
                    ders_programi_ogrenci(dpo_say, 9) = ""
                    ders_programi_ogrenci(dpo_say, 10) = derslik
                    ders_programi_ogrenci(dpo_say, 11) = gitgrup
                    ders_programi_ogrenci(dpo_say, 12) = "EVET"
                    ders_programi_ogrenci(dpo_say, 13) = Label44.Text

                    ' Appended entries go after the kept ones, so dpo_say always counts the filled
                    ' rows from index 0.
                    dpo_say = dpo_say + 1

                End If
            Next

            ' Grup_Guncelle is called once per move, even when the target group has no lessons.
            Grup_Guncelle(gitgrup, dersogretim)

            'GRUP ADINI DEGISMIS SECIMLERI GUNCELLE
            DataGridView4.Rows(index).Cells(2).Value = gitgrup

            'GRUPLAR TABLOSUNU DUZENLE
            dersaz = DataGridView6.Rows(yenigrupno).Cells(1).Value
            ' The target group's head count in DataGridView6 goes up by one to match the move.
            dersaz = dersaz + 1
            DataGridView6.Rows(yenigrupno).Cells(1).Value = dersaz

            ' DataGridView3's group cell is updated only when the moved course and teacher are the
            ' ones chosen in DataGridView2, since DataGridView3 lists students for that row.
            If dersisim = DataGridView2.CurrentRow.Cells(3).Value And ograd = DataGridView2.CurrentRow.Cells(4).Value Then
                DataGridView3.CurrentRow.Cells(3).Value = gitgrup
            End If

            ' The old group's count goes down by one; when the old group is "-" no row is expected
            ' to match.
            For j = 0 To DataGridView6.Rows.Count - 1
                If DataGridView6.Rows(j).Cells(0).Value = ogrgrup Then
                    dersaz = DataGridView6.Rows(j).Cells(1).Value
                    dersaz = dersaz - 1
                    DataGridView6.Rows(j).Cells(1).Value = dersaz
                End If
            Next

            ' A student who had no group is taken off the ungrouped count in cell 8 of the
            ' matching DataGridView2 row and off the total in Label21.
            If ogrgrup = "-" Then
                For j = 0 To DataGridView2.Rows.Count - 1
                    If DataGridView2.Rows(j).Cells(2).Value = dersls And DataGridView2.Rows(j).Cells(3).Value = dersisim And DataGridView2.Rows(j).Cells(4).Value = ograd Then
                        dersaz = DataGridView2.Rows(j).Cells(8).Value
                        dersaz = dersaz - 1
                        DataGridView2.Rows(j).Cells(8).Value = dersaz
                        Exit For
                    End If
                Next

                ' Label21's text is converted to an Integer, decremented and written back.
                dersaz = Label21.Text
                dersaz = dersaz - 1
                Label21.Text = dersaz

            End If


        End If
        ExcelBekle.Visible = False
    End Sub

    Private Sub DataGridView6_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles DataGridView6.SelectionChanged
        ' Clearing on every change means the group grid never shows a highlighted row; it serves
        ' only as a drop target.
        DataGridView6.ClearSelection()
    End Sub

''' <summary>
''' Puts every selection of the student back to group "-" and removes all of the student's entries
''' from ders_programi_ogrenci, matching by number and name. Returns 1.
''' </summary>
Public Function Ogrenci_Derslerini_Sifirla(ogrno As String, adsoyad As String)
        Dim i As Integer
        Dim dersaz As Integer
        Dim derszay As Integer
        Dim derslik As Integer
        'OGRENCI DERSLERINDEKI KATMA DURUMLARI SIFIRLANIYOR
        For i = 0 To sec_say - 1
            If secimler(i, 3) = ogrno And secimler(i, 4) = adsoyad Then
                ' "-" is the value the drag-and-drop code treats as having no group.
                secimler(i, 9) = "-"
            End If
        Next
        'DERS PROGRAMI OGRENCI TABLOSUNDAN GRUPTA KAYITLI OLAN DERSLER CIKARTILIYOR
        'Dizi'de yukari kaydirma yapiliyor
        dersaz = 0
        derszay = 0

        For i = 0 To dpo_say - 1
            ' Unlike the compaction in the drop handler, this one matches only number and name, so
            ' every course of the student is removed.
            If ders_programi_ogrenci(i, 2) <> ogrno Or ders_programi_ogrenci(i, 3) <> adsoyad Then

                For derslik = 0 To 13
                    ders_programi_ogrenci_tut(dersaz, derslik) = ders_programi_ogrenci(i, derslik)
                Next
                dersaz = dersaz + 1
            Else
                derszay = derszay + 1
            End If
        Next
        ' Kept entries sit in rows 0 to dpo_say-1 of the buffer and are copied back below; rows
        ' past dpo_say keep old values but are not read, since loops stop at dpo_say.
        dpo_say = dpo_say - derszay
        'Yukaridaki dizi ile yeni diziyi esitle

        For i = 0 To dpo_say - 1
            For derslik = 0 To 13
                ders_programi_ogrenci(i, derslik) = ders_programi_ogrenci_tut(i, derslik)
            Next
        Next   
       
        Return 1
    End Function

End Class
