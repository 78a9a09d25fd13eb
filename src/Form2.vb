''' <summary>
''' Imports course choices from Excel sheets into the program's Access database in three user-driven
''' stages. Button2 reads one workbook and appends one row per chosen course to DataGridView5, a
''' staging list that grows across files. Button4 condenses that list into four summary grids with
''' counters: courses by teacher and class, distinct class-branch names, students, and
''' teacher-course pairs. Button3 writes the summary grids and the staged rows to the database
''' through DAO. Labels 12, 13, 14 and 16 hold the summary row counts, and "0" in all four blocks
''' saving. HDS_Bul needs the table Form2_Load fills, and the Ders_Say functions read grids Button4
''' builds, so the steps run as Button1 and Button2 per file, then Button4, then Button3.
''' </summary>
Public Class Form2
    'gelen sınıf adına göre Gereken hds yi bulma modülü
    Function HDS_Bul(ByVal sinif_adi As String) As String
        ' Class names "5" through "12" map to cells 8 through 15 of the first sabit_bilgiler row,
        ' so class n reads cell n+3 and "9" reads cell 12. Any other name keeps the default "2",
        ' including "AL" from a blank class cell. The match is exact, so a padded value such as "
        ' 9" falls to the default, which is why callers trim first. A mapped class needs a row 0
        ' in Sabit_bilgilerDataGridView, which Form2_Load fills.
        Dim geri_donecek As String
        geri_donecek = "2"
        If sinif_adi = "5" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(8).Value
        End If
        If sinif_adi = "6" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(9).Value
        End If
        If sinif_adi = "7" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(10).Value
        End If
        If sinif_adi = "8" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(11).Value
        End If
        If sinif_adi = "9" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(12).Value
        End If
        If sinif_adi = "10" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(13).Value
        End If
        If sinif_adi = "11" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(14).Value
        End If
        If sinif_adi = "12" Then
            geri_donecek = Sabit_bilgilerDataGridView.Rows(0).Cells(15).Value
        End If
        Return geri_donecek
    End Function
    ''' <summary>
    ''' Linear search of DataGridView3 for the first row whose trimmed cell 1 and cell 0 equal adi
    ''' and numarasi. It returns that row's counter from cell 4, the number of staged rows Button4
    ''' counted for the student, or 0 when nothing matches or the grid is empty.
    ''' </summary>
    Function Ders_Say_Ogrenci(ByVal adi As String, ByVal numarasi As String) As Integer
        Dim i As Integer
        Dim geri_donecek As Integer
        geri_donecek = 0
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                ' Only the cells are trimmed, not the arguments, so a caller must pass trimmed
                ' values to get a match.
                If adi = Trim(DataGridView3.Rows(i).Cells(1).Value) And numarasi = Trim(DataGridView3.Rows(i).Cells(0).Value) Then
                    geri_donecek = DataGridView3.Rows(i).Cells(4).Value
                    Exit For
                End If
            Next
        End If
        Return geri_donecek
    End Function
    ''' <summary>
    ''' Same search over DataGridView4, matching the trimmed teacher in cell 0 and course in cell 1.
    ''' It returns the count of staged rows for that pair from cell 2, or 0 when none matches.
    ''' </summary>
    Function Ders_Say_Ogretmen(ByVal adi As String, ByVal brans As String) As Integer
        Dim i As Integer
        Dim geri_donecek As Integer
        geri_donecek = 0
        If DataGridView4.Rows.Count > 0 Then
            For i = 0 To DataGridView4.Rows.Count - 1
                If adi = Trim(DataGridView4.Rows(i).Cells(0).Value) And brans = Trim(DataGridView4.Rows(i).Cells(1).Value) Then
                    geri_donecek = DataGridView4.Rows(i).Cells(2).Value
                    Exit For
                End If
            Next
        End If
        Return geri_donecek
    End Function
    ''' <summary>
    ''' Lets the user pick an .xlsx or .xls file and puts its full path in TextBox1 for Button2;
    ''' nothing is read from the file here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFD.InitialDirectory = 16
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        ' The database is looked up in the current directory, so picking a file must not move it.
        OpenFD.RestoreDirectory = True
        Dim gelen_deger As New DialogResult
        gelen_deger = OpenFD.ShowDialog
        ' TextBox1 changes only when the dialog returns OK; cancelling keeps the previous path.
        If gelen_deger = Windows.Forms.DialogResult.OK And OpenFD.CheckFileExists = True And OpenFD.CheckPathExists = True Then
            TextBox1.Text = OpenFD.FileName
        End If
    End Sub
    ''' <summary>
    ''' Fills sabit_bilgiler so HDS_Bul can read row 0 of Sabit_bilgilerDataGridView. It then
    ''' empties all five grids and sets the four counters to "0", the state Button3 treats as
    ''' nothing to save.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Sabit_bilgilerTableAdapter.Fill(Me.Veriler_belnodorDataSet.sabit_bilgiler)
        Label12.Text = "0"
        Label13.Text = "0"
        Label14.Text = "0"
        Label16.Text = "0"
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        ' The wait label's default text is set and hidden here; Button3 replaces it stage by stage
        ' and restores this text when a save succeeds.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & vbCr & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = False
    End Sub
    Function Sinif_Bul(ByVal gelen As String)
        'Excel dosyasındaki adı gönderilen kişinin sınıfını bulma
        Dim temp As Integer
        Dim geri_donecek As String
        ' The class is read so that it ends three characters before "Sınıf". For "9. Sınıf" the
        ' marker is at 3 and temp is 0, giving "9". For "10. Sınıf" the marker is at 4 and temp is
        ' 1, so the wider read below gives "10". Text without the marker, or with it fewer than
        ' three characters from the start, makes Substring raise an exception.
        temp = gelen.IndexOf("Sınıf") - 3
        geri_donecek = gelen.Substring(temp, 1)
        ' The two-character read runs whenever a character exists left of temp. That character is
        ' the first digit of a two-digit class, or a space that Trim removes; for the placeholder
        ' " AL. Sınıf" it yields "AL".
        If temp - 1 >= 0 Then
            geri_donecek = gelen.Substring(temp - 1, 2)
            geri_donecek = Trim(geri_donecek)
        End If
        Return geri_donecek
    End Function
    Function Sube_Bul(ByVal gelen As String)
        'Excel dosyasındaki adı gönderilen kişinin şubesini bulma
        Dim temp As Integer
        Dim geri_donecek As String
        ' Takes the single character two places before "Şubesi", which is the letter in "/ A
        ' Şubesi". A longer branch such as "AB Şubesi" yields only "B", and text without the
        ' marker makes Substring raise.
        temp = gelen.IndexOf("Şubesi") - 2
        geri_donecek = gelen.Substring(temp, 1)
        Return geri_donecek
    End Function
    Function Ogretmen_Bul(ByVal gelen As String)
        Dim temp, temp2 As Integer
        Dim geri_donecek As String
        geri_donecek = ""
        ' A cell containing "Öğretmen Seçilmedi" yields an empty teacher name.
        If gelen.IndexOf("Öğretmen Seçilmedi") = -1 Then
            temp = gelen.IndexOf("***")
            temp2 = gelen.IndexOf("Kurs ID:")
            If temp2 = -1 Then
                temp2 = gelen.IndexOf("(Kursa ")
            End If
            ' Reading starts six characters past the start of "***", dropping the asterisks and
            ' the next three characters, and stops at the end marker. With "***" at 10 and "Kurs
            ' ID:" at 30 it takes 14 characters from position 16. If neither end marker exists,
            ' temp2 is -1, the length is negative and Substring raises.
            geri_donecek = gelen.Substring(temp + 6, temp2 - temp - 6)
        End If
        Return Trim(geri_donecek)
    End Function
    ''' <summary>
    ''' Clears the four summary grids and their counters but not DataGridView5, so each imported
    ''' file adds to the staging list and Button4 must run again afterwards.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Lutfen Bilgilerin Alinacagi Excel Dosyasini Seciniz. (Yukaridaki 'Gozat' Butonuna Basarak Excel Dosyanizi Bulunuz)", MsgBoxStyle.OkOnly, "Excel Dosyasi Secilmemis")
            Exit Sub
        End If
        Dim excel_sinif, excel_sube As String
        Dim donguler_basladi_mi As Boolean
        donguler_basladi_mi = False
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & vbCr & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ' Refresh paints the wait label now, before the blocking Excel work starts.
        ExcelBekle.Refresh()
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        Label12.Text = "0"
        Label13.Text = "0"
        Label14.Text = "0"
        Label16.Text = "0"
        Dim gelen_deger, gelen_deger2, gelen_deger3, gelen_deger4, gelen_deger5, gelen_deger6 As String
        Dim i, t, son_sayi As Integer
        Dim excelApp, excelSheetName As Object
        ' Excel is driven by late binding, so each member below is resolved at run time and Excel
        ' must be installed; the instance stays hidden.
        excelApp = CreateObject("Excel.Application")
        excelApp.Visible = False
        excelSheetName = excelApp.Workbooks.Add.Worksheets(1)
        ' Cells are read through excelApp.Cells, the active sheet, which after Open belongs to the
        ' opened workbook rather than the blank one added above.
        excelApp.Workbooks.Open(Trim(TextBox1.Text))
        gelen_deger = "a"
        ' The "a" primes the loop, and i starts at 5 because it is incremented before each read,
        ' so the header scan on row 1 begins at column 6.
        i = 5
        While Len(Trim(gelen_deger)) > 0
            i = i + 1
            gelen_deger = excelApp.Cells(1, i).Value
        End While
        ' son_sayi is the last non-empty header column. With headers in columns 6 to 9 and column
        ' 10 blank, the loop reads 6 through 10, exits with i = 10 and son_sayi becomes 9. Column
        ' 6 only keeps the scan going, since course columns start at 7. If column 6 is blank,
        ' son_sayi is 5 and no course is read.
        son_sayi = i - 1
        ' Data rows start at row 3 and stop at the first row whose column C is empty; that
        ' column's value becomes cell 3 of each staged row.
        gelen_deger = excelApp.Cells(3, 3).Value
        i = 3
        While Len(Trim(gelen_deger)) > 0
            ' DoEvents lets the window keep processing messages during long reads.
            Application.DoEvents()
            gelen_deger2 = excelApp.Cells(i, 1).Value
            If Len(Trim(gelen_deger2)) = 0 Then
                ' A blank column A becomes "AL" plus the row number, for example "AL7" on row 7.
                gelen_deger2 = "AL" & i
            End If
            gelen_deger3 = excelApp.Cells(i, 5).Value
            If Len(Trim(gelen_deger3)) = 0 Then
                ' A blank column E gets a placeholder that Sinif_Bul turns into class "AL" and
                ' Sube_Bul into branch "A", so neither parser meets a missing marker.
                gelen_deger3 = " AL. Sınıf / A Şubesi"
            End If
            excel_sube = Sube_Bul(gelen_deger3)
            excel_sinif = Sinif_Bul(gelen_deger3)
            ' Any "-" in class or branch becomes "/", so the later class-branch joins contain
            ' exactly one "-".
            excel_sinif = Replace(excel_sinif, "-", "/")
            excel_sube = Replace(excel_sube, "-", "/")
            ' Each non-empty cell from column 7 to son_sayi is one chosen course. The staged row
            ' holds class, branch, column A, column C, that column's row-1 header as the course,
            ' and the teacher parsed from the cell.
            For t = 7 To son_sayi
                gelen_deger4 = excelApp.Cells(i, t).Value
                If Len(Trim(gelen_deger4)) > 0 Then
                    gelen_deger6 = excelApp.Cells(1, t).Value
                    gelen_deger5 = Ogretmen_Bul(gelen_deger4)
                    DataGridView5.Rows.Add(excel_sinif, excel_sube, gelen_deger2, gelen_deger, gelen_deger6, gelen_deger5)
                End If
            Next
            i = i + 1
            gelen_deger = excelApp.Cells(i, 3).Value
            Application.DoEvents()
        End While
        ExcelBekle.Visible = False
        ' Closing the workbooks and quitting ends the hidden Excel instance once the rows are
        ' read.
        excelApp.Workbooks.Close()
        excelApp.Quit()
        ExcelBekle.Visible = False
    End Sub
    ''' <summary>
    ''' Condenses the staged rows into summary grids, each counting the staged rows that share a
    ''' key. DataGridView1 is keyed by course, teacher and class. DataGridView2 holds distinct
    ''' class-branch names with no count. DataGridView3 is keyed by staged cells 2 and 3 and keeps
    ''' the class and branch of the first occurrence. DataGridView4 is keyed by teacher and course.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView5.Rows.Count = 0 Then
            MsgBox("          Excel Dosyanizdan Hicbir Bilgi Alinmamis. Lutfen Once EBA dan Aldiginiz Excel Dosyanizi Bulup Bilgileri Programa Aktarin.", MsgBoxStyle.OkOnly, "Excel Alinmamis")
        Else
            Dim i, s_say As Integer
            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            DataGridView3.Rows.Clear()
            DataGridView4.Rows.Clear()
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & vbCr & "Lutfen Bekleyiniz..."
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            If DataGridView5.Rows.Count > 0 Then
                Dim ders_adi, ogretmen_adi, kısa_adı, sube, sınıf, ogrenci_adi, ogrenci_no As String
                Dim bulundu_mu As Boolean
                Dim son_grup As Integer
                ' Row 0 seeds every grid with a count of 1, so the loop starts at row 1; son_grup
                ' is then reused as scratch for whichever counter is being raised.
                son_grup = 1
                ders_adi = DataGridView5.Rows(0).Cells(4).Value
                ' The short name is the first seven characters of the course name; names of seven
                ' or fewer characters are kept whole.
                If Len(Trim(ders_adi)) > 7 Then
                    kısa_adı = ders_adi.Substring(0, 7)
                Else
                    kısa_adı = ders_adi
                End If
                ' The last column comes from HDS_Bul with the trimmed class, so class "9" reads
                ' sabit_bilgiler cell 12 and a class outside 5 to 12 gets "2".
                DataGridView1.Rows.Add(DataGridView5.Rows(0).Cells(4).Value, kısa_adı, DataGridView5.Rows(0).Cells(5).Value, DataGridView5.Rows(0).Cells(0).Value, son_grup, HDS_Bul(Trim(DataGridView5.Rows(0).Cells(0).Value)))
                DataGridView2.Rows.Add(Trim(DataGridView5.Rows(0).Cells(0).Value) & "-" & Trim(DataGridView5.Rows(0).Cells(1).Value))
                DataGridView3.Rows.Add(DataGridView5.Rows(0).Cells(2).Value, DataGridView5.Rows(0).Cells(3).Value, DataGridView5.Rows(0).Cells(0).Value, DataGridView5.Rows(0).Cells(1).Value, son_grup)
                DataGridView4.Rows.Add(DataGridView5.Rows(0).Cells(5).Value, DataGridView5.Rows(0).Cells(4).Value, son_grup)
                For i = 1 To DataGridView5.Rows.Count - 1
                    sınıf = DataGridView5.Rows(i).Cells(0).Value
                    sube = DataGridView5.Rows(i).Cells(1).Value
                    ders_adi = DataGridView5.Rows(i).Cells(4).Value
                    ' In this loop ogretmen_adi holds cell 5 (the teacher), ogrenci_adi cell 3 (the
                    ' student name) and ogrenci_no cell 2 (the number).
                    ogretmen_adi = DataGridView5.Rows(i).Cells(5).Value
                    ogrenci_adi = DataGridView5.Rows(i).Cells(3).Value
                    ogrenci_no = DataGridView5.Rows(i).Cells(2).Value
                    If Len(Trim(ders_adi)) > 7 Then
                        kısa_adı = ders_adi.Substring(0, 7)
                    Else
                        kısa_adı = ders_adi
                    End If
                    bulundu_mu = False
                    ' Matching compares raw cell values, so values that differ only in spaces form
                    ' separate rows. Three staged rows with the same course, teacher and class
                    ' leave one row whose cell 4 went 1, 2, 3. The branch is not part of this key.
                    For s_say = 0 To DataGridView1.Rows.Count - 1
                        If ders_adi = DataGridView1.Rows(s_say).Cells(0).Value AndAlso ogretmen_adi = DataGridView1.Rows(s_say).Cells(2).Value AndAlso sınıf = DataGridView1.Rows(s_say).Cells(3).Value Then
                            son_grup = DataGridView1.Rows(s_say).Cells(4).Value
                            son_grup = son_grup + 1
                            DataGridView1.Rows(s_say).Cells(4).Value = son_grup
                            bulundu_mu = True
                            Exit For
                        End If
                    Next
                    If bulundu_mu = False Then
                        son_grup = 1
                        DataGridView1.Rows.Add(ders_adi, kısa_adı, ogretmen_adi, sınıf, son_grup, HDS_Bul(Trim(sınıf)))
                    End If
                    bulundu_mu = False
                    ' This scan sets only a flag and compares trimmed values, so each class-branch
                    ' name is added once, in the same "class-branch" form as row 0.
                    For s_say = 0 To DataGridView2.Rows.Count - 1
                        If Trim(DataGridView2.Rows(s_say).Cells(0).Value) = Trim(sınıf) & "-" & Trim(sube) Then
                            bulundu_mu = True
                        End If
                    Next
                    If bulundu_mu = False Then
                        DataGridView2.Rows.Add(Trim(sınıf) & "-" & Trim(sube))
                    End If
                    bulundu_mu = False
                    ' The count in cell 4 becomes the number of courses staged for that key, which
                    ' Ders_Say_Ogrenci later returns for each Secimler row.
                    For s_say = 0 To DataGridView3.Rows.Count - 1
                        If ogrenci_no = DataGridView3.Rows(s_say).Cells(0).Value AndAlso ogrenci_adi = DataGridView3.Rows(s_say).Cells(1).Value Then
                            son_grup = DataGridView3.Rows(s_say).Cells(4).Value
                            son_grup = son_grup + 1
                            DataGridView3.Rows(s_say).Cells(4).Value = son_grup
                            bulundu_mu = True
                            Exit For
                        End If
                    Next
                    If bulundu_mu = False Then
                        son_grup = 1
                        DataGridView3.Rows.Add(ogrenci_no, ogrenci_adi, sınıf, sube, son_grup)
                    End If
                    bulundu_mu = False
                    ' Teacher-course counts feed the secen_ogr_say field of ogretmenler and,
                    ' through Ders_Say_Ogretmen, of each Secimler row.
                    For s_say = 0 To DataGridView4.Rows.Count - 1
                        If ogretmen_adi = DataGridView4.Rows(s_say).Cells(0).Value AndAlso ders_adi = DataGridView4.Rows(s_say).Cells(1).Value Then
                            son_grup = DataGridView4.Rows(s_say).Cells(2).Value
                            son_grup = son_grup + 1
                            DataGridView4.Rows(s_say).Cells(2).Value = son_grup
                            bulundu_mu = True
                            Exit For
                        End If
                    Next
                    If bulundu_mu = False Then
                        son_grup = 1
                        DataGridView4.Rows.Add(ogretmen_adi, ders_adi, son_grup)
                    End If
                Next
                ' Button3 checks these totals; any nonzero label lets a save proceed.
                Label12.Text = DataGridView1.Rows.Count
                Label13.Text = DataGridView2.Rows.Count
                Label14.Text = DataGridView3.Rows.Count
                Label16.Text = DataGridView4.Rows.Count
            End If
            ' Sorting comes after all lookups, which scan whole grids and do not depend on order.
            ' Courses and class-branch names sort by name, students by class in cell 2, and
            ' teacher pairs by course in cell 1.
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView3.Sort(DataGridView3.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            ExcelBekle.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Writes the summary grids and the staged rows into veriler_belnodor.MDB one table at a time
    ''' through DAO recordsets, calling each table's Tumunu_Sil first and updating the wait label as
    ''' a 1/4 to 4/4 progress count.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The labels hold "0" from Form2_Load until Button4 sets them; reading a file (Button2) and
        ' Label6 set them back.
        If Trim(Label12.Text) = "0" And Trim(Label13.Text) = "0" And Trim(Label14.Text) = "0" And Trim(Label16.Text) = "0" Then
            MsgBox("          Tablolarinizda Veritabanina Aktarilmak Uzere Hicbir Bilgi Bulunamadi.", MsgBoxStyle.OkOnly, "Veri Yok")
        Else
            ' Answering No leaves the grids and the database untouched.
            If MsgBox("          Veritabaninizda Daha Onceden Kayitli Ogrenci, Ogretmen ve Ders Bilgileri Varsa Bu Bilgiler Silinerek, Excel Dosyanizdan Alinan Yeni Veriler Kaydedilecektir. Eger Eski Bilgilerinize Ihtiyac Duyabileceginizi Dusunuyordsaniz Ana Sayfadan Veritabaninizin Bir Yedegini Alarak Daha Sonra Ihtiyac Duydugunuzda Bu Yedekten Geri Yukleme Yapabilirsiniz. Devam Edip Bilgileri Veritabaniniza Kaydetmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Kayit Onayi") = MsgBoxResult.No Then Exit Sub
            Dim ogretmen_adi, ders_adi As String
            Dim kayit, ogrsinif, ogrsubesi, numara, adi_soyadi, brans As String
            Dim i, ogr_say_ders As Integer
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Try
                ' Sorting again makes rows append in this order, and the index i that ends each
                ' generated code follows it.
                DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
                DataGridView3.Sort(DataGridView3.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
                DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
                Dim veritabani_adi As String
                veritabani_adi = My.Computer.FileSystem.CurrentDirectory + "\veriler_belnodor.MDB"
                Dim dbeng As New DAO.DBEngine
                Dim dbase As DAO.Database
                ' A missing database file makes OpenDatabase raise, which the Catch block reports
                ' as a failed save.
                dbase = dbeng.OpenDatabase(veritabani_adi)
                ' Once the database is open, these tables are emptied along with the ones rewritten
                ' below; nothing in this method refills them.
                Ders_programiTableAdapter.Tumunu_Sil()
                Ogretmen_kapatmaTableAdapter.Tumunu_Sil()
                Yerlesmeyen_derslerTableAdapter.Tumunu_Sil()
                Ders_programi_ogrenciTableAdapter.Tumunu_Sil()
                CakisanlarTableAdapter.Tumunu_Sil()
                ' dField holds up to 21 field references that are re-pointed at each new
                ' recordset's columns; indices 0 to 9 are the most used, for Secimler.
                Dim dField(20) As DAO.Field
                Dim rset As DAO.Recordset
                Dim siradaki_kod As String
                Dim ogr_say_deger As Integer
                Dim dersin_adi As String

                '''''Siniflari kaydedis'''

                SiniflarTableAdapter.Tumunu_Sil()
                ' Each class-branch name from DataGridView2 becomes one siniflar row, cut to 20
                ' characters; each AddNew and Update pair appends one row.
                rset = dbase.OpenRecordset("siniflar")
                dField(0) = rset.Fields("sinif_adi")
                If DataGridView2.Rows.Count > 0 Then
                    For i = 0 To DataGridView2.Rows.Count - 1
                        kayit = Trim(DataGridView2.Rows(i).Cells(0).Value)
                        If Len(kayit) > 20 Then
                            kayit = kayit.Substring(0, 20)
                        End If
                        rset.AddNew()
                        dField(0).Value = kayit
                        rset.Update(1, False)
                    Next
                End If

                ''''Ogretmenleri kaydetme''''
                'ogretmen kodu icin siradaki kayit olusturma
                siradaki_kod = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
                ExcelBekle.Text = "Lutfen Bekleyiniz..." & vbCr & "1/4" & vbCr & "Kaydedilen : Ogretmenler"
                ExcelBekle.Refresh()
                OgretmenlerTableAdapter.Tumunu_Sil()
                rset = dbase.OpenRecordset("ogretmenler")
                dField(0) = rset.Fields("ogretmen_kodu")
                dField(1) = rset.Fields("adi_soyadi")
                dField(2) = rset.Fields("bransi")
                dField(3) = rset.Fields("secen_ogr_say")
                If DataGridView4.Rows.Count > 0 Then
                    For i = 0 To DataGridView4.Rows.Count - 1
                        ' secen_ogr_say gets the teacher-course count from Button4, the number of
                        ' staged rows naming that pair.
                        ogr_say_deger = DataGridView4.Rows(i).Cells(2).Value
                        adi_soyadi = Trim(DataGridView4.Rows(i).Cells(0).Value)
                        ' Names are cut to 49 characters and branches to 39; the later tables use
                        ' the same limits for the same kinds of value.
                        If Len(adi_soyadi) > 49 Then
                            adi_soyadi = adi_soyadi.Substring(0, 49)
                        End If
                        brans = Trim(DataGridView4.Rows(i).Cells(1).Value)
                        If Len(brans) > 39 Then
                            brans = brans.Substring(0, 39)
                        End If
                        rset.AddNew()
                        ' The prefix joins the current year, month, day, hour, minute, second and
                        ' millisecond without padding and is taken once per table. Appending the
                        ' row index keeps codes distinct within a table, and each table gets a
                        ' fresh prefix.
                        dField(0).Value = siradaki_kod & i
                        dField(1).Value = adi_soyadi
                        dField(2).Value = brans
                        dField(3).Value = ogr_say_deger
                        rset.Update(1, False)
                    Next
                End If

                ''''Oğrencileri Kaydetme''''

                siradaki_kod = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
                ExcelBekle.Text = "Lutfen Bekleyiniz..." & vbCr & "2/4" & vbCr & "Kaydedilen : Ogrenciler"
                ExcelBekle.Refresh()
                OgrencilerTableAdapter.Tumunu_Sil()
                rset = dbase.OpenRecordset("ogrenciler")
                dField(0) = rset.Fields("ogrenci_kodu")
                dField(1) = rset.Fields("sinifi")
                dField(2) = rset.Fields("subesi")
                dField(3) = rset.Fields("sinif_adi")
                dField(4) = rset.Fields("numarasi")
                dField(5) = rset.Fields("adi_soyadi")
                dField(6) = rset.Fields("sectigi_ders_say")
                If DataGridView3.Rows.Count > 0 Then
                    For i = 0 To DataGridView3.Rows.Count - 1
                        ' Class and branch are each cut to nine characters before being joined
                        ' into sinif_adi, so a stored sinif_adi is at most 19 characters.
                        ogrsinif = Trim(DataGridView3.Rows(i).Cells(2).Value)
                        If Len(ogrsinif) > 9 Then
                            ogrsinif = ogrsinif.Substring(0, 9)
                        End If
                        ogrsubesi = Trim(DataGridView3.Rows(i).Cells(3).Value)
                        If Len(ogrsubesi) > 9 Then
                            ogrsubesi = ogrsubesi.Substring(0, 9)
                        End If
                        numara = Trim(DataGridView3.Rows(i).Cells(0).Value)
                        If Len(numara) > 19 Then
                            numara = numara.Substring(0, 19)
                        End If
                        adi_soyadi = Trim(DataGridView3.Rows(i).Cells(1).Value)
                        If Len(adi_soyadi) > 49 Then
                            adi_soyadi = adi_soyadi.Substring(0, 49)
                        End If
                        ' sectigi_ders_say takes the per-student course count from Button4.
                        ogr_say_ders = DataGridView3.Rows(i).Cells(4).Value
                        rset.AddNew()
                        dField(0).Value = siradaki_kod & i
                        dField(1).Value = ogrsinif
                        dField(2).Value = ogrsubesi
                        dField(3).Value = ogrsinif & "-" & ogrsubesi
                        dField(4).Value = numara
                        dField(5).Value = adi_soyadi
                        dField(6).Value = ogr_say_ders
                        rset.Update(1, False)
                    Next
                End If

                ''''Dersleri Kaydetme''''
                siradaki_kod = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
                ExcelBekle.Text = "Lutfen Bekleyiniz..." & vbCr & "3/4" & vbCr & "Kaydedilen : Dersler"
                ExcelBekle.Refresh()
                DerslerTableAdapter.Tumunu_Sil()
                rset = dbase.OpenRecordset("dersler")
                dField(0) = rset.Fields("ders_kodu")
                dField(1) = rset.Fields("ders_adi")
                dField(2) = rset.Fields("kisa_adi")
                dField(3) = rset.Fields("sinif")
                dField(4) = rset.Fields("hds")
                dField(5) = rset.Fields("secen_ogr_say")
                dField(6) = rset.Fields("ogretmeni")
                dField(7) = rset.Fields("grup_sayisi")
                If DataGridView1.Rows.Count > 0 Then
                    For i = 0 To DataGridView1.Rows.Count - 1
                        ogr_say_deger = DataGridView1.Rows(i).Cells(4).Value
                        ' The HDS text from cell 5 is converted to Integer here, so a non-numeric
                        ' value raises and sends the save to the Catch block.
                        ogr_say_ders = DataGridView1.Rows(i).Cells(5).Value
                        ' Here ders_adi is the course name from cell 0 and ogretmen_adi the teacher
                        ' from cell 2. ogr_say_deger is the student count and ogr_say_ders the
                        ' H.D.S. value, and the field names decide where each is written.
                        ders_adi = Trim(DataGridView1.Rows(i).Cells(0).Value)
                        If Len(ders_adi) > 39 Then
                            ders_adi = ders_adi.Substring(0, 39)
                        End If
                        ogrsinif = Trim(DataGridView1.Rows(i).Cells(3).Value)
                        If Len(ogrsinif) > 9 Then
                            ogrsinif = ogrsinif.Substring(0, 9)
                        End If
                        ogretmen_adi = Trim(DataGridView1.Rows(i).Cells(2).Value)
                        If Len(ogretmen_adi) > 49 Then
                            ogretmen_adi = ogretmen_adi.Substring(0, 49)
                        End If
                        rset.AddNew()
                        dField(0).Value = siradaki_kod & i
                        dField(1).Value = ders_adi
                        ' kisa_adi is not cut here, because Button4 already limited it to seven
                        ' characters.
                        dField(2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
                        dField(3).Value = ogrsinif
                        dField(4).Value = ogr_say_ders
                        dField(5).Value = ogr_say_deger
                        dField(6).Value = ogretmen_adi
                        ' grup_sayisi starts at 0 for every course row.
                        dField(7).Value = 0
                        rset.Update(1, False)
                    Next
                End If

                ''''Secimleri kaydetme''''
                siradaki_kod = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
                ExcelBekle.Text = "Lutfen Bekleyiniz..." & vbCr & "4/4" & vbCr & "Kaydedilen : Ders Secimleri"
                ExcelBekle.Refresh()
                SecimlerTableAdapter.Tumunu_Sil()
                rset = dbase.OpenRecordset("Secimler")
                dField(0) = rset.Fields("secim_kodu")
                dField(1) = rset.Fields("sinif")
                dField(2) = rset.Fields("sinif_adi")
                dField(3) = rset.Fields("numarasi")
                dField(4) = rset.Fields("ogrenci")
                dField(5) = rset.Fields("sectigi_ders_say")
                dField(6) = rset.Fields("dersin_adi")
                dField(7) = rset.Fields("ogretmen")
                dField(8) = rset.Fields("secen_ogr_say")
                dField(9) = rset.Fields("grup")
                ' Each staged row becomes one Secimler row, so a student with four chosen courses
                ' gets four rows. Each carries the student's total from DataGridView3 and the
                ' teacher-course total from DataGridView4, and grup is "-" for all of them.
                If DataGridView5.Rows.Count > 0 Then
                    Dim ogretmen_say As Integer
                    For i = 0 To DataGridView5.Rows.Count - 1
                        ogrsinif = Trim(DataGridView5.Rows(i).Cells(0).Value)
                        If Len(ogrsinif) > 9 Then
                            ogrsinif = ogrsinif.Substring(0, 9)
                        End If
                        ogrsubesi = Trim(DataGridView5.Rows(i).Cells(1).Value)
                        If Len(ogrsubesi) > 9 Then
                            ogrsubesi = ogrsubesi.Substring(0, 9)
                        End If
                        numara = Trim(DataGridView5.Rows(i).Cells(2).Value)
                        If Len(numara) > 19 Then
                            numara = numara.Substring(0, 19)
                        End If
                        adi_soyadi = Trim(DataGridView5.Rows(i).Cells(3).Value)
                        If Len(adi_soyadi) > 49 Then
                            adi_soyadi = adi_soyadi.Substring(0, 49)
                        End If
                        ' dersin_adi holds the course from cell 4 and ogretmen_adi the teacher from
                        ' cell 5; they are written to dersin_adi and ogretmen.
                        dersin_adi = Trim(DataGridView5.Rows(i).Cells(4).Value)
                        If Len(dersin_adi) > 39 Then
                            dersin_adi = dersin_adi.Substring(0, 39)
                        End If
                        ogretmen_adi = Trim(DataGridView5.Rows(i).Cells(5).Value)
                        If Len(ogretmen_adi) > 49 Then
                            ogretmen_adi = ogretmen_adi.Substring(0, 49)
                        End If
                        ' Counts are looked up with the trimmed values before shortening, as the
                        ' summary grids hold them. Each lookup scans a whole summary grid, so this
                        ' section's cost grows with staged rows times summary rows.
                        ogr_say_ders = Ders_Say_Ogrenci(Trim(DataGridView5.Rows(i).Cells(3).Value), Trim(DataGridView5.Rows(i).Cells(2).Value))
                        ogretmen_say = Ders_Say_Ogretmen(Trim(DataGridView5.Rows(i).Cells(5).Value), Trim(DataGridView5.Rows(i).Cells(4).Value))
                        rset.AddNew()
                        dField(0).Value = siradaki_kod & i
                        dField(1).Value = ogrsinif
                        dField(2).Value = ogrsinif & "-" & ogrsubesi
                        dField(3).Value = numara
                        dField(4).Value = adi_soyadi
                        dField(5).Value = ogr_say_ders
                        dField(6).Value = dersin_adi
                        dField(7).Value = ogretmen_adi
                        dField(8).Value = ogretmen_say
                        dField(9).Value = "-"
                        rset.Update(1, False)
                    Next
                End If
                ' Hiding the label and restoring its default text happen only on success; on
                ' failure the Catch block hides it with the last stage text left in place.
                ExcelBekle.Visible = False
                ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & vbCr & "Lutfen Bekleyiniz..."
            Catch ex As Exception
                MsgBox("          Kayit Islemi Gerceklestirilemedi. LUTFEN TEKRAR KAYDETMEYI DENEYINIZ.!", MsgBoxStyle.OkOnly, "UYARI")
                ExcelBekle.Visible = False
                Exit Sub
            End Try
            MsgBox("          Tum Bilgiler Veritabaniniza Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Kayit Basarili")
        End If
    End Sub
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Dim gelen As String
        gelen = "          " & "ONCELIKLE EBA YA GIRIP ANA SAYFADAKI 'KURS ISLEMLERI' MENUSUNDEN 'OGRENCI TERCIH LISTESI' KISMINA GELIN. 'SINIF SECINIZ' YAZAN LISTEDEN ILK SINIFINIZI SECIN VE GELEN EKRANIN SAG USTUNDE BULUNAN EXCEL BUTONUNA (CARPI SEKLINDE BIR BUTON) BASIP SINIF TERCIHINI EXCEL FORMATINDA BILGISAYARINIZA INDIRIN. AYNI YONTEMLE LISTEDEKI TUM SINIFLARINIZ ICIN EXCEL FORMATINDA TERCIH LISTELERINI BILGISAYARINIZA INDIRIN." & vbCr & vbCr & _
            "          " & "SIRA HER EXCEL DOSYASINI AYRI AYRI PROGRAMA TANITMA ASAMASINA GELIR. GOZAT BUTONUNA TIKLAYARAK 9.SINIF EXCEL DOSYANIZI BULUN VE (EXCELDEKI BILGILERI AL) BUTONUNA BASARAK BU SINIF BILGILERINI ASAGIDAKI LISTEYE AKTARIN. ARDINDAN YINE GOZAT BUTONUNA TIKLAYARAK BU SEFER 10.SINIF EXCEL DOSYANIZA BULUP YINE (EXCELDEKI BILGILERI AL) BUTONUNA BASARAK 10. SINIF BILGILERININ ASAGIDAKI LISTEYE EKLENMESINI SAGLAYIN." & vbCr & vbCr & _
            "          " & "BU SEKILDE TUM SINIF EXCEL DOSYALARINIZI ASAGIDAKI LISTEYE AKTARDIKTAN SONRA LISTENIN ALTINDA BULUNAN (TUM SINIFLARI EXCELDEN ALDIM. BILGILERI TABLOLARA ISLE) BUTONUNA TIKLAYARAK EXCELDEN ALINAN BILGILERIN GEREKLI TABLOLARA AKTARILMASINI SAGLAYIN. TUM ISLEMLERIN TAMAMLANDIGINDAN EMIN OLDUKTAN SONRA EN ALTTAKI (BILGILERI VERITABANINA KAYDET) BUTONUNA TIKLAYARAK TUM BILGILERIN SISTEME ISLENMESINI SAGLAYIN."
        ' The help text is built from three paragraphs joined with blank lines and shown in one
        ' message box.
        MsgBox(gelen, MsgBoxStyle.OkOnly, "YARDIM")
    End Sub
    ''' <summary>
    ''' After confirmation, discards all imported data, staging list included. With the labels back
    ''' at "0", Button3 refuses to save until files are imported and condensed again.
    ''' </summary>
    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        If MsgBox("          Excelden Bilgi Alimi Esnasinda Herhangi Bir Hata Yaptiysaniz, Tablolariniza Alinan Bilgileri Bu Bolumden Temizleyebilirsiniz. Onay Verdiginiz Takdirde Tablolariniza Alinmis Olan Veriler Varsa Bu Veriler Tablolardan Temizlenecektir. Devam Edip Tablolari Temizlemek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then Exit Sub
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        Label12.Text = "0"
        Label13.Text = "0"
        Label14.Text = "0"
        Label16.Text = "0"
    End Sub
End Class
