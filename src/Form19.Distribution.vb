' Distributes the students of each chosen course across the course's groups and timetable slots,
' then reports how many students clash. Button2_Click drives the work: for each course row of
' DataGridView5 it calls Ders_Ogrencilerini_Dagit, reads the course's students from DataGridView1
' and its timetable from Ders_programiDataGridView, and registers each student into one group
' through Ogrenciyi_Derse_Kaydet. If any student could not be placed, a second pass goes over the
' courses again. It puts each student still marked "-" into the least populated group, using the
' name/count table in grupnufuslari that grupnufuslarinibul, nufusguncelle and
' endusuknufuslugrububul maintain, and records each clash. The remaining handlers tick or untick
' course rows, sort numeric cells by value and confirm closing.
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Object
Imports System.Data.DataTable

Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used as a two-column table during the second pass: column 0 holds a group name and column 1
    ''' holds how many students of the current course are in it.
    ''' </summary>
    Friend WithEvents grupnufuslari As System.Windows.Forms.DataGridView

    ''' <summary>
    ''' Shown as the optimization count in the final messages, read after Optimizasyon returns.
    ''' </summary>
    Dim transfer_sayisi As Integer

    ''' <summary>
    ''' Runs in two passes. The first pass fills groups in rotation under a per-group cap and only
    ''' flags clashes. The second pass runs only if something was flagged; it forces every student
    ''' left over into the least populated group and lists those who clash.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '  DAGITIM BUTONU

        Dim dizi(50) As Integer ' grup numaralari ogrenciye gore
        ' dizi holds indices 0 to 50, so the group count read from column 7 must not exceed 51
        ' when the balanced branch resets and indexes it.
        Dim i, j, k, x, sayac, gecerli_grup_no, roll, gecerli_ogrenci_sayisi, d, grup_indeksi, grup_numarasi, kaydirma As Integer
        Dim dname, gecerli_grup_adi, yap, sutun, deger, gecerli_ders_adi As String
        Dim gecerli_ogrenci_adi, nufusu_min_grubun_adi As String
        Dim deneme, ataniyor As Boolean

        DataGridView1.Visible = False

        gecerli_ogrenci_sayisi = DataGridView5.Rows.Count
        deneme = False
        dpo_say = 0


        ' Each of the first sec_say rows of secimler gets "-" in column 9 before any course is
        ' processed, so each run starts from the same marking.
        For k = 0 To sec_say - 1
            secimler(k, 9) = "-"
        Next

        DataGridView7.Rows.Clear()

        'Her dersi incelemeye basliyoruz...
        For i = 0 To gecerli_ogrenci_sayisi - 1

            ' The first pass takes only ticked rows; the second pass below picks rows by column 9
            ' instead and ignores the tick.
            If DataGridView5.Rows(i).Cells(0).Value = True Then

                Ders_Ogrencilerini_Dagit(i, "a"c)

                If DataGridView1.Rows.Count > 0 Then
                    gecerli_grup_no = DataGridView5.Rows(i).Cells(7).Value
                    roll = DataGridView1.Rows.Count 'ogrenci sayisi degismez
                    yap = DataGridView5.Rows(i).Cells(5).Value
                    gecerli_ders_adi = DataGridView5.Rows(i).Cells(3).Value
                    dname = DataGridView5.Rows(i).Cells(4).Value
                    sutun = DataGridView5.Rows(i).Cells(2).Value
                    ' The timetable rows for this course are read back through
                    ' Ders_programiDataGridView, so this fill has to happen before the row-count
                    ' check that follows.
                    Me.Ders_programiTableAdapter.Program_Bul(Me.Veriler_belnodorDataSet.ders_programi, gecerli_ders_adi, yap, sutun)

                    If Ders_programiDataGridView.Rows.Count > 0 Then

                        ' With a single group there is nothing to balance: each student either
                        ' joins GRUP 1 or is flagged.
                        If gecerli_grup_no = 1 Then
                            For j = 0 To DataGridView1.Rows.Count - 1
                                ExcelBekle.Text = "Dagitim Yapiliyor" _
                                               & vbCr & "Incelenen Ders : " & i + 1 & "/" & gecerli_ogrenci_sayisi _
                                               & vbCr & "Incelenen Ogrenci : " & j + 1 & "/" & roll
                                ExcelBekle.Refresh()
                                Application.DoEvents() 'dagitim yapildiginda expanderin duzgun aktiflesmesi icin DoEvents() kodu gereklidir
                                gecerli_ogrenci_adi = DataGridView1.Rows(j).Cells(1).Value
                                ' sutun is overwritten here with the student's own column 2 value;
                                ' the course's value has already been used by the fill above.
                                sutun = DataGridView1.Rows(j).Cells(2).Value

                                ' A student is registered once for each timetable row of the
                                ' group, each time with that row's hour, day and column 9 value.
                                If Cakisma_Varmi("GRUP 1", sutun, gecerli_ogrenci_adi) = False Then
                                    For k = 0 To Ders_programiDataGridView.Rows.Count - 1
                                        If Ders_programiDataGridView.Rows(k).Cells(6).Value = "GRUP 1" Then
                                            d = Ders_programiDataGridView.Rows(k).Cells(7).Value 'Saat
                                            x = Ders_programiDataGridView.Rows(k).Cells(8).Value 'Gun
                                            deger = Ders_programiDataGridView.Rows(k).Cells(9).Value
                                            Ogrenciyi_Derse_Kaydet(i, j, d, x, "GRUP 1", deger)
                                        End If
                                    Next
                                Else
                                    ' One clash anywhere is enough to trigger the second pass
                                    ' after all courses are done.
                                    deneme = True
                                End If
                            Next j
                        Else

                            ' The per-group counts start from zero for every course, so the cap
                            ' applies per course.
                            For l As Integer = 0 To gecerli_grup_no - 1
                                dizi(l) = 0
                            Next

                            Dim esit_dagitim_sayisi As Integer
                            ' The cap per group comes from NumericUpDown1. With 3 groups and a cap
                            ' of 2, only 6 students can be placed here, and a 7th finds every
                            ' group full and is flagged.
                            esit_dagitim_sayisi = Convert.ToInt32(NumericUpDown1.Value)
                            kaydirma = 0

                            For j = 0 To DataGridView1.Rows.Count - 1
                                ' The progress label shows the course position and the student
                                ' position, for example "2/5" and "7/30" for the 7th of 30
                                ' students in the 2nd of 5 rows.
                                ExcelBekle.Text = "Dagitim Yapiliyor" _
                                               & vbCr & "Incelenen Ders : " & i + 1 & "/" & gecerli_ogrenci_sayisi _
                                               & vbCr & "Incelenen Ogrenci : " & j + 1 & "/" & roll
                                ExcelBekle.Refresh()
                                Application.DoEvents()

                                ataniyor = False

                                ' The search starts at the group after the last assignment. With 3
                                ' groups and no clashes, students 0, 1 and 2 go to groups 1, 2 and
                                ' 3, and student 3 wraps back to group 1. On a clash, the next
                                ' group in the rotation is tried.
                                For k = 0 To gecerli_grup_no - 1
                                    'Gecerli grubu tespit ediyoruz
                                    grup_indeksi = (k + kaydirma) Mod gecerli_grup_no
                                    If dizi(grup_indeksi) < esit_dagitim_sayisi Then
                                        'Boyle bir grupse ogrenci atiyoruz

                                        grup_numarasi = grup_indeksi + 1
                                        gecerli_grup_adi = "GRUP " & grup_numarasi

                                        gecerli_ogrenci_adi = DataGridView1.Rows(j).Cells(1).Value
                                        sutun = DataGridView1.Rows(j).Cells(2).Value

                                        If Cakisma_Varmi(gecerli_grup_adi, sutun, gecerli_ogrenci_adi) = False Then
                                            For l As Integer = 0 To Ders_programiDataGridView.Rows.Count - 1
                                                If Ders_programiDataGridView.Rows(l).Cells(6).Value = gecerli_grup_adi Then
                                                    d = Ders_programiDataGridView.Rows(l).Cells(7).Value 'Saat
                                                    x = Ders_programiDataGridView.Rows(l).Cells(8).Value 'Gun
                                                    deger = Ders_programiDataGridView.Rows(l).Cells(9).Value
                                                    Ogrenciyi_Derse_Kaydet(i, j, d, x, gecerli_grup_adi, deger)
                                                End If
                                            Next
                                            ' kaydirma grows only on success, so a student who
                                            ' clashes does not move the starting point for the
                                            ' next student.
                                            ataniyor = True

                                            dizi(grup_indeksi) = dizi(grup_indeksi) + 1
                                            kaydirma += 1
                                            ' This leaves the group search (k), not the student
                                            ' loop, so the student is placed in at most one group.
                                            Exit For
                                        End If
                                        'orn dizide 1,1,1,0,0 varsa
                                        '1 ogrencisi 0 gruba, 2nci ogrenci bircok gruba ama 1e cakisan tarihleri oldugu icin atanamadi bu ders tekrar
                                    End If
                                Next

                                ' Either every group was full or every group with room clashed; in
                                ' both cases the second pass must handle this student.
                                If ataniyor = False Then
                                    deneme = True
                                End If

                            Next j
                        End If

                    End If
                End If
            End If
        Next i

        sayac = DataGridView7.Rows.Count
        DataGridView1.Visible = True
        ExcelBekle.Text = "Dagitim Bitti." _
                       & vbCr & "Duzenlemeler Yapiliyor..."
        ExcelBekle.Refresh()
        Label17.Visible = False

        Dersler_Tablosunu_Doldur()

        ' deneme stays False only if every student of every processed course got a group.
        If deneme = False Then 'Eger dersi cakisan olmamissa
            If CheckBox2.Checked = True Then
                Optimizasyon()
                ExcelBekle.Visible = False
                Label17.Visible = True
                MsgBox("          Tum Ogrencilerin Dersleri Basariyla Yerlestirip Gruplariniz Optimize Edildi." & vbCr & vbCr &
                       "Gerceklestirilen Optimizasyon Sayisi : " & transfer_sayisi & vbCr & vbCr & "Dersi Cakisan Ogrenci Sayisi : 0")
            Else
                ExcelBekle.Visible = False
                Label17.Visible = True
                MsgBox("          Tum Ogrencilerin Dersleri Basariyla Yerlestirildi." & vbCr & vbCr &
                       "Dersi Cakisan Ogrenci Sayisi : 0")
            End If
        Else 'dersi cakisan varsa
            ' The clash list is rebuilt from scratch, and its final row count is the number
            ' reported to the user.
            cakisanogrenciler.Rows.Clear()
            For i = 0 To gecerli_ogrenci_sayisi - 1
                ' Courses are revisited only when column 9 is above zero.
                sayac = DataGridView5.Rows(i).Cells(9).Value
                If sayac > 0 Then

                    Ders_Ogrencilerini_Dagit(i, "a"c)

                    If DataGridView1.Rows.Count > 0 Then
                        gecerli_grup_no = DataGridView5.Rows(i).Cells(7).Value
                        roll = DataGridView1.Rows.Count
                        yap = DataGridView5.Rows(i).Cells(5).Value
                        gecerli_ders_adi = DataGridView5.Rows(i).Cells(3).Value
                        dname = DataGridView5.Rows(i).Cells(4).Value
                        sutun = DataGridView5.Rows(i).Cells(2).Value
                        Me.Ders_programiTableAdapter.Program_Bul(Me.Veriler_belnodorDataSet.ders_programi, gecerli_ders_adi, yap, sutun)

                        If Ders_programiDataGridView.Rows.Count > 0 Then

                            If gecerli_grup_no = 1 Then
                                For j = 0 To DataGridView1.Rows.Count - 1 'Her bir ogrenciyi tarayacak

                                    ' Only students whose group cell still reads "-" are handled,
                                    ' so placements from the first pass are kept.
                                    If DataGridView1.Rows(j).Cells(3).Value = "-" Then
                                        Application.DoEvents()
                                        gecerli_ogrenci_adi = DataGridView1.Rows(j).Cells(1).Value
                                        sutun = DataGridView1.Rows(j).Cells(2).Value
                                        ' deneme is reused here only to hold this clash result;
                                        ' the final messages no longer depend on it.
                                        deneme = Cakisma_Varmi("GRUP 1", sutun, gecerli_ogrenci_adi)
                                        If deneme = True Then
                                            ' The clash is recorded, but the registration below
                                            ' still goes ahead, so the student ends up placed
                                            ' anyway.
                                            Cakisanlara_Ekle(gecerli_ogrenci_adi, sutun, gecerli_ders_adi)
                                        End If

                                        For k = 0 To Ders_programiDataGridView.Rows.Count - 1
                                            If Ders_programiDataGridView.Rows(k).Cells(6).Value = "GRUP 1" Then
                                                d = Ders_programiDataGridView.Rows(k).Cells(7).Value 'Saat
                                                x = Ders_programiDataGridView.Rows(k).Cells(8).Value 'Gun
                                                deger = Ders_programiDataGridView.Rows(k).Cells(9).Value
                                                Ogrenciyi_Derse_Kaydet(i, j, d, x, "GRUP 1", deger)
                                            End If
                                        Next
                                    End If
                                Next j
                            Else
                                ' Every group of the course first gets a row with count 0, so an
                                ' empty group can win the minimum search; grupnufuslarinibul then
                                ' adds the students already placed.
                                grupnufuslari.Rows.Clear()
                                For l As Integer = 1 To gecerli_grup_no
                                    grupnufuslari.Rows.Add("GRUP " & l, 0)
                                Next
                                grupnufuslarinibul()

                                For j = 0 To DataGridView1.Rows.Count - 1 'Her bir ogrenciyi tarayacak
                                    If DataGridView1.Rows(j).Cells(3).Value = "-" Then
                                        Application.DoEvents()
                                        gecerli_ogrenci_adi = DataGridView1.Rows(j).Cells(1).Value
                                        sutun = DataGridView1.Rows(j).Cells(2).Value
                                        ' No cap applies in this pass. With counts 2, 2 and 1 the
                                        ' student goes to GRUP 3, and the next student, seeing 2,
                                        ' 2 and 2, goes to GRUP 1.
                                        nufusu_min_grubun_adi = endusuknufuslugrububul()


                                        deneme = Cakisma_Varmi(nufusu_min_grubun_adi, sutun, gecerli_ogrenci_adi)
                                        If deneme = True Then
                                            Cakisanlara_Ekle(gecerli_ogrenci_adi, sutun, gecerli_ders_adi)
                                        End If

                                        'bir ogrenciyi tum derse ait programlarda tarayacak
                                        For k = 0 To Ders_programiDataGridView.Rows.Count - 1
                                            If Ders_programiDataGridView.Rows(k).Cells(6).Value = nufusu_min_grubun_adi Then
                                                d = Ders_programiDataGridView.Rows(k).Cells(7).Value 'Saat
                                                x = Ders_programiDataGridView.Rows(k).Cells(8).Value 'Gun
                                                deger = Ders_programiDataGridView.Rows(k).Cells(9).Value
                                                Ogrenciyi_Derse_Kaydet(i, j, d, x, nufusu_min_grubun_adi, deger)
                                            End If
                                        Next
                                        ' The count is updated at once so the next student's
                                        ' minimum search sees this placement.
                                        nufusguncelle(nufusu_min_grubun_adi)
                                    End If
                                Next j
                            End If
                        End If
                    End If
                End If
            Next

            ' The course table is refilled after the forced placements so it reflects them before
            ' optimization and the message.
            Dersler_Tablosunu_Doldur()

            If CheckBox2.Checked = True Then
                Optimizasyon()
                Label17.Visible = True
                ExcelBekle.Visible = False

                MsgBox("          Tum Ogrencilerin Dersleri Basariyla Yerlestirilip Gruplariniz Optimize Edildi." & vbCr & vbCr &
                       "Gerceklestirilen Optimizasyon Sayisi : " & transfer_sayisi & vbCr & vbCr & "Dersi Cakisan Ogrenci Sayisi : " & cakisanogrenciler.Rows.Count & vbCr & vbCr &
                       "          Ana Menudeki (Ders Listeleri ve Ciktilar) Bolumune Girdiginizde Program Size Dersi Cakisan Ogrencilerinizin Oldugu Konusunda Uyaracaktir. Dilerseniz Yine Ayni Bolumden Cakisma Yasanan Dersleri Silebilirsiniz veya Ana Menudeki (Grup Optimizasyonu) Bolumunden Dersi Cakisan Bu Ogrencileri Baska Derslere veya Gruplara Transfer Edebilirsiniz. Dilerseniz, Ogretmen Ders Programi Olusturma Bolumune Geri Donup, Farkli Bir Atama Yontemi Kullanarak Daha Etkin Bir Sonuc Alip Alamayacaginizi Deneyebilirsiniz.")
            Else
                Label17.Visible = True
                ExcelBekle.Visible = False

                MsgBox("          Tum Ogrencilerin Dersleri Basariyla Yerlestirildi." & vbCr & vbCr &
                       "Dersi Cakisan Ogrenci Sayisi : " & cakisanogrenciler.Rows.Count & vbCr & vbCr & "          Ana Menudeki (Ders Listeleri ve Ciktilar) Bolumune Girdiginizde Program Size Dersi Cakisan Ogrencilerinizin Oldugu Konusunda Uyaracaktir. Dilerseniz Yine Ayni Bolumden Cakisma Yasanan Dersleri Silebilirsiniz veya Ana Menudeki (Grup Optimizasyonu) Bolumunden Dersi Cakisan Bu Ogrencileri Baska Derslere veya Gruplara Transfer Edebilirsiniz. Dilerseniz, Ogretmen Ders Programi Olusturma Bolumune Geri Donup, Farkli Bir Atama Yontemi Kullanarak Daha Etkin Bir Sonuc Alip Alamayacaginizi Deneyebilirsiniz.")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Scans the population table for the smallest count. The result is returned as Object because
    ''' the function has no As clause, and callers assign it to a String.
    ''' </summary>
    Public Function endusuknufuslugrububul()

        Dim gecerli_grup_adi As String
        Dim nufus As Integer

        gecerli_grup_adi = "GRUP 1"
        nufus = 10000

        If grupnufuslari.Rows.Count > 0 Then
            For i As Integer = 0 To grupnufuslari.Rows.Count - 1
                ' The comparison is strict, so on equal counts the first row in grid order wins.
                ' Every group of the course is given a row first, so an empty group can be
                ' picked. With no rows, "GRUP 1" is returned. A count of
                ' 10000 or more is never chosen.
                If grupnufuslari.Rows(i).Cells(1).Value < nufus Then
                    nufus = grupnufuslari.Rows(i).Cells(1).Value
                    gecerli_grup_adi = grupnufuslari.Rows(i).Cells(0).Value
                End If
            Next
        End If

        Return gecerli_grup_adi
    End Function

    ''' <summary>
    ''' Counts the students already placed in DataGridView1 by calling nufusguncelle once for each
    ''' row whose group cell is not "-". A group name with no row yet is appended with a count of 1.
    ''' Because such a row can then win the minimum search, that group can receive more students.
    ''' The return value is always 1.
    ''' </summary>
    Public Function grupnufuslarinibul()
        Dim i As Integer
        Dim gecerli_grup_adi As String

        For i = 0 To DataGridView1.Rows.Count - 1
            gecerli_grup_adi = DataGridView1.Rows(i).Cells(3).Value

            If gecerli_grup_adi <> "-" Then
                'boyle bir grup daha once eklendi mi
                nufusguncelle(gecerli_grup_adi)
            End If

        Next

        Return 1
    End Function

    ''' <summary>
    ''' Adds one to the count of every row whose name matches; the loop does not stop at the first
    ''' match. If no row matches, or the table is empty, a new row is added with the string "1". The
    ''' return value is always 1.
    ''' </summary>
    Public Function nufusguncelle(ByVal grupadi As String)

        Dim bool As Boolean
        Dim i, nufus As Integer

        If grupnufuslari.Rows.Count = 0 Then
            grupnufuslari.Rows.Add(grupadi, "1")
        Else
            bool = False
            For i = 0 To grupnufuslari.Rows.Count - 1
                If grupnufuslari.Rows(i).Cells(0).Value = grupadi Then
                    nufus = grupnufuslari.Rows(i).Cells(1).Value
                    nufus = nufus + 1
                    grupnufuslari.Rows(i).Cells(1).Value = nufus
                    bool = True
                End If
            Next

            If bool = False Then
                grupnufuslari.Rows.Add(grupadi, "1")
            End If
        End If

        Return 1
    End Function


    ''' <summary>
    ''' Only the first value is tested with IsNumeric. If the second value cannot convert to
    ''' Decimal, the catch leaves Handled False and the grid's own sort applies. When both convert,
    ''' "9" sorts before "10" by value, whereas a text comparison would put "10" first.
    ''' </summary>
    Private Sub DataGridView1_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles DataGridView1.SortCompare

        If IsNumeric(e.CellValue1) Then
            Try
                Dim iCellOne = CDec(e.CellValue1)
                Dim iCellTwo = CDec(e.CellValue2)
                If iCellOne = iCellTwo Then
                    e.SortResult = 0
                ElseIf iCellTwo > iCellOne Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
                ' e.Handled must be False so 
                ' that automatic sorting can proceed
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Ticks the checkbox in column 0 of every course row, so the first pass of the distribution
    ''' takes them all.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'ogrenci sec se
        Dim k As Integer

        For k = 0 To DataGridView5.Rows.Count - 1
            DataGridView5.Rows(k).Cells(0).Value = True
        Next
    End Sub

    ''' <summary>
    ''' Unticks the checkbox in column 0 of every course row.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'ogrenci seciminden cik
        Dim k As Integer

        For k = 0 To DataGridView5.Rows.Count - 1
            DataGridView5.Rows(k).Cells(0).Value = False
        Next
    End Sub

    ''' <summary>
    ''' Flips the checkbox of the current row whichever cell's content was clicked, so a click on
    ''' another column also toggles the selection.
    ''' </summary>
    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick
        If DataGridView5.CurrentRow.Cells(0).Value = True Then
            DataGridView5.CurrentRow.Cells(0).Value = False
        Else
            DataGridView5.CurrentRow.Cells(0).Value = True
        End If

    End Sub

    ''' <summary>
    ''' Closes the form only on Yes; any other answer leaves it open with its grids unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'cikis butonu
        Dim soru As MsgBoxResult = MsgBox("          Yapmis Oldugunuz Degisiklikler Varsa Veritabanina Kaydedilmeden Sayfadan Cikilacaktir. Kaydetmeden Cikmak Istediginize Emin Misiniz?", MsgBoxStyle.YesNo, "UYARI")

        If soru = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub

End Class
