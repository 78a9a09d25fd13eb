''' <summary>
''' Maintains a list of lessons, each tied to a class and a teacher, in one grid, and lets the user
''' add lessons and delete lessons or teachers, with the deletions spread across several related
''' tables. On load it fills the dataset tables and then reads them back through their bound grids
''' to build the class, lesson-name and teacher lists and the working grid DataGridView5. That
''' grid's column 0 is a checkbox, and Label7 holds the number of ticked rows; every handler that
''' changes ticks rewrites Label7, and both delete buttons read it. Its hidden columns 6 and 7 carry
''' the lesson code and short name that the deletes and the Form9 editor depend on.
''' </summary>
Public Class Form6
    ''' <summary>
    ''' Highlight colour for rows whose column-5 value is below 10; Button5 ticks rows by comparing
    ''' against this exact colour, so both places must use this one field.
    ''' </summary>
    Dim kirmizi As Color = Color.FromArgb(255, 102, 102)
    ''' <summary>
    ''' Looks up a per-class value in row 0 of the sabit_bilgiler grid, with classes "5" to "12"
    ''' mapped to columns 8 to 15 (class + 3, so "9" reads column 12). Any other class, including an
    ''' empty string, returns "2". Row 0 must exist once a class in that range is passed, because
    ''' there is no check for an empty table.
    ''' </summary>
    Function HDS_Bul(ByVal sinif_adi As String) As String
        Dim Deger As String
        Deger = "2"
        If sinif_adi = "5" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(8).Value
        If sinif_adi = "6" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(9).Value
        If sinif_adi = "7" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(10).Value
        If sinif_adi = "8" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(11).Value
        If sinif_adi = "9" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(12).Value
        If sinif_adi = "10" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(13).Value
        If sinif_adi = "11" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(14).Value
        If sinif_adi = "12" Then Deger = Sabit_bilgilerDataGridView.Rows(0).Cells(15).Value
        Return Deger
    End Function
    ''' <summary>
    ''' Linear scan of the class combo box; items are trimmed before the exact, case-sensitive
    ''' match, so "9 " counts as a match for "9".
    ''' </summary>
    Function Sinif_Varmi(ByVal sadi As String) As Boolean
        Dim Varmi As Boolean
        Dim i As Integer
        Varmi = False
        If Sinif_adiComboBox.Items.Count > 0 Then
            For i = 0 To Sinif_adiComboBox.Items.Count - 1
                If sadi = Trim(Sinif_adiComboBox.Items(i)) Then
                    Varmi = True
                    Exit For
                End If
            Next
        End If
        Return Varmi
    End Function
    ''' <summary>
    ''' Same scan over the lesson-name combo box, but the items are not trimmed here, so only an
    ''' exact match counts.
    ''' </summary>
    Function Ders_Adi_Varmi(ByVal sadi As String) As Boolean
        Dim Varmi As Boolean
        Dim i As Integer
        Varmi = False
        If ComboBox1.Items.Count > 0 Then
            For i = 0 To ComboBox1.Items.Count - 1
                If sadi = ComboBox1.Items(i) Then
                    Varmi = True
                    Exit For
                End If
            Next
        End If
        Return Varmi
    End Function
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim ders_adi As String
        Dim hds As Integer
        Dim ogretmen As String
        Dim Dersler_Bolukler() As String = New String(2) {}
        ' All five tables must be filled before the loops below, because those loops read the data
        ' through the bound grids and not through the tables.
        Yerlesmeyen_derslerTableAdapter.Fill(Veriler_belnodorDataSet.yerlesmeyen_dersler)
        Sabit_bilgilerTableAdapter.Fill(Veriler_belnodorDataSet.sabit_bilgiler)
        OgretmenlerTableAdapter.Fill(Veriler_belnodorDataSet.ogretmenler)
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        SiniflarTableAdapter.Fill(Veriler_belnodorDataSet.siniflar)
        ' Rows are added by hand rather than by binding, so clearing first keeps a reload from
        ' doubling the list; columns 6 and 7 hold the lesson code and short name, which are kept
        ' hidden.
        DataGridView5.Rows.Clear()
        DataGridView5.Columns(6).Visible = False
        DataGridView5.Columns(7).Visible = False
        ' Reset the ticked-row counter to match the freshly built grid, which has no ticks.
        Label7.Text = "0"
        Sinif_adiComboBox.Items.Clear()
        If SiniflarDataGridView.Rows.Count > 0 Then
            For i = 0 To SiniflarDataGridView.Rows.Count - 1
                ' Only the part before the first "-" is kept as the class, so "9-A" and "9-B" both
                ' add "9", and Sinif_Varmi stops it being listed twice.
                Dersler_Bolukler = Split(Trim(SiniflarDataGridView.Rows(i).Cells(0).Value), "-")
                If Sinif_Varmi(Dersler_Bolukler(0)) = False Then
                    Sinif_adiComboBox.Items.Add(Trim(Dersler_Bolukler(0)))
                End If
            Next

        End If

        ComboBox1.Items.Clear()
        If DerslerDataGridView.Rows.Count > 0 Then

            For i = 0 To DerslerDataGridView.Rows.Count - 1
                ders_adi = DerslerDataGridView.Rows(i).Cells(1).Value
                If Ders_Adi_Varmi(ders_adi) = False Then
                    ComboBox1.Items.Add(ders_adi)
                End If
                ' Grid columns follow dersler: class (3), name (1), teacher (6), column 4, column
                ' 5 as hds, code (0) and short name (2); rows whose hds is under 10 are coloured.
                hds = DerslerDataGridView.Rows(i).Cells(5).Value
                DataGridView5.Rows.Add(False, DerslerDataGridView.Rows(i).Cells(3).Value, ders_adi, DerslerDataGridView.Rows(i).Cells(6).Value, DerslerDataGridView.Rows(i).Cells(4).Value, hds, DerslerDataGridView.Rows(i).Cells(0).Value, DerslerDataGridView.Rows(i).Cells(2).Value)
                If hds < 10 Then
                    DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(0).Style.BackColor = kirmizi
                    DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(1).Style.BackColor = kirmizi
                    DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(2).Style.BackColor = kirmizi
                    DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(3).Style.BackColor = kirmizi
                    DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(4).Style.BackColor = kirmizi
                    DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(5).Style.BackColor = kirmizi
                End If


            Next

        End If
        ' Teachers whose name is blank after trimming are skipped; duplicate names are not
        ' filtered out here.
        ComboBox2.Items.Clear()
        If OgretmenlerDataGridView.Rows.Count > 0 Then
            For i = 0 To OgretmenlerDataGridView.Rows.Count - 1
                ogretmen = OgretmenlerDataGridView.Rows(i).Cells(1).Value
                If Len(Trim(ogretmen)) > 0 Then
                    ComboBox2.Items.Add(ogretmen)
                End If
            Next
        End If
        ' Preselect the first entry of each list so that Button3 gets non-empty text when the
        ' lists have items.
        If Sinif_adiComboBox.Items.Count > 0 Then Sinif_adiComboBox.SelectedIndex = 0
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        If ComboBox2.Items.Count > 0 Then ComboBox2.SelectedIndex = 0
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles the tick in column 0 of the current row whichever cell's content was clicked, and
    ''' moves the Label7 count up or down by one to match.
    ''' </summary>
    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick
        Dim sayi As Integer
        sayi = Val(Label7.Text)
        If DataGridView5.CurrentRow.Cells(0).Value = True Then
            DataGridView5.CurrentRow.Cells(0).Value = False
            sayi = sayi - 1
            Label7.Text = sayi
        Else
            DataGridView5.CurrentRow.Cells(0).Value = True
            sayi = sayi + 1
            Label7.Text = sayi
        End If
    End Sub

    ''' <summary>
    ''' Ticks every row and sets the count to the row total; an empty grid leaves Label7 unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                DataGridView5.Rows(i).Cells(0).Value = True
            Next
            Label7.Text = DataGridView5.Rows.Count
        End If
    End Sub

    ''' <summary>
    ''' Clears every tick and resets the count to zero.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                DataGridView5.Rows(i).Cells(0).Value = False
            Next
            Label7.Text = "0"
        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Form7.ShowDialog()
    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        Form8.ShowDialog()
    End Sub

    ''' <summary>
    ''' Adds a lesson for the selected class, lesson name and teacher, and makes sure a matching
    ''' teacher record exists. The three checks that follow test only whether each list has items,
    ''' not what has been typed or selected.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim derskodu As String
        Dim ders_adi As String
        Dim ogret_adi As String
        Dim kisa_ad As String
        Dim hds As Integer

        Dim i As Integer
        If Sinif_adiComboBox.Items.Count = 0 Then
            MsgBox("          Dersin Ait Olacagi Bir Sinif Secilmemis.", , "UYARI")
            Exit Sub
        End If
        If ComboBox1.Items.Count = 0 Then
            MsgBox("          Dersin Adi Secilmemis.", , "UYARI")
            Exit Sub
        End If
        If ComboBox2.Items.Count = 0 Then
            MsgBox("          Dersin Ogretmeni Secilmemis.", , "UYARI")
            Exit Sub
        End If
        i = 0
        ' Ders_Varmi is compared as a count; any result above 0 means the same class, lesson and
        ' teacher combination already exists, so nothing is added.
        If DerslerTableAdapter.Ders_Varmi(Sinif_adiComboBox.Text, ComboBox1.Text, ComboBox2.Text) > i Then
            MsgBox("        Belirtilen Ders Zaten Sistemde Kayitli", , "UYARI")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Builds the lesson code from the current time down to milliseconds; with a four-digit
        ' year the result is 17 digits long.
        Dim derskodu_parcalari(6) As String
        derskodu_parcalari(0) = Now.Year
        derskodu_parcalari(1) = Now.Month.ToString("00")
        derskodu_parcalari(2) = Now.Day.ToString("00")
        derskodu_parcalari(3) = Now.Hour.ToString("00")
        derskodu_parcalari(4) = Now.Minute.ToString("00")
        derskodu_parcalari(5) = Now.Second.ToString("00")
        derskodu_parcalari(6) = Now.Millisecond.ToString("000")
        ' The date and time parts are zero-padded, so month 1 day 12 and month 11 day 2 give
        ' "0112" and "1102".
        derskodu = Join(derskodu_parcalari, "")
        ' The class-dependent value from HDS_Bul is turned into an integer here, so a non-numeric
        ' setting would raise an error at this line.
        hds = HDS_Bul(Sinif_adiComboBox.Text)

        ders_adi = ComboBox1.Text

        ' Refills the dersler table with rows of this lesson name only; an existing lesson reuses
        ' its short name from column 2, so one name always keeps one short name. The table stays
        ' filtered after this handler ends.
        DerslerTableAdapter.DersAdiBul(Veriler_belnodorDataSet.dersler, ders_adi)
        If DerslerDataGridView.Rows.Count > 0 Then
            kisa_ad = DerslerDataGridView.Rows(0).Cells(2).Value
        Else
            Dim sonuc As String
            ' An empty result covers both an empty entry and pressing Cancel; every early exit
            ' hides the wait indicator before warning the user.
            sonuc = InputBox("Dersin Kisa Adini Girin (En Fazla 10 Karakter ve Daha Once Kullanilmamis Bir Kisa Ad Olmali)", "KISA AD GIRISI")
            If Len(sonuc) = 0 Then
                ExcelBekle.Visible = False
                MsgBox("          Kisa Ad Girmediniz.! Lutfen KAYDET Butonuna Tekrar Basin ve Dersinize Bir Kisa Ad Belirleyin.", , "UYARI")
                Exit Sub
            End If
            If Len(sonuc) > 10 Then
                ExcelBekle.Visible = False
                MsgBox("          Kisa Adiniz En Fazla 10 Harften Olusabilir. Lutfen KAYDET Butonuna Tekrar Basin ve Dersinize Bir Kisa Ad Belirleyin.", , "UYARI")
                Exit Sub
            End If
            ' The short name must not already belong to another lesson; the lookup replaces the
            ' filtered rows, and any hit stops the save.
            DerslerTableAdapter.DersAdiBulKisa(Veriler_belnodorDataSet.dersler, sonuc)
            If DerslerDataGridView.Rows.Count > 0 Then
                ExcelBekle.Visible = False
                MsgBox("          Girmis Oldugunuz Kisa Ad, Baska Bir Ders Icin Kullanilmaktadir. Lutfen KAYDET Butonuna Tekrar Basin ve Dersinize Bir Baska Kisa Ad Belirleyin.", , "UYARI")
                Exit Sub
            End If
            kisa_ad = sonuc
        End If
        ' Saves the lesson with 0 in the two numeric columns after the teacher name; the grid row
        ' below puts "0" in column 5 to match.
        DerslerTableAdapter.Insert(derskodu, ders_adi, kisa_ad, Sinif_adiComboBox.Text, hds, 0, ComboBox2.Text, 0)
        ogret_adi = ComboBox2.Text
        DataGridView5.Rows.Add(False, Sinif_adiComboBox.Text, ders_adi, ComboBox2.Text, hds, "0", derskodu, kisa_ad)
        ' A new row's column-5 value is 0, which is under 10, so it gets the same colouring that
        ' the load step gives such rows.
        DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(0).Style.BackColor = kirmizi
        DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(1).Style.BackColor = kirmizi
        DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(2).Style.BackColor = kirmizi
        DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(3).Style.BackColor = kirmizi
        DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(4).Style.BackColor = kirmizi
        DataGridView5.Rows(DataGridView5.Rows.Count - 1).Cells(5).Style.BackColor = kirmizi

        i = 0
        ' When no teacher record exists for this teacher and lesson name, one is created with a
        ' second time-based code taken at this moment.
        If OgretmenlerTableAdapter.Ogretmen_Varmi(ogret_adi, ders_adi) = i Then
            Dim tarih(6) As String
            tarih(0) = Now.Year
            tarih(1) = Now.Month.ToString("00")
            tarih(2) = Now.Day.ToString("00")
            tarih(3) = Now.Hour.ToString("00")
            tarih(4) = Now.Minute.ToString("00")
            tarih(5) = Now.Second.ToString("00")
            tarih(6) = Now.Millisecond.ToString("000")
            derskodu = Join(tarih, "")
            OgretmenlerTableAdapter.Insert(derskodu, ogret_adi, ders_adi, 0)
        End If
        ' Scroll to the new last row and make it current, so the user sees what was added.
        i = DataGridView5.Rows.Count - 1
        DataGridView5.FirstDisplayedScrollingRowIndex = i
        DataGridView5.Rows(i).Cells(0).Selected = True
        DataGridView5.CurrentCell = DataGridView5.Rows(i).Cells(0)
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Deletes the teacher of each ticked row together with everything that depends on that teacher
    ''' and lesson. The count in the confirmation text comes straight from Label7.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim kisa_adi As String, i As Integer, ii As Integer
        Dim ders_adi As String
        Dim secim_kodu As String
        Dim ogrenci_no As String
        Dim ogretmen_kodu As String
        Dim ogrenci_adi As String
        Dim dersin_adi As String
        Dim ogretmen_adi As String
        Dim mesaj As String
        Dim sayi As Integer

        sayi = Val(Label7.Text)
        If sayi = 0 Then
            MsgBox("          Silmek Uzere Hicbir Satir Secmemissiniz.", , "UYARI")
            Exit Sub
        End If
        mesaj = "          Listeden Secmis Oldugunuz " & Label7.Text & " Ogretmen Sistemden Silinecektir. Buna Bagli Olarak, Bu Ogretmenler Icin Acilmis Olan Dersler Silinecek ve Bu Dersleri Secmis Ogrenciler Varsa Secimleri Iptal Edilecektir." & Chr(13) & Chr(13) & "          Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?"
        ' MsgBox returns a MsgBoxResult that is stored in the integer loop variable and then
        ' compared; only an explicit No cancels.
        i = MsgBox(mesaj, MsgBoxStyle.YesNo, "SILME ONAYI")
        If i = MsgBoxResult.No Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        For i = 0 To DataGridView5.Rows.Count - 1
            If DataGridView5.Rows(i).Cells(0).Value = True Then
                ' DoEvents between rows keeps the window repainting during a long run of database
                ' calls.
                System.Windows.Forms.Application.DoEvents()
                ogretmen_adi = DataGridView5.Rows(i).Cells(3).Value
                dersin_adi = DataGridView5.Rows(i).Cells(2).Value
                kisa_adi = DataGridView5.Rows(i).Cells(7).Value
                ' Schedule entries are matched by teacher name and short name, not by lesson code.
                Ders_programiTableAdapter.Ogretmen_Sil(ogretmen_adi, kisa_adi)
                Ders_programi_ogrenciTableAdapter.Ogretmen_Sil(ogretmen_adi, kisa_adi)
                Yerlesmeyen_derslerTableAdapter.Ogretmen_Sil(ogretmen_adi, kisa_adi)
                ' The teacher's code must be read before Ogretmen_Sil removes the teacher row,
                ' because the cleanup in Ogretmen_kapatma is keyed by that code.
                OgretmenlerTableAdapter.Ogretmen_Bul(Veriler_belnodorDataSet.ogretmenler, ogretmen_adi, dersin_adi)
                If OgretmenlerDataGridView.Rows.Count > 0 Then
                    ogretmen_kodu = OgretmenlerDataGridView.Rows(0).Cells(0).Value
                    Ogretmen_kapatmaTableAdapter.Ogretmen_Sil(ogretmen_kodu)
                End If
                OgretmenlerTableAdapter.Ogretmen_Sil(ogretmen_adi, dersin_adi)
                DerslerTableAdapter.Ogretmene_Gore_Sil(dersin_adi, ogretmen_adi)
                ' Each selection of this lesson and teacher takes 1 off the student's count in
                ' both the student and selection tables before the selection itself is removed.
                SecimlerTableAdapter.Ogretmene_Gore_Bul(Veriler_belnodorDataSet.secimler, dersin_adi, ogretmen_adi)
                If (SecimlerDataGridView.Rows.Count > 0) Then
                    For ii = 0 To SecimlerDataGridView.Rows.Count - 1
                        System.Windows.Forms.Application.DoEvents()
                        ogrenci_adi = SecimlerDataGridView.Rows(ii).Cells(4).Value
                        ogrenci_no = SecimlerDataGridView.Rows(ii).Cells(3).Value
                        secim_kodu = SecimlerDataGridView.Rows(ii).Cells(0).Value
                        OgrencilerTableAdapter.Ders_Sayisi_Guncelle(-1, ogrenci_no, ogrenci_adi)
                        SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(-1, ogrenci_adi, ogrenci_no)
                        SecimlerTableAdapter.Secim_Sil(secim_kodu)
                    Next
                End If
            End If
        Next

        ' Rows are not removed inside the loop; the grid is rebuilt from a full refill instead.
        ' The rebuilt rows get no colouring and only column 6 is hidden again here.
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        Label7.Text = "0"
        DataGridView5.Rows.Clear()
        DataGridView5.Columns(6).Visible = False
        If DerslerDataGridView.Rows.Count > 0 Then

            For i = 0 To DerslerDataGridView.Rows.Count - 1
                ders_adi = DerslerDataGridView.Rows(i).Cells(1).Value
                DataGridView5.Rows.Add(False, DerslerDataGridView.Rows(i).Cells(3).Value, ders_adi, DerslerDataGridView.Rows(i).Cells(6).Value, DerslerDataGridView.Rows(i).Cells(4).Value, DerslerDataGridView.Rows(i).Cells(5).Value, DerslerDataGridView.Rows(i).Cells(0).Value, DerslerDataGridView.Rows(i).Cells(2).Value)
            Next
        End If

        ExcelBekle.Visible = False
        MsgBox("          Sectiginiz Ogretmen(ler) Sistemden Basariyla Silindi.", , "Islem Basarili")

    End Sub

    ''' <summary>
    ''' Deletes each ticked lesson, its selections, its schedule entries and its counts. The loop
    ''' runs from the last row down to the first because RemoveAt shifts every later row up by one,
    ''' which would skip rows in a forward loop.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim ders_kodu As String
        Dim i As Integer, ii As Integer
        Dim sinifi As String
        Dim secim_kodu As String
        Dim numarasi As String
        Dim ogrenci As String
        Dim ders_kisa_ad As String
        Dim ogretmen As String
        Dim dersin_adi As String
        Dim mesaj As String
        Dim sayi As Integer

        sayi = Val(Label7.Text)
        If sayi = 0 Then
            MsgBox("          Silmek Uzere Hicbir Satir Secmemissiniz.", , "UYARI")
            Exit Sub
        End If
        mesaj = "          Secmis Oldugunuz Dersler Sistemden Kalici Olarak Silinecektir. Buna Bagli Olarak, Bu Dersi Secen Ogrencilerin Secimleri ve Bu Dersleri Veren Ogretmenlerin Dersleri De Otomatik Olarak Iptal Edilecektir. Devam Edip Listedeki Secili Dersleri Silmek Istediginizden Emin Misiniz?"
        i = MsgBox(mesaj, MsgBoxStyle.YesNo, "Silme Onayi Alma")
        If i = MsgBoxResult.No Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        For i = DataGridView5.Rows.Count - 1 To 0 Step -1
            System.Windows.Forms.Application.DoEvents()
            If DataGridView5.Rows(i).Cells(0).Value = True Then
                ders_kodu = DataGridView5.Rows(i).Cells(6).Value
                ogretmen = DataGridView5.Rows(i).Cells(3).Value
                dersin_adi = DataGridView5.Rows(i).Cells(2).Value
                sinifi = DataGridView5.Rows(i).Cells(1).Value
                ders_kisa_ad = DataGridView5.Rows(i).Cells(7).Value

                Dim ders_sayisi As Integer
                ' Row 0 of the lookup by code is assumed to exist; its column-5 value is made
                ' negative so the two updates subtract it, so a value of 3 becomes -3.
                DerslerTableAdapter.Koda_Gore_Bul(Veriler_belnodorDataSet.dersler, ders_kodu)
                ders_sayisi = DerslerDataGridView.Rows(0).Cells(5).Value
                ders_sayisi = ders_sayisi * -1
                OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(ders_sayisi, ogretmen, dersin_adi)
                SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(ders_sayisi, ogretmen, dersin_adi)
                ' Selections are found by lesson name, teacher and class; each student's count
                ' drops by 1 before the selection is removed.
                SecimlerTableAdapter.Derse_Gore_Bul(Veriler_belnodorDataSet.secimler, dersin_adi, ogretmen, sinifi)
                If (SecimlerDataGridView.Rows.Count > 0) Then
                    For ii = 0 To SecimlerDataGridView.Rows.Count - 1
                        System.Windows.Forms.Application.DoEvents()
                        secim_kodu = SecimlerDataGridView.Rows(ii).Cells(0).Value
                        numarasi = SecimlerDataGridView.Rows(ii).Cells(3).Value
                        ogrenci = SecimlerDataGridView.Rows(ii).Cells(4).Value
                        OgrencilerTableAdapter.Ders_Sayisi_Guncelle(-1, numarasi, ogrenci)
                        SecimlerTableAdapter.Ogrenci_Ders_Sayisi_Guncelle(-1, ogrenci, numarasi)
                        SecimlerTableAdapter.Secim_Sil(secim_kodu)
                    Next
                End If

                ' The lesson row is deleted by code, while schedule and unplaced entries are
                ' matched on class, teacher and short name.
                DerslerTableAdapter.Koda_Gore_Sil(ders_kodu)
                Ders_programiTableAdapter.Ders_Sil(sinifi, ogretmen, ders_kisa_ad)
                Ders_programi_ogrenciTableAdapter.Ders_Sil(sinifi, ders_kisa_ad, ogretmen)
                Yerlesmeyen_derslerTableAdapter.Ders_Sil_Detayli(ogretmen, ders_kisa_ad, sinifi)
                ' The teacher record is removed here only when the teacher name is blank after
                ' trimming.
                If Len(Trim(ogretmen)) = 0 Then
                    OgretmenlerTableAdapter.Ogretmen_Sil(ogretmen, dersin_adi)
                End If
                DataGridView5.Rows.RemoveAt(i)
            End If
        Next
        ' Every ticked row has been removed by this point, so the count goes back to zero.
        Label7.Text = "0"

        ExcelBekle.Visible = False
        MsgBox("          Secili Ders(ler) Basarila Silindi.", , "Islem Basarili")
    End Sub

    ''' <summary>
    ''' Copies the double-clicked row into Form9's labels and lists and opens it as a modal dialog;
    ''' clicks on the header row (index -1) are ignored.
    ''' </summary>
    Private Sub DataGridView5_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellDoubleClick
        Dim i As Integer
        Dim ders_sirasi As Integer
        Dim ogretmen_sirasi As Integer
        Dim satir As Integer
        If DataGridView5.Rows.Count = 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub
        ' The grid row index is handed to Form9 through Label16.
        satir = e.RowIndex
        Form9.Label9.Text = DataGridView5.Rows(satir).Cells(2).Value
        Form9.Label10.Text = DataGridView5.Rows(satir).Cells(3).Value
        Form9.Label11.Text = DataGridView5.Rows(satir).Cells(4).Value
        Form9.Label12.Text = DataGridView5.Rows(satir).Cells(5).Value
        Form9.Label16.Text = satir
        Form9.Label17.Text = DataGridView5.Rows(satir).Cells(6).Value
        Form9.Label21.Text = DataGridView5.Rows(satir).Cells(1).Value
        Form9.Label28.Text = DataGridView5.Rows(satir).Cells(7).Value
        ' Column 4 must be numeric and inside the control's range, or setting this value raises an
        ' error.
        Form9.NumericUpDown1.Value = DataGridView5.Rows(satir).Cells(4).Value
        Form9.ComboBox1.Items.Clear()
        Form9.ComboBox2.Items.Clear()
        ' If the lesson or teacher on the row is no longer in the lists, Form9 falls back to the
        ' first item.
        ders_sirasi = 0
        ogretmen_sirasi = 0
        If ComboBox1.Items.Count > 0 Then
            For i = 0 To ComboBox1.Items.Count - 1
                Form9.ComboBox1.Items.Add(ComboBox1.Items(i))
                ' Items are copied in order, so Count - 1 equals i here; a match at the third item
                ' gives index 2.
                If Form9.Label9.Text = ComboBox1.Items(i) Then ders_sirasi = Form9.ComboBox1.Items.Count - 1
            Next
            Form9.ComboBox1.SelectedIndex = ders_sirasi
        End If
        If ComboBox2.Items.Count > 0 Then
            For i = 0 To ComboBox2.Items.Count - 1
                Form9.ComboBox2.Items.Add(ComboBox2.Items(i))
                If Form9.Label10.Text = ComboBox2.Items(i) Then ogretmen_sirasi = Form9.ComboBox2.Items.Count - 1
            Next
            Form9.ComboBox2.SelectedIndex = ogretmen_sirasi
        End If
        Form9.ShowDialog()
    End Sub

    ''' <summary>
    ''' Ticks exactly the rows whose column-1 background is the highlight colour and unticks all the
    ''' others, then sets Label7 to the number ticked.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim i As Integer, sayi As Integer
        sayi = 0
        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                If DataGridView5.Rows(i).Cells(1).Style.BackColor = kirmizi Then
                    DataGridView5.Rows(i).Cells(0).Value = True
                    sayi = sayi + 1
                Else
                    DataGridView5.Rows(i).Cells(0).Value = False
                End If
            Next
            Label7.Text = sayi
        End If
    End Sub

    ''' <summary>
    ''' Opens a help video in the default handler for the web address; any failure to start it is
    ''' ignored without a message.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim address As String = "https://www.videohelp.example/videolar/belnodor/05_Ogretmen_Ders_Guncelleme.mp4"
        Try
            System.Diagnostics.Process.Start(address)
        Catch ex As Exception

        End Try
    End Sub
End Class
