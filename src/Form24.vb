' Drives an embedded web browser to a fixed page and offers helpers that wait for a page load and
' click page elements by name, title or id. DataGridView5 holds raw rows, which Button4 reads as
' class, section, student number, student name, course and teacher in columns 0 to 5. Button4
' folds those rows into four summary grids with counts. Button3 empties database tables through
' their table adapters and writes the summaries and raw rows back. Label12, Label13, Label14 and
' Label16 carry the summary row counts, and Button3 checks them to tell whether there is anything
' to save. HDS_Bul reads the sabit_bilgiler row filled on load, so that load must run before any
' summary is built.
Imports System.Windows.Forms.HtmlElement

Public Class Form24
    ''' <summary>
    ''' Blocks the caller until the next DocumentCompleted event while still pumping messages so the
    ''' browser can keep loading. Call it right after starting a navigation. The handler only
    ''' changes the Tag when it already reads "Loading", so if a page finished before this call, the
    ''' loop keeps spinning until another page completes. Always returns 1.
    ''' </summary>
    Public Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents() ' diger olaylarinda yapilmasini sagliyor, yoksa donma yapiyor sürekli
        Loop While (WebBrowser1.Tag IsNot "Loaded")
        WebBrowser1.Tag = ""  ' bunu yapinca form.load olayinda koyduklarim hic sayfaya sorgu gondermeden once bozulmuyor
        Return (1)
    End Function

    ''' <summary>
    ''' Clicks every input element whose name attribute equals the given text, not just the first,
    ''' and does nothing when none matches. Needs a loaded document, and always returns 1.
    ''' </summary>
    Public Function ButonaTikla(ByVal butonadi As String)
        Dim Htmlelm As HtmlElement
        Dim htmlElements As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("input")
        For Each Htmlelm In htmlElements
            If Htmlelm.GetAttribute("name").Equals(butonadi) Then
                Htmlelm.InvokeMember("click")
            End If
        Next
        Return (1)
    End Function

    ''' <summary>
    ''' Same pattern as ButonaTikla but over td cells matched on their title attribute, clicking
    ''' each match; always returns 1.
    ''' </summary>
    Public Function YandakiButonlaraTikla(ByVal basligi As String)
        Dim Htmlelm As HtmlElement
        Dim htmlElements As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("td")
        For Each Htmlelm In htmlElements
            If Htmlelm.GetAttribute("title").Equals(basligi) Then
                Htmlelm.InvokeMember("click")
            End If
        Next
        Return (1)
    End Function

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Only a wait started by BEKLE is completed here; with any other Tag value the Tag is left
        ' as it is, so completions outside a wait change nothing.
        If WebBrowser1.Tag Is "Loading" Then
            WebBrowser1.Tag = "Loaded"
        End If
        Application.DoEvents() ' diger olaylarinda yapilmasini sagliyor, yoksa donma yapiyor sürekli
    End Sub

    ''' <summary>
    ''' Picks a per-grade value from the first row of Sabit_bilgilerDataGridView. Class text "5" to
    ''' "12" maps to cells 8 to 15, so "7" reads Cells(10) and "12" reads Cells(15). Any other text,
    ''' including empty or space-padded text, returns "2". The grid must hold at least one row.
    ''' </summary>
    Public Function HDS_Bul(ByVal sinif_adi As String) As String
        Dim sonuc As String = "2"
        If sinif_adi = "5" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(8).Value
        End If
        If sinif_adi = "6" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(9).Value
        End If
        If sinif_adi = "7" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(10).Value
        End If
        If sinif_adi = "8" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(11).Value
        End If
        If sinif_adi = "9" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(12).Value
        End If
        If sinif_adi = "10" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(13).Value
        End If
        If sinif_adi = "11" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(14).Value
        End If
        If sinif_adi = "12" Then
            sonuc = Sabit_bilgilerDataGridView.Rows(0).Cells(15).Value
        End If
        Return (sonuc)
    End Function

    ''' <summary>
    ''' Looks up a student's count in DataGridView3, matching the name against column 1 and the
    ''' number against column 0 after trimming the grid text. Returns column 4 of the first match,
    ''' or 0 when nothing matches or the grid is empty. Button3 calls it once per raw row, and each
    ''' call scans the grid from the top.
    ''' </summary>
    Public Function Ders_Say_Ogrenci(ByVal adi As String, ByVal numarasi As String) As Integer
        Dim sonuc As Integer = 0
        Dim kont As Integer
        If DataGridView3.Rows.Count > 0 Then
            For kont = 0 To DataGridView3.Rows.Count - 1
                If adi = Trim(DataGridView3.Rows(kont).Cells(1).Value) And numarasi = Trim(DataGridView3.Rows(kont).Cells(0).Value) Then
                    sonuc = DataGridView3.Rows(kont).Cells(4).Value
                    Exit For
                End If
            Next
        End If
        Return (sonuc)
    End Function

    ''' <summary>
    ''' Teacher counterpart: matches the teacher on column 0 and the course on column 1 of
    ''' DataGridView4, both trimmed, and returns column 2 of the first match or 0 otherwise.
    ''' </summary>
    Public Function Ders_Say_Ogretmen(ByVal adi As String, ByVal brans As String) As Integer
        Dim sonuc As Integer = 0
        Dim kont As Integer
        If DataGridView4.Rows.Count > 0 Then
            For kont = 0 To DataGridView4.Rows.Count - 1
                If adi = Trim(DataGridView4.Rows(kont).Cells(0).Value) And brans = Trim(DataGridView4.Rows(kont).Cells(1).Value) Then
                    sonuc = DataGridView4.Rows(kont).Cells(2).Value
                    Exit For
                End If
            Next
        End If
        Return (sonuc)
    End Function

    Private Sub Form24_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the table behind Sabit_bilgilerDataGridView; HDS_Bul reads its first row, so this
        ' must succeed before Button4 builds the course grid.
        Me.Sabit_bilgilerTableAdapter.Fill(Me.Veriler_belnodorDataSet.sabit_bilgiler)
        ' Zero counts in these four labels are what Button3 reads as nothing to save.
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
        ExcelBekle.Visible = False
        ' Starts the browser on a fixed page without waiting, so the form stays usable while it
        ' loads.
        WebBrowser1.Navigate("https://mebbis.meb.gov.tr/ssologinBIDB.aspx?id=93")
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Without raw rows there is nothing to summarise, so the summary grids and labels are left
        ' as they were.
        If DataGridView5.Rows.Count = 0 Then
            MsgBox("          Ebadan Hicbir Bilgi Alinmamis.", vbOKOnly, "Bilgi Alinmamis")
            Exit Sub
        End If
        ' DataGridView5 is kept because it is the input; the four summaries are rebuilt from it on
        ' each click.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        If DataGridView5.Rows.Count > 0 Then
            Dim tut_ders_adi, tut_kisa_ad As String
            Dim sayici, ia, i As Integer
            Dim kur As Integer
            Dim tut_sinif, tut_sube, tut_ogrenci_adi, tut_ogretmen, tut_ogrno As String
            Dim bulundu As Boolean
            ' The first raw row seeds all four grids with a count of 1, so the loop below starts
            ' at index 1 and every later row either adds to an existing entry or creates a new
            ' one.
            sayici = 1
            tut_ders_adi = DataGridView5.Rows(0).Cells(4).Value
            ' The short course name is the first 7 characters when the trimmed name is longer than
            ' 7; a 9-character name keeps its first 7. The cut is taken from the untrimmed text,
            ' so leading spaces count toward the 7.
            If Len(Trim(tut_ders_adi)) > 7 Then
                tut_kisa_ad = tut_ders_adi.Substring(0, 7)
            Else : tut_kisa_ad = tut_ders_adi
            End If
            ' DataGridView1 columns: course, short name, teacher, class, count, and the HDS_Bul
            ' value for that class.
            DataGridView1.Rows.Add(DataGridView5.Rows(0).Cells(4).Value, tut_kisa_ad, DataGridView5.Rows(0).Cells(5).Value, DataGridView5.Rows(0).Cells(0).Value, sayici, HDS_Bul(Trim(DataGridView5.Rows(0).Cells(0).Value)))
            ' DataGridView2 holds one text per distinct class and section, trimmed and joined with
            ' a hyphen; class "9" and section "A" give "9-A".
            DataGridView2.Rows.Add(Trim(DataGridView5.Rows(0).Cells(0).Value) + "-" + Trim(DataGridView5.Rows(0).Cells(1).Value))
            ' DataGridView3 columns: student number, name, class, section, count. DataGridView4
            ' columns: teacher, course, count.
            DataGridView3.Rows.Add(DataGridView5.Rows(0).Cells(2).Value, DataGridView5.Rows(0).Cells(3).Value, DataGridView5.Rows(0).Cells(0).Value, DataGridView5.Rows(0).Cells(1).Value, sayici)
            DataGridView4.Rows.Add(DataGridView5.Rows(0).Cells(5).Value, DataGridView5.Rows(0).Cells(4).Value, sayici)
            For ia = 1 To DataGridView5.Rows.Count - 1
                tut_sinif = DataGridView5.Rows(ia).Cells(0).Value
                tut_sube = DataGridView5.Rows(ia).Cells(1).Value
                tut_ders_adi = DataGridView5.Rows(ia).Cells(4).Value
                tut_ogretmen = DataGridView5.Rows(ia).Cells(5).Value
                tut_ogrenci_adi = DataGridView5.Rows(ia).Cells(3).Value
                tut_ogrno = DataGridView5.Rows(ia).Cells(2).Value
                If Len(Trim(tut_ders_adi)) > 7 Then
                    tut_kisa_ad = tut_ders_adi.Substring(0, 7)
                Else : tut_kisa_ad = tut_ders_adi
                End If
                ' A course entry is keyed on course, teacher and class together, and a match adds
                ' 1 to its count; three raw rows with the same key end with count 3. The
                ' comparison uses the cell text untrimmed, so values differing only in spaces make
                ' separate entries.
                bulundu = False
                For i = 0 To DataGridView1.Rows.Count - 1
                    If tut_ders_adi = DataGridView1.Rows(i).Cells(0).Value AndAlso tut_ogretmen = DataGridView1.Rows(i).Cells(2).Value AndAlso tut_sinif = DataGridView1.Rows(i).Cells(3).Value Then
                        kur = DataGridView1.Rows(i).Cells(4).Value
                        kur = kur + 1
                        DataGridView1.Rows(i).Cells(4).Value = kur
                        bulundu = True
                        Exit For
                    End If
                Next
                If bulundu = False Then
                    sayici = 1
                    DataGridView1.Rows.Add(tut_ders_adi, tut_kisa_ad, tut_ogretmen, tut_sinif, sayici, HDS_Bul(Trim(tut_sinif)))
                End If
                ' For the class-section set, the scan runs to the end without stopping, and a new
                ' text is added only when no trimmed entry equals it.
                bulundu = False
                For i = 0 To DataGridView2.Rows.Count - 1
                    If Trim(DataGridView2.Rows(i).Cells(0).Value) = Trim(tut_sinif) + "-" + Trim(tut_sube) Then
                        bulundu = True
                    End If
                Next
                If bulundu = False Then
                    DataGridView2.Rows.Add(Trim(tut_sinif) + "-" + Trim(tut_sube))
                End If
                ' Students are keyed on number and name, so the count ends up as the number of raw
                ' rows in which that student appears.
                bulundu = False
                For i = 0 To DataGridView3.Rows.Count - 1
                    If tut_ogrno = DataGridView3.Rows(i).Cells(0).Value AndAlso tut_ogrenci_adi = DataGridView3.Rows(i).Cells(1).Value Then
                        kur = DataGridView3.Rows(i).Cells(4).Value
                        kur = kur + 1
                        DataGridView3.Rows(i).Cells(4).Value = kur
                        bulundu = True
                        Exit For
                    End If
                Next
                If bulundu = False Then
                    sayici = 1
                    DataGridView3.Rows.Add(tut_ogrno, tut_ogrenci_adi, tut_sinif, tut_sube, sayici)
                End If
                ' Teacher entries are keyed on teacher and course, counting the raw rows for each
                ' pair.
                bulundu = False
                For i = 0 To DataGridView4.Rows.Count - 1
                    If tut_ogretmen = DataGridView4.Rows(i).Cells(0).Value AndAlso tut_ders_adi = DataGridView4.Rows(i).Cells(1).Value Then
                        kur = DataGridView4.Rows(i).Cells(2).Value
                        kur = kur + 1
                        DataGridView4.Rows(i).Cells(2).Value = kur
                        bulundu = True
                        Exit For
                    End If
                Next
                If bulundu = False Then
                    sayici = 1
                    DataGridView4.Rows.Add(tut_ogretmen, tut_ders_adi, sayici)
                End If
            Next
            ' Button3 later checks these counts to decide whether there is anything to save.
            Label12.Text = DataGridView1.Rows.Count
            Label13.Text = DataGridView2.Rows.Count
            Label14.Text = DataGridView3.Rows.Count
            Label16.Text = DataGridView4.Rows.Count
        End If
        ' Sort keys: DataGridView1 and DataGridView2 by their first column, DataGridView3 by class
        ' (column 2), DataGridView4 by course (column 1).
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView3.Sort(DataGridView3.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' All four labels at "0" means there are no summaries since the last load or clear.
        If Trim(Label12.Text) = "0" And Trim(Label13.Text) = "0" And Trim(Label14.Text) = "0" And Trim(Label16.Text) = "0" Then
            MsgBox("          Tablolarinizda Veritabanina Aktarilmak Uzere Hicbir Bilgi Bulunamadi.", vbOKOnly, "Veri Yok")
            Exit Sub
        End If
        ' Answering No only resets the waiting text; nothing has been deleted at this point.
        If MsgBox("          Veritabaninizda Daha Onceden Kayitli Ogrenci, Ogretmen ve Ders Bilgileri Varsa Bu Bilgiler Silinerek, Eba'dan Alinan Yeni Veriler Kaydedilecektir. Eger Eski Bilgilerinize Ihtiyac Duyabileceginizi Dusunuyordsaniz Ana Sayfadan Veritabaninizin Bir Yedegini Alarak Daha Sonra Ihtiyac Duydugunuzda Bu Yedekten Geri Yukleme Yapabilirsiniz. Devam Edip Bilgileri Veritabaniniza Kaydetmek Istediginizden Emin Misiniz?", vbYesNo, "Kayit Onayi") = vbNo Then
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Rows are written in these sort orders, so the row index appended to each id follows this
        ' order.
        DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView2.Sort(DataGridView2.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView3.Sort(DataGridView3.Columns(2), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView4.Sort(DataGridView4.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        ' Of these five tables, only Siniflar is refilled in this method, just below. The four
        ' tables written later are each emptied right before their own stage.
        Me.Ders_programiTableAdapter.Tumunu_Sil()
        Me.Ogretmen_kapatmaTableAdapter.Tumunu_Sil()
        Me.Yerlesmeyen_derslerTableAdapter.Tumunu_Sil()
        Me.Ders_programi_ogrenciTableAdapter.Tumunu_Sil()
        Me.SiniflarTableAdapter.Tumunu_Sil()
        Dim ia As String
        Dim ib, i, ik As Integer
        Dim ogretmen, sube, brans, sinifikisa As String
        Dim sinifi, ogrenciadi, ogrenciid, ogrenciogrno, dersinkodu, dersinadi As String
        ' Each class-section text from DataGridView2 goes to Siniflar, cut to at most 20
        ' characters; ogretmen here holds that text.
        If DataGridView2.Rows.Count > 0 Then
            For i = 0 To DataGridView2.Rows.Count - 1
                ogretmen = Trim(DataGridView2.Rows(i).Cells(0).Value)
                If Len(ogretmen) > 20 Then
                    ogretmen = ogretmen.Substring(0, 20)
                End If
                Me.SiniflarTableAdapter.Insert(ogretmen)
            Next
        End If
        ' Id prefix for this stage: year, month, day, hour, minute, second and millisecond
        ' appended as numbers without padding. The row index is appended at insert, so within a
        ' stage each row gets a distinct id; row 12 ends in "12". The prefix is recomputed for
        ' every stage.
        ia = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "1/4" & Chr(13) & "Kaydedilen : Ogretmenler"
        ExcelBekle.Refresh()
        Me.OgretmenlerTableAdapter.Tumunu_Sil()
        If DataGridView4.Rows.Count > 0 Then
            For i = 0 To DataGridView4.Rows.Count - 1
                ' The count from column 2 goes in last; teacher is cut to 49 characters and course
                ' to 39.
                ib = DataGridView4.Rows(i).Cells(2).Value
                ogretmen = Trim(DataGridView4.Rows(i).Cells(0).Value)
                If Len(ogretmen) > 49 Then
                    ogretmen = ogretmen.Substring(0, 49)
                End If
                brans = Trim(DataGridView4.Rows(i).Cells(1).Value)
                If Len(brans) > 39 Then
                    brans = brans.Substring(0, 39)
                End If
                Me.OgretmenlerTableAdapter.Insert(ia & i, ogretmen, brans, ib)
            Next
        End If
        ia = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "2/4" & Chr(13) & "Kaydedilen : Ogrenciler"
        ExcelBekle.Refresh()
        Me.OgrencilerTableAdapter.Tumunu_Sil()
        If DataGridView3.Rows.Count > 0 Then
            For i = 0 To DataGridView3.Rows.Count - 1
                ' sube takes column 2 (class) and sinifikisa column 3 (section), each cut to 9
                ' characters. The fourth insert value joins them with a hyphen in the same form
                ' DataGridView2 uses.
                sube = Trim(DataGridView3.Rows(i).Cells(2).Value)
                If Len(sube) > 9 Then
                    sube = sube.Substring(0, 9)
                End If
                sinifikisa = Trim(DataGridView3.Rows(i).Cells(3).Value)
                If Len(sinifikisa) > 9 Then
                    sinifikisa = sinifikisa.Substring(0, 9)
                End If
                ' Student number is cut to 19 characters and name to 49; the count from column 4
                ' follows.
                ogrenciogrno = Trim(DataGridView3.Rows(i).Cells(0).Value)
                If Len(ogrenciogrno) > 19 Then
                    ogrenciogrno = ogrenciogrno.Substring(0, 19)
                End If
                ogrenciadi = Trim(DataGridView3.Rows(i).Cells(1).Value)
                If Len(ogrenciadi) > 49 Then
                    ogrenciadi = ogrenciadi.Substring(0, 49)
                End If
                ib = DataGridView3.Rows(i).Cells(4).Value
                Me.OgrencilerTableAdapter.Insert(ia & i, sube, sinifikisa, sube & "-" & sinifikisa, ogrenciogrno, ogrenciadi, ib)
            Next
        End If
        ia = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "3/4" & Chr(13) & "Kaydedilen : Dersler"
        ExcelBekle.Refresh()
        Me.DerslerTableAdapter.Tumunu_Sil()
        ' Course stage: ib is the row's count and ik its HDS_Bul value. The course name is cut to
        ' 39, column 3 (class) to 9 into dersinkodu, and column 2 (teacher) to 49 into sinifi. The
        ' short name goes in uncut, and the last value is 0 for every row.
        If DataGridView1.Rows.Count > 0 Then
            For i = 0 To DataGridView1.Rows.Count - 1
                ib = DataGridView1.Rows(i).Cells(4).Value
                ik = DataGridView1.Rows(i).Cells(5).Value
                dersinadi = Trim(DataGridView1.Rows(i).Cells(0).Value)
                If Len(dersinadi) > 39 Then
                    dersinadi = dersinadi.Substring(0, 39)
                End If
                dersinkodu = Trim(DataGridView1.Rows(i).Cells(3).Value)
                If Len(dersinkodu) > 9 Then
                    dersinkodu = dersinkodu.Substring(0, 9)
                End If
                sinifi = Trim(DataGridView1.Rows(i).Cells(2).Value)
                If Len(sinifi) > 49 Then
                    sinifi = sinifi.Substring(0, 49)
                End If
                Me.DerslerTableAdapter.Insert(ia & i, dersinadi, Trim(DataGridView1.Rows(i).Cells(1).Value), dersinkodu, ik, ib, sinifi, 0)
            Next
        End If
        ia = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        ExcelBekle.Text = "Lutfen Bekleyiniz..." & Chr(13) & "4/4" & Chr(13) & "Kaydedilen : Ders Secimleri"
        ExcelBekle.Refresh()
        Me.SecimlerTableAdapter.Tumunu_Sil()
        ' This stage writes one row per raw DataGridView5 row, so repeated raw rows are stored
        ' repeatedly, unlike in the summaries. Columns 0 to 5 are cut to 9, 9, 19, 49, 39 and 49
        ' characters.
        If DataGridView5.Rows.Count > 0 Then
            For i = 0 To DataGridView5.Rows.Count - 1
                ogrenciogrno = Trim(DataGridView5.Rows(i).Cells(0).Value)
                If Len(ogrenciogrno) > 9 Then
                    ogrenciogrno = ogrenciogrno.Substring(0, 9)
                End If
                ogrenciid = Trim(DataGridView5.Rows(i).Cells(1).Value)
                If Len(ogrenciid) > 9 Then
                    ogrenciid = ogrenciid.Substring(0, 9)
                End If
                sinifikisa = Trim(DataGridView5.Rows(i).Cells(2).Value)
                If Len(sinifikisa) > 19 Then
                    sinifikisa = sinifikisa.Substring(0, 19)
                End If
                ogrenciadi = Trim(DataGridView5.Rows(i).Cells(3).Value)
                If Len(ogrenciadi) > 49 Then
                    ogrenciadi = ogrenciadi.Substring(0, 49)
                End If
                sube = Trim(DataGridView5.Rows(i).Cells(4).Value)
                If Len(sube) > 39 Then
                    sube = sube.Substring(0, 39)
                End If
                brans = Trim(DataGridView5.Rows(i).Cells(5).Value)
                If Len(brans) > 49 Then
                    brans = brans.Substring(0, 49)
                End If
                ' These lookups use the trimmed but uncut values, matching the trimmed text the
                ' grids hold.
                ib = Ders_Say_Ogrenci(Trim(DataGridView5.Rows(i).Cells(3).Value), Trim(DataGridView5.Rows(i).Cells(2).Value))
                ' ib is how many raw rows that student has, and ik how many the teacher has for
                ' this course; either is 0 when the summary grid lacks the pair.
                ik = Ders_Say_Ogretmen(Trim(DataGridView5.Rows(i).Cells(5).Value), Trim(DataGridView5.Rows(i).Cells(4).Value))
                ' The third value joins the cut columns 0 and 1 as class-section, and the last
                ' value is a constant hyphen.
                Me.SecimlerTableAdapter.Insert(ia & i, ogrenciogrno, ogrenciogrno & "-" & ogrenciid, sinifikisa, ogrenciadi, ib, sube, brans, ik, "-")
            Next
        End If
        ' The waiting text is restored so the next Button4 or Button3 run starts with the generic
        ' message.
        ExcelBekle.Visible = False
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor..." & Chr(13) & "Lutfen Bekleyiniz..."
        MsgBox("          Tum Bilgiler Veritabaniniza Basariyla Kaydedildi.", vbOKOnly, "Kayit Basarili")
    End Sub

    ''' <summary>
    ''' Counts the tr elements inside the element with this fixed id, header rows included, shows
    ''' the count in a message box and returns it. With no document loaded it returns 0 without a
    ''' message. tableCounter restarts at 0 on each call, so the message always says Table1.
    ''' </summary>
    Private Function GetTableRowCount() As Integer
        Dim tableCounter As Integer = 0
        Dim rowCounter As Integer = 0
        Dim tableElement As HtmlElement
        Dim rowElement As HtmlElement

        If Not WebBrowser1.Document Is Nothing Then
            tableElement = WebBrowser1.Document.GetElementById("rgOgretmenOgrenci_ctl00")
            rowCounter = 0
            For Each rowElement In tableElement.GetElementsByTagName("tr")
                rowCounter = rowCounter + 1
            Next
            tableCounter = tableCounter + 1
            MsgBox("Table" & tableCounter & ": " & rowCounter)
        End If

        Return rowCounter
    End Function

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Only checks that TextBox1 has non-blank text; when text is present the handler does
        ' nothing further.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Ogretmenin Adini Yazmamissiniz. Lutfen Yukaridaki Kutucuga Sectiginiz Ogretmenin Adini Yazin.", vbOKOnly, "UYARI")
            Exit Sub
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Clears the raw and summary grids and zeroes the labels, so Button3 refuses to save and
        ' Button4 needs new raw rows.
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

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ' The returned count is discarded; the call is made for its message box.
        GetTableRowCount()
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ' Opens a second fixed page without waiting for it to load.
        WebBrowser1.Navigate("https://e-kurs.meb.gov.tr/KRM/KRM01008.aspx")
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Dim Htmlelm As HtmlElement
        ' Clicks each tr whose id equals this fixed value; Document is used directly, so a page
        ' must already be loaded.
        Dim htmlElements As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("tr")
        For Each Htmlelm In htmlElements
            If Htmlelm.GetAttribute("id").Equals("rgOgretmen_ctl00__0") Then
                Htmlelm.InvokeMember("click")
            End If
        Next

    End Sub

End Class
