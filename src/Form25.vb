''' <summary>
''' Imports a spreadsheet of course enrolments into the database in three steps the user runs in
''' order. Button1 puts a workbook path in TextBox1. Button2 reads that workbook through Excel
''' automation into DataGridView5, one row per enrolment holding class, section, student number,
''' student name, course and teacher. Button4 condenses DataGridView5 into four summary grids with
''' counts and shows their row counts in Label12, Label13, Label14 and Label16. Button3 then calls
''' Tumunu_Sil on the table adapters and inserts the grids. Button4 refuses an empty DataGridView5,
''' and Button3 refuses while all four labels read "0".
''' </summary>
Public Class Form25
    ''' <summary>
    ''' Returns the value stored for a class in the first row of Sabit_bilgilerDataGridView. Class
    ''' "5" reads cell 8, and each later class reads one cell further, up to "12" at cell 15; for
    ''' example "7" gives cell 10. Any other text, such as "AL" from a blank course description or
    ''' "05", keeps the default "2". The grid needs at least one row whenever a listed class is
    ''' asked for.
    ''' </summary>
    Function HDS_Bul(ByVal sinif_adi As String) As String
        HDS_Bul = "2"
        If sinif_adi = "5" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(8).Value
        End If
        If sinif_adi = "6" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(9).Value
        End If
        If sinif_adi = "7" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(10).Value
        End If
        If sinif_adi = "8" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(11).Value
        End If
        If sinif_adi = "9" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(12).Value
        End If
        If sinif_adi = "10" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(13).Value
        End If
        If sinif_adi = "11" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(14).Value
        End If
        If sinif_adi = "12" Then
            HDS_Bul = Sabit_bilgilerDataGridView.Rows(0).Cells(15).Value
        End If
    End Function
    ''' <summary>
    ''' Returns the count Button4 stored in column 4 of DataGridView3 for the student whose trimmed
    ''' name (column 1) and number (column 0) both equal the arguments. The first match wins, and 0
    ''' comes back when nothing matches or the grid is empty. Button3 calls this once per
    ''' DataGridView5 row, so the result is how many enrolment rows that student has.
    ''' </summary>
    Function Ders_Say_Ogrenci(ByVal adi As String, ByVal numarasi As String) As Integer
        Dim satir_say As Integer
        Ders_Say_Ogrenci = 0
        If DataGridView3.Rows.Count > 0 Then
            For satir_say = 0 To DataGridView3.Rows.Count - 1
                If adi = Trim(DataGridView3.Rows(satir_say).Cells(1).Value) And numarasi = Trim(DataGridView3.Rows(satir_say).Cells(0).Value) Then
                    Ders_Say_Ogrenci = DataGridView3.Rows(satir_say).Cells(4).Value
                    Exit For
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Does the same lookup against DataGridView4, with the teacher in column 0 and the course in
    ''' column 1, both trimmed, and returns the count in column 2. It returns 0 when the pair is
    ''' absent. The count is how many enrolment rows share that teacher and course.
    ''' </summary>
    Function Ders_Say_Ogretmen(ByVal adi As String, ByVal brans As String) As Integer
        Dim satir_say As Integer
        Ders_Say_Ogretmen = 0
        If DataGridView4.Rows.Count > 0 Then
            For satir_say = 0 To DataGridView4.Rows.Count - 1
                If adi = Trim(DataGridView4.Rows(satir_say).Cells(0).Value) And brans = Trim(DataGridView4.Rows(satir_say).Cells(1).Value) Then
                    Ders_Say_Ogretmen = DataGridView4.Rows(satir_say).Cells(2).Value
                    Exit For
                End If
            Next
        End If
    End Function
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' The browse opens in the current directory, where the database is looked up, and picking a
        ' file leaves that directory as it was.
        OpenFD.InitialDirectory = Environment.CurrentDirectory
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        OpenFD.RestoreDirectory = True
        Dim para As DialogResult
        para = OpenFD.ShowDialog()

        ' Sonuç kontrolü yapılarak dosya isminin textbox1 e aktarılması sağlanıyor.
        If para = Windows.Forms.DialogResult.OK AndAlso (OpenFD.CheckFileExists And OpenFD.CheckPathExists) Then
            TextBox1.Text = OpenFD.FileName
        End If


    End Sub

    Private Sub Form25_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loaded before anything else, since HDS_Bul later reads row 0 of
        ' Sabit_bilgilerDataGridView while Button4 runs.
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
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
        ' The wait message is prepared but hidden; Button2, Button4 and Button3 show it while they
        ' work.
        ExcelBekle.Visible = False
    End Sub
    ''' <summary>
    ''' Finds the class by position. It starts three characters before the first "Sınıf" and, when a
    ''' character exists before that, takes two characters and trims them, so one- and two-digit
    ''' classes both come out. "10. Sınıf / B Şubesi" gives IndexOf 4 and konum 1, then "10". "7.
    ''' Sınıf" gives konum 0, so the result stays "7". The default " AL. Sınıf / A Şubesi" gives
    ''' "AL". "Sınıf" must sit at index 3 or later, otherwise Substring throws.
    ''' </summary>
    Function Sinif_Bul(ByVal gelen As String)

        Dim konum As Integer = gelen.IndexOf("Sınıf") - 3
        Dim donecek As String = gelen.Substring(konum, 1)

        If konum - 1 >= 0 Then
            donecek = gelen.Substring(konum - 1, 2)
            donecek = Trim(donecek)
        End If


        Return donecek
    End Function
    ''' <summary>
    ''' Returns the single character two positions before the first "Şubesi", which is the section
    ''' letter in text such as "... / A Şubesi". In " AL. Sınıf / A Şubesi" the marker is at 15, so
    ''' character 13, "A", is returned. The marker must be at index 2 or later, otherwise Substring
    ''' throws.
    ''' </summary>
    Function Sube_Bul(ByVal gelen As String)

        Dim konum As Integer = gelen.IndexOf("Şubesi") - 2
        Dim donecek As String = gelen.Substring(konum, 1)
        Return donecek
    End Function
    ''' <summary>
    ''' Every grid is cleared and every label reset before reading, so a summary built from an
    ''' earlier import never mixes with the new DataGridView5 rows.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim satir_sayisi As Integer
        Dim ders_excel_adi As String
        Dim ders_kisa_adi As String
        Dim hds As String
        Dim ogretmen_adi As String
        Dim ogrencino As String
        Dim ogrenciadi As String
        Dim kursaciklama As String
        Dim kursacilabilinir As Boolean = False
        'Excel dosyasnn adresi al=nmamsa talep ediyor
        ' Al=nmam= ise bu mesaj veriyor
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Lutfen Bilgilerin Alinacagi Excel Dosyasini Seciniz. (Yukaridaki 'Gozat' Butonuna Basarak Excel Dosyanizi Bulunuz)", vbOKOnly, "Excel Dosyasi Secilmemis")
            Exit Sub
        End If
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Bilgiler tekrar excelden al=nyoda daha 
        ' ilk 8nce t=m tablolarn g2z9ysn temzlyyor.

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        Label12.Text = "0"
        Label13.Text = "0"
        Label14.Text = "0"
        Label16.Text = "0"

        'acma yazma Excel programnn i(lemcisi
        Dim xlApp As Object
        Dim xlBooks As Object
        Dim xlSheets As Object

        ' The automation is late-bound: CreateObject needs Excel installed, and every member used
        ' on these objects is resolved only when the line runs.
        xlApp = CreateObject("Excel.Application")
        xlApp.Visible = False
        xlBooks = xlApp.Workbooks.Add
        xlSheets = xlBooks.Worksheets(1)

        ' Opening the workbook makes it the active one, so xlApp.Cells below reads the chosen
        ' file's active sheet rather than the blank workbook added above.
        xlApp.Workbooks.Open(Trim(TextBox1.Text))

        ' Cell A1 seeds the teacher name and reading starts at row 2. The loop ends at the first
        ' row whose column A is empty after trimming.
        ogretmen_adi = xlApp.Cells(1, 1).Value
        Dim nesne As Integer = 2
        Do While Len(Trim(xlApp.Cells(nesne, 1).Value)) > 0
            ' A non-numeric column A marks a teacher heading. The name is taken and nesne moves to
            ' the next row, which is then read as an enrolment; numeric rows are enrolments under
            ' the last heading seen. For example, if A5 holds a name, row 6 is read with that
            ' teacher.
            If (IsNumeric(xlApp.Cells(nesne, 1).Value)) Then
            Else
                ogretmen_adi = xlApp.Cells(nesne, 1).Value
                nesne = nesne + 1
            End If
            ' Sinif ve kurs aciklamasi 
            kursaciklama = xlApp.Cells(nesne, 5).Value
            ogrencino = xlApp.Cells(nesne, 2).Value
            'ogrenci adi ve soyadi
            ogrenciadi = xlApp.Cells(nesne, 4).Value
            ders_excel_adi = xlApp.Cells(nesne, 6).Value

            ' A blank student number becomes "AL" plus the row, so row 7 gives "AL7". This keeps
            ' unnumbered students apart in Button4's per-student counts.
            If Len(Trim(ogrencino)) = 0 Then
                ogrencino = "AL" & nesne
            End If

            ' A blank description is replaced with text that Sinif_Bul and Sube_Bul can parse,
            ' giving class "AL" and section "A"; an empty string would make both throw.
            If Len(Trim(kursaciklama)) = 0 Then
                kursaciklama = " AL. Sınıf / A Şubesi"
            End If


            Dim ogrenci_sinifi As String = Sinif_Bul(kursaciklama)
            Dim ogrenci_subesi As String = Sube_Bul(kursaciklama)

            ' Dashes become slashes, which keeps "-" free as the separator that Button4 and
            ' Button3 put between class and section.
            ogrenci_sinifi = Replace(ogrenci_sinifi, "-", "/")
            ogrenci_subesi = Replace(ogrenci_subesi, "-", "/")

            ' The column order set here is class, section, student number, student name, course,
            ' teacher; Button4 and Button3 read DataGridView5 by these indices.
            DataGridView5.Rows.Add(ogrenci_sinifi, ogrenci_subesi, ogrencino, ogrenciadi, ders_excel_adi, ogretmen_adi)
            nesne = nesne + 1
        Loop

        ExcelBekle.Visible = False
        ' Workbooks.Close closes every workbook in this Excel instance, including the blank one
        ' added earlier, before Quit ends the instance.
        xlApp.Workbooks.Close()
        xlApp.Quit()
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Builds four summary grids by linear search. Each enrolment row either adds 1 to the count of
    ''' a matching row or adds a new row with count 1. Row 0 goes into all four grids directly, so
    ''' the loop starts at 1 with no grid empty.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        If DataGridView5.Rows.Count = 0 Then
            ' Excel bana hi8bir bilgi vermemi(
            MsgBox("          Excel Dosyanizdan Hicbir Bilgi Alinmamis. Lutfen Once EBA dan Aldiginiz Excel Dosyanizi Bulup Bilgileri Programa Aktarin.", vbOKOnly, "Excel Alinmamis")
            Exit Sub
        End If

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()


        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        If DataGridView5.Rows.Count > 0 Then


            Dim i, j As Integer
            Dim toplam_ders, sinifim, ogrencino, ogrencisube As String
            Dim ders_say, baslangic As Integer
            Dim ogretmen, ogrenci, dersdeger, kursaciklama, dersaciklama As String
            Dim degisecek As Boolean

            baslangic = 1
            toplam_ders = DataGridView5.Rows(0).Cells(4).Value
            ' The course's first seven characters become the short text in column 1 of
            ' DataGridView1, and shorter names are used whole; for example "Chemistry" gives
            ' "Chemist".
            If Len(Trim(toplam_ders)) > 7 Then
                dersaciklama = toplam_ders.Substring(0, 7)
            Else
                dersaciklama = toplam_ders
            End If


            ' Row layouts: DataGridView1 holds course, short text, teacher, class, count and the
            ' HDS_Bul value. DataGridView2 holds "class-section". DataGridView3 holds number,
            ' name, class, section and count. DataGridView4 holds teacher, course and count.
            DataGridView1.Rows.Add(DataGridView5.Rows(0).Cells(4).Value, dersaciklama, DataGridView5.Rows(0).Cells(5).Value, DataGridView5.Rows(0).Cells(0).Value, baslangic, HDS_Bul(Trim(DataGridView5.Rows(0).Cells(0).Value)))
            DataGridView2.Rows.Add(Trim(DataGridView5.Rows(0).Cells(0).Value) & "-" & Trim(DataGridView5.Rows(0).Cells(1).Value))
            DataGridView3.Rows.Add(DataGridView5.Rows(0).Cells(2).Value, DataGridView5.Rows(0).Cells(3).Value, DataGridView5.Rows(0).Cells(0).Value, DataGridView5.Rows(0).Cells(1).Value, baslangic)
            DataGridView4.Rows.Add(DataGridView5.Rows(0).Cells(5).Value, DataGridView5.Rows(0).Cells(4).Value, baslangic)

            For i = 1 To DataGridView5.Rows.Count - 1

                ' Values are taken by DataGridView5 column: ogretmen is the class, sinifim the
                ' section, ogrencisube the student number, ogrenci the student name, toplam_ders
                ' the course and dersdeger the teacher.
                ogretmen = DataGridView5.Rows(i).Cells(0).Value
                sinifim = DataGridView5.Rows(i).Cells(1).Value
                toplam_ders = DataGridView5.Rows(i).Cells(4).Value
                dersdeger = DataGridView5.Rows(i).Cells(5).Value
                ogrenci = DataGridView5.Rows(i).Cells(3).Value
                ogrencisube = DataGridView5.Rows(i).Cells(2).Value
                If Len(Trim(toplam_ders)) > 7 Then
                    dersaciklama = toplam_ders.Substring(0, 7)
                Else
                    dersaciklama = toplam_ders
                End If
                ' Burada ders tablosunu Access sorgulamadan yapyorum o yuzden burada uda6dm tablolar dersler icin

                degisecek = False
                For j = 0 To DataGridView1.Rows.Count - 1
                    ' Ders say=n8n gncellemek iin
                    If toplam_ders = DataGridView1.Rows(j).Cells(0).Value AndAlso dersdeger = DataGridView1.Rows(j).Cells(2).Value AndAlso ogretmen = DataGridView1.Rows(j).Cells(3).Value Then

                        ders_say = DataGridView1.Rows(j).Cells(4).Value
                        ders_say = ders_say + 1
                        DataGridView1.Rows(j).Cells(4).Value = ders_say

                        degisecek = True
                        Exit For

                    End If
                Next
                If degisecek = False Then
                    baslangic = 1
                    ' HDS_Bul receives the class here, so column 5 holds the per-class value from
                    ' sabit_bilgiler.
                    DataGridView1.Rows.Add(toplam_ders, dersaciklama, dersdeger, ogretmen, baslangic, HDS_Bul(Trim(ogretmen)))
                End If

                degisecek = False
                ' DataGridView2 only needs distinct "class-section" strings, so this loop just
                ' flags a match and keeps no count.
                For j = 0 To DataGridView2.Rows.Count - 1
                    If Trim(DataGridView2.Rows(j).Cells(0).Value) = Trim(ogretmen) & "-" & Trim(sinifim) Then
                        degisecek = True
                    End If
                Next
                If degisecek = False Then
                    DataGridView2.Rows.Add(Trim(ogretmen) & "-" & Trim(sinifim))
                End If

                degisecek = False
                For j = 0 To DataGridView3.Rows.Count - 1
                    ' Ders say=n8n gncellemek iin
                    If (ogrencisube = DataGridView3.Rows(j).Cells(0).Value) AndAlso (ogrenci = DataGridView3.Rows(j).Cells(1).Value) Then
                        ders_say = DataGridView3.Rows(j).Cells(4).Value
                        ders_say = ders_say + 1
                        DataGridView3.Rows(j).Cells(4).Value = ders_say
                        degisecek = True
                        Exit For

                    End If
                Next
                If degisecek = False Then
                    baslangic = 1
                    DataGridView3.Rows.Add(ogrencisube, ogrenci, ogretmen, sinifim, baslangic)
                End If
                degisecek = False
                For j = 0 To DataGridView4.Rows.Count - 1
                    ' Ders say=n8n gncellemek iin
                    If (dersdeger = DataGridView4.Rows(j).Cells(0).Value) AndAlso (toplam_ders = DataGridView4.Rows(j).Cells(1).Value) Then

                        ders_say = DataGridView4.Rows(j).Cells(2).Value
                        ders_say = ders_say + 1
                        DataGridView4.Rows(j).Cells(2).Value = ders_say
                        degisecek = True
                        Exit For

                    End If
                Next
                If degisecek = False Then
                    baslangic = 1
                    DataGridView4.Rows.Add(dersdeger, toplam_ders, baslangic)
                End If

            Next

            ' These row counts are what Button3 checks to decide whether anything is ready to
            ' save.
            Label12.Text = DataGridView1.Rows.Count
            Label13.Text = DataGridView2.Rows.Count
            Label14.Text = DataGridView3.Rows.Count
            Label16.Text = DataGridView4.Rows.Count

        End If

        ' Sorting sets the order shown and the order Button3 inserts in: DataGridView1 by course,
        ' DataGridView2 by "class-section", DataGridView3 by class, DataGridView4 by course.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView3.Sort(DataGridView3.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Saves in a fixed sequence: classes from DataGridView2, teachers from DataGridView4, students
    ''' from DataGridView3, courses from DataGridView1, then every DataGridView5 row as a selection.
    ''' The selections carry counts found by Ders_Say_Ogrenci and Ders_Say_Ogretmen. Each adapter's
    ''' Tumunu_Sil runs before its inserts, and all of this runs only after the user confirms.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        ' The labels start at "0" in Form25_Load, are set by Button4 and set back by Button2, so this
        ' checks that a summary was built.
        If Trim(Label12.Text) = "0" And Trim(Label13.Text) = "0" And Trim(Label14.Text) = "0" And Trim(Label16.Text) = "0" Then
            MsgBox("          Tablolarinizda Veritabanina Aktarilmak Uzere Hicbir Bilgi Bulunamadi.", vbOKOnly, "Veri Yok")
            Exit Sub
        End If

        ' A No answer returns before the Try block, so no adapter is called.
        If MsgBox("          Veritabaninizda Daha Onceden Kayitli Ogrenci, Ogretmen ve Ders Bilgileri Varsa Bu Bilgiler Silinerek, Excel Dosyanizdan Alinan Yeni Veriler Kaydedilecektir. Eger Eski Bilgilerinize Ihtiyac Duyabileceginizi Dusunuyordsaniz Ana Sayfadan Veritabaninizin Bir Yedegini Alarak Daha Sonra Ihtiyac Duydugunuzda Bu Yedekten Geri Yukleme Yapabilirsiniz. Devam Edip Bilgileri Veritabaniniza Kaydetmek Istediginizden Emin Misiniz?", vbYesNo, "Kayit Onayi") = vbNo Then
            ' Kullan=c= kayda devam istemiyor.
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Try

            Dim ogrenciNumarasi, ogretmenAdi, ogrenciAdi, ogrencisubesi, ogrencisinifi, ogretmenBransi, dersAdi, dersKisaAdi, sinifAdi As String
            Dim i, dersHDS As Integer

            ' Bilgileri veritabanndan nce t=m tablolar temizleniyor 
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView3.Sort(DataGridView3.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
            DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)


            ' Of these six adapters, only SiniflarTableAdapter receives inserts in this method.
            Ders_programiTableAdapter.Tumunu_Sil()
            Ogretmen_kapatmaTableAdapter.Tumunu_Sil()
            Yerlesmeyen_derslerTableAdapter.Tumunu_Sil()
            Ders_programi_ogrenciTableAdapter.Tumunu_Sil()
            CakisanlarTableAdapter.Tumunu_Sil()
            SiniflarTableAdapter.Tumunu_Sil()


            ' SINIFLARI VER TABANINA EKLYOR

            If DataGridView2.Rows.Count > 0 Then
                For i = 0 To DataGridView2.Rows.Count - 1
                    sinifAdi = Trim(DataGridView2.Rows(i).Cells(0).Value)

                    ' Class-section names longer than 20 characters keep only their first 20.
                    If Len(sinifAdi) > 20 Then
                        sinifAdi = sinifAdi.Substring(0, 20)
                    End If
                    SiniflarTableAdapter.Insert(sinifAdi)
                Next

            End If

            ' Builds a key prefix from the date and time parts, joined with no separators or
            ' padding. Each insert appends its row index, so the rows of one table differ by their
            ' suffix. The prefix is rebuilt after each table's loop, so later tables get a fresh
            ' one.
            Dim zamanEtiketi As String = System.DateTime.Now.Year & System.DateTime.Now.Month & System.DateTime.Now.Day & System.DateTime.Now.Hour & System.DateTime.Now.Minute & System.DateTime.Now.Second & System.DateTime.Now.Millisecond
            ' OGRETMENLERI VERITABANINA EKL0YOR

            ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "1/4" & Chr(13) & "Kaydedilen : Ogretmenler"
            ExcelBekle.Refresh()

            OgretmenlerTableAdapter.Tumunu_Sil()

            If DataGridView4.Rows.Count > 0 Then

                For i = 0 To DataGridView4.Rows.Count - 1
                    ' The count from column 2 is the number of enrolment rows for this teacher and
                    ' course.
                    dersHDS = DataGridView4.Rows(i).Cells(2).Value
                    ogretmenAdi = Trim(DataGridView4.Rows(i).Cells(0).Value)

                    If Len(ogretmenAdi) > 49 Then
                        ogretmenAdi = ogretmenAdi.Substring(0, 49)
                    End If

                    ogretmenBransi = Trim(DataGridView4.Rows(i).Cells(1).Value)
                    If Len(ogretmenBransi) > 39 Then
                        ogretmenBransi = ogretmenBransi.Substring(0, 39)
                    End If

                    ' Teacher names are cut to 49 characters and courses to 39, and the count is
                    ' passed last.
                    OgretmenlerTableAdapter.Insert(zamanEtiketi & i, ogretmenAdi, ogretmenBransi, dersHDS)
                Next

                zamanEtiketi = System.DateTime.Now.Year & System.DateTime.Now.Month & System.DateTime.Now.Day & System.DateTime.Now.Hour & System.DateTime.Now.Minute & System.DateTime.Now.Second & System.DateTime.Now.Millisecond
            End If
            ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "2/4" & Chr(13) & "Kaydedilen : Ogrenciler"
            ExcelBekle.Refresh()
            ' BURASI OGRENCI ALA4E8I
            OgrencilerTableAdapter.Tumunu_Sil()

            If DataGridView3.Rows.Count > 0 Then

                For i = 0 To DataGridView3.Rows.Count - 1
                    dersHDS = DataGridView3.Rows(i).Cells(4).Value
                    ' Class and section are each cut to 9 characters, so the combined
                    ' "class-section" is at most 19. Numbers are cut to 19 characters and names to
                    ' 49.
                    ogrencisubesi = Trim(DataGridView3.Rows(i).Cells(2).Value)
                    If Len(ogrencisubesi) > 9 Then
                        ogrencisubesi = ogrencisubesi.Substring(0, 9)
                    End If
                    ogrencisinifi = Trim(DataGridView3.Rows(i).Cells(3).Value)
                    If Len(ogrencisinifi) > 9 Then
                        ogrencisinifi = ogrencisinifi.Substring(0, 9)
                    End If
                    ogrenciNumarasi = Trim(DataGridView3.Rows(i).Cells(0).Value)
                    If Len(ogrenciNumarasi) > 19 Then
                        ogrenciNumarasi = ogrenciNumarasi.Substring(0, 19)
                    End If
                    ogrenciAdi = Trim(DataGridView3.Rows(i).Cells(1).Value)
                    If Len(ogrenciAdi) > 49 Then
                        ogrenciAdi = ogrenciAdi.Substring(0, 49)
                    End If

                    ' The combined value uses the same "class-section" form as the Siniflar rows
                    ' inserted above.
                    OgrencilerTableAdapter.Insert(zamanEtiketi & i, ogrencisubesi, ogrencisinifi, ogrencisubesi & "-" & ogrencisinifi, ogrenciNumarasi, ogrenciAdi, dersHDS)

                Next
                zamanEtiketi = System.DateTime.Now.Year & System.DateTime.Now.Month & System.DateTime.Now.Day & System.DateTime.Now.Hour & System.DateTime.Now.Minute & System.DateTime.Now.Second & System.DateTime.Now.Millisecond
            End If


            ' DERSLER
            ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "3/4" & Chr(13) & "Kaydedilen : Dersler"
            ExcelBekle.Refresh()
            DerslerTableAdapter.Tumunu_Sil()
            Dim ogretmensayisi, dersSayisi As Integer

            If DataGridView1.Rows.Count > 0 Then

                For i = 0 To DataGridView1.Rows.Count - 1
                    ' Columns are read by index: count (4), HDS_Bul value (5), course (0, cut to
                    ' 39), short text (1), class (3, cut to 9) and teacher (2, cut to 49).
                    ogretmensayisi = DataGridView1.Rows(i).Cells(4).Value
                    dersSayisi = DataGridView1.Rows(i).Cells(5).Value

                    dersAdi = Trim(DataGridView1.Rows(i).Cells(0).Value)
                    If Len(dersAdi) > 39 Then
                        dersAdi = dersAdi.Substring(0, 39)
                    End If

                    ogretmenBransi = Trim(DataGridView1.Rows(i).Cells(3).Value)
                    If Len(ogretmenBransi) > 9 Then
                        ogretmenBransi = ogretmenBransi.Substring(0, 9)
                    End If

                    dersKisaAdi = Trim(DataGridView1.Rows(i).Cells(2).Value)
                    If Len(dersKisaAdi) > 49 Then
                        dersKisaAdi = dersKisaAdi.Substring(0, 49)
                    End If

                    ' The final argument is always 0 for every course row.
                    DerslerTableAdapter.Insert(zamanEtiketi & i, dersAdi, Trim(DataGridView1.Rows(i).Cells(1).Value), ogretmenBransi, dersSayisi, ogretmensayisi, dersKisaAdi, 0)
                Next

                zamanEtiketi = System.DateTime.Now.Year & System.DateTime.Now.Month & System.DateTime.Now.Day & System.DateTime.Now.Hour & System.DateTime.Now.Minute & System.DateTime.Now.Second & System.DateTime.Now.Millisecond
            End If
            ' BURADAN SONRA SECIMLERI VERITABANINA EKLE
            ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "4/4" & Chr(13) & "Kaydedilen : Ders Secimleri"
            ExcelBekle.Refresh()
            SecimlerTableAdapter.Tumunu_Sil()
            Dim ogrenciSayi, ogretmenSayi As Integer
            If DataGridView5.Rows.Count > 0 Then
                ' Each enrolment row becomes one selection, in the order DataGridView5 holds them.
                For i = 0 To DataGridView5.Rows.Count - 1

                    ogrencisubesi = Trim(DataGridView5.Rows(i).Cells(0).Value)
                    If Len(ogrencisubesi) > 9 Then
                        ogrencisubesi = ogrencisubesi.Substring(0, 9)
                    End If

                    ogrencisinifi = Trim(DataGridView5.Rows(i).Cells(1).Value)
                    If Len(ogrencisinifi) > 9 Then
                        ogrencisinifi = ogrencisinifi.Substring(0, 9)
                    End If

                    ogrenciNumarasi = Trim(DataGridView5.Rows(i).Cells(2).Value)
                    If Len(ogrenciNumarasi) > 19 Then
                        ogrenciNumarasi = ogrenciNumarasi.Substring(0, 19)
                    End If

                    ogrenciAdi = Trim(DataGridView5.Rows(i).Cells(3).Value)
                    If Len(ogrenciAdi) > 49 Then
                        ogrenciAdi = ogrenciAdi.Substring(0, 49)
                    End If

                    dersAdi = Trim(DataGridView5.Rows(i).Cells(4).Value)
                    If Len(dersAdi) > 39 Then
                        dersAdi = dersAdi.Substring(0, 39)
                    End If

                    dersKisaAdi = Trim(DataGridView5.Rows(i).Cells(5).Value)
                    If Len(dersKisaAdi) > 49 Then
                        dersKisaAdi = dersKisaAdi.Substring(0, 49)
                    End If

                    ' The lookups use the full trimmed values, so long names, numbers, teachers
                    ' and courses still find their rows in DataGridView3 and DataGridView4.
                    ogrenciSayi = Ders_Say_Ogrenci(Trim(DataGridView5.Rows(i).Cells(3).Value), Trim(DataGridView5.Rows(i).Cells(2).Value))
                    ogretmenSayi = Ders_Say_Ogretmen(Trim(DataGridView5.Rows(i).Cells(5).Value), Trim(DataGridView5.Rows(i).Cells(4).Value))

                    ' Passes class, "class-section", number, name, the student's count, course,
                    ' teacher, the teacher-course count and a fixed "-".
                    SecimlerTableAdapter.Insert(zamanEtiketi & i, ogrencisubesi, ogrencisubesi & "-" & ogrencisinifi, ogrenciNumarasi, ogrenciAdi, ogrenciSayi, dersAdi, dersKisaAdi, ogretmenSayi, "-")
                Next
            End If
            ExcelBekle.Visible = False
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
        Catch ex As Exception
            ' Any exception in the steps above lands here; the wait label is hidden and the
            ' success message below is skipped.
            MsgBox("          Kayit Islemi Gerceklestirilemedi. LUTFEN TEKRAR KAYDETMEYI DENEYINIZ.!", vbOKOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End Try


        MsgBox("          Tum Bilgiler Veritabaniniza Basariyla Kaydedildi.", vbOKOnly, "Kayit Basarili")

    End Sub


    Private Sub Label6_Click(sender As System.Object, e As System.EventArgs) Handles Label6.Click
        ' The help file is looked for in the current directory, which Button1's browse leaves as it
        ' was. Any failure to open it is ignored.
        Dim nereye As String = My.Computer.FileSystem.CurrentDirectory & "\EkursAciklama.docx"
        Try
            ' Process.Start opens the document with whatever program is associated with .docx
            ' files.
            System.Diagnostics.Process.Start(nereye)
        Catch ex As Exception

        End Try
    End Sub
End Class
