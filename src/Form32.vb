''' <summary>
''' Lists the students stored in the cakisanlar table, and for the one selected it shows each chosen
''' course with up to six timetable slots, then highlights slots that collide between courses.
''' Ogrencileri_Doldur fills DataGridView5. Selecting a row there runs Dersleri_Dagit, which builds
''' DataGridView2 and calls cakismabul to colour matching slots. When no slot matches any more,
''' ogrenciyisil removes the student from cakisanlar and reloads the list. Button11 deletes the
''' checked courses from several tables and then rebuilds the view. The kontrol flag must be False
''' while the student grid is refilled, so that selection events fired during the refill do not
''' start a rebuild.
''' </summary>
Public Class Form32
    Dim kontrol As Boolean
    ''' <summary>
    ''' Each row holds a course: column 0 is the long name and column 1 is the short name. At most
    ''' 2001 courses fit in the array.
    ''' </summary>
    Dim Ders_Adlari(2000, 2) As String
    Dim Ders_Adi_Sayisi As Integer
    ''' <summary>
    ''' Indexes 0 to 9 are the conflict highlight colours, used in turn. Index 10 is white and is
    ''' used only to reset cells.
    ''' </summary>
    Dim renkler(10) As Color
    ''' <summary>
    ''' Only indexes 0 to 5 are used, one per slot column (cells 4 to 9) of DataGridView2.
    ''' </summary>
    Dim cumle(6) As String

    ''' <summary>
    ''' Copies cell 1 (long name) and cell 2 (short name) of every loaded course row into
    ''' Ders_Adlari. Kisa_Ad_Bul searches this copy, so it must run after DerslerTableAdapter.Fill.
    ''' </summary>
    Public Function Ders_Adlari_Doldur()
        Ders_Adi_Sayisi = DerslerDataGridView.Rows.Count
        If (DerslerDataGridView.Rows.Count > 0) Then
            For I = 0 To Ders_Adi_Sayisi - 1
                Ders_Adlari(I, 0) = DerslerDataGridView.Rows(I).Cells(1).Value
                Ders_Adlari(I, 1) = DerslerDataGridView.Rows(I).Cells(2).Value
            Next
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Does a linear search of the long names and returns the short name of the first match. It
    ''' returns an empty string when nothing matches or no courses are loaded.
    ''' </summary>
    Public Function Kisa_Ad_Bul(ByVal Uzunad As String)
        Dim kisaad As String
        kisaad = ""
        If (Ders_Adi_Sayisi > 0) Then
            For I = 0 To Ders_Adi_Sayisi - 1
                If (Ders_Adlari(I, 0) = Uzunad) Then
                    kisaad = Ders_Adlari(I, 1)
                    Exit For
                End If
            Next
        End If
        Return kisaad
    End Function
    ''' <summary>
    ''' Reloads the conflict list, copies its first three columns into DataGridView5, and clears
    ''' every detail label and the course grid. It also hides the wait panel, so every code path
    ''' that ends here leaves that panel hidden.
    ''' </summary>
    Public Function Ogrencileri_Doldur()
        Me.CakisanlarTableAdapter.Fill(Me.Veriler_belnodorDataSet.cakisanlar)
        Me.DataGridView5.Rows.Clear()
        If CakisanlarDataGridView.Rows.Count > 0 Then
            For I = 0 To CakisanlarDataGridView.Rows.Count - 1
                Me.DataGridView5.Rows.Add(CakisanlarDataGridView.Rows(I).Cells(0).Value, CakisanlarDataGridView.Rows(I).Cells(1).Value, CakisanlarDataGridView.Rows(I).Cells(2).Value)
            Next
        End If
        Me.Label13.Text = Me.DataGridView5.Rows.Count
        Me.DataGridView2.Rows.Clear()
        Me.Label14.Text = ""
        Me.Label15.Text = ""
        Me.Label24.Text = ""
        Me.Label1.Text = ""
        Me.Label5.Text = ""
        Me.ExcelBekle.Visible = False
        Try
            ' Unselects the row the grid selects by default, so no student looks chosen until the
            ' user clicks one. The Try covers the case where CurrentRow is Nothing.
            If (Me.DataGridView5.Rows.Count > 0) Then
                Me.DataGridView5.CurrentRow.Selected = False
            End If
        Catch ex As Exception
            Return 1
        End Try
        Return 1
    End Function
    Private Sub Form32_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DerslerTableAdapter.Fill(Me.Veriler_belnodorDataSet.dersler)
        Ders_Adlari_Doldur()
        ' Column 10 holds the secimler row's cell 0 value, which is kept per course row but not
        ' shown.
        Me.DataGridView2.Columns(10).Visible = False
        renkler(0) = Color.FromArgb(255, 0, 0)
        renkler(1) = Color.FromArgb(255, 255, 0)
        renkler(2) = Color.FromArgb(128, 255, 0)
        renkler(3) = Color.FromArgb(0, 255, 255)
        renkler(4) = Color.FromArgb(0, 255, 0)
        renkler(5) = Color.FromArgb(128, 128, 192)
        renkler(6) = Color.FromArgb(0, 128, 192)
        renkler(7) = Color.FromArgb(255, 128, 0)
        renkler(8) = Color.FromArgb(128, 128, 128)
        renkler(9) = Color.FromArgb(0, 0, 255)
        renkler(10) = Color.FromArgb(255, 255, 255)
        Me.ExcelBekle.Visible = False
    End Sub
    Private Sub Form32_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Guards the refill so that the SelectionChanged events raised by Rows.Add and Clear do
        ' not call Dersleri_Dagit part-way through.
        kontrol = False
        Ogrencileri_Doldur()
        kontrol = True
    End Sub
    Private Sub DataGridView5_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView5.SelectionChanged
        If (kontrol = True) Then
            Dersleri_Dagit()
        End If
    End Sub
    Public Function Dersleri_Dagit()
        Me.ExcelBekle.Visible = True
        Me.ExcelBekle.Refresh()
        Dim secim_ogrencino As String
        Dim secim_sinifi As String
        Dim dersadi As String
        Dim gun As String
        Dim saat As Integer
        Dim derslik As String
        Dim dersde As String
        Dim kisaad As String
        Dim grup As String
        Dim sinif As String
        Dim sira As Integer
        Dim secimlerdersay As String
        Dim dersprogramiders_say As Integer
        Dim programdaki_sinif As String
        Dim programdakigun As String
        Dim programdaki_son_sira As Integer
        'Secilen  degerler
        Try
            ' With no current row, sira falls back to the first student.
            sira = Me.DataGridView5.CurrentRow.Index
        Catch ex As Exception
            sira = 0
        End Try
        sinif = Me.DataGridView5.Rows(sira).Cells(0).Value
        secim_ogrencino = Me.DataGridView5.Rows(sira).Cells(1).Value
        Me.Label14.Text = secim_ogrencino
        Me.Label1.Text = sinif
        Me.Label5.Text = Me.DataGridView5.Rows(sira).Cells(2).Value
        'Secilen ogrencinin dersleri secimler tablsundan alinip secilen ogrencinin programina yaziliyor
        Me.DataGridView2.Rows.Clear()
        ' Loads into SecimlerDataGridView only the selections that match this student's class and
        ' number.
        Me.SecimlerTableAdapter.Ogrenci_Bul(Me.Veriler_belnodorDataSet.secimler, sinif, secim_ogrencino)
        If (Me.SecimlerDataGridView.Rows.Count > 0) Then
            For I = 0 To Me.SecimlerDataGridView.Rows.Count - 1
                programdaki_sinif = Me.SecimlerDataGridView.Rows(I).Cells(7).Value
                dersadi = Me.SecimlerDataGridView.Rows(I).Cells(6).Value
                secimlerdersay = Me.SecimlerDataGridView.Rows(I).Cells(9).Value
                kisaad = Kisa_Ad_Bul(dersadi)
                ' Fetches this course's placed timetable entries for the student, matched on the
                ' short name, the group and the count from the selection row.
                Me.Ders_programi_ogrenciTableAdapter.Ders_Bul_Ozel(Me.Veriler_belnodorDataSet.ders_programi_ogrenci, sinif, secim_ogrencino, kisaad, programdaki_sinif, secimlerdersay)
                ' Starts with every slot set to "-", which cakismabul treats as empty.
                For J = 0 To 5
                    cumle(J) = "-"
                Next
                If (Me.Ders_programi_ogrenciDataGridView.Rows.Count > 0) Then
                    For J = 0 To Me.Ders_programi_ogrenciDataGridView.Rows.Count - 1
                        programdakigun = Me.Ders_programi_ogrenciDataGridView.Rows(J).Cells(8).Value
                        programdaki_son_sira = Me.Ders_programi_ogrenciDataGridView.Rows(J).Cells(7).Value
                        ' The stored index is zero-based and is shown one-based. For example, a
                        ' stored 2 on "Sali" becomes "Sal(3)".
                        programdaki_son_sira = programdaki_son_sira + 1
                        programdakigun = gunkisaadi(programdakigun)
                        ' Only the first six entries fit in the slot columns; any further entries
                        ' are dropped.
                        If J < 6 Then
                            cumle(J) = programdakigun & "(" & programdaki_son_sira & ")"
                        End If
                    Next
                End If
                Me.DataGridView2.Rows.Add(False, dersadi, programdaki_sinif, secimlerdersay, cumle(0), cumle(1), cumle(2), cumle(3), cumle(4), cumle(5), Me.SecimlerDataGridView.Rows(I).Cells(0).Value)
            Next
        End If
        Me.Label15.Text = Me.DataGridView2.Rows.Count
        cakismabul()
        Return 1
    End Function
    ''' <summary>
    ''' Maps a full day name to a three-letter form. Any other input gives "", which would leave a
    ''' slot text like "(3)".
    ''' </summary>
    Public Function gunkisaadi(gun As String)
        Dim gunisim As String
        gunisim = ""
        If (gun = "Cumartesi") Then
            gunisim = "Cts"
        End If
        If (gun = "Pazar") Then
            gunisim = "Pzr"
        End If
        If (gun = "Pazartesi") Then
            gunisim = "Pts"
        End If
        If (gun = "Sali") Then
            gunisim = "Sal"
        End If
        If (gun = "Carsamba") Then
            gunisim = "Crs"
        End If
        If (gun = "Persembe") Then
            gunisim = "Prs"
        End If
        If (gun = "Cuma") Then
            gunisim = "Cum"
        End If
        Return gunisim
    End Function
    ''' <summary>
    ''' First paints all six slot cells of every row white. It then compares each slot of each row
    ''' with each slot of every later row; slots within the same row are never compared.
    ''' </summary>
    Public Function cakismabul()
        Dim kontrol_hucre1 As String
        Dim kontrol_hucre2 As String
        Dim sonrenk As Integer
        Dim d1 As Integer
        Dim d2 As Integer
        Dim i As Integer
        Dim k As Integer
        Dim sonuc As Boolean
        Dim sayi As Integer
        If (Me.DataGridView2.Rows.Count > 0) Then
            For i = 0 To Me.DataGridView2.Rows.Count - 1
                For d1 = 4 To 9
                    Me.DataGridView2.Rows(i).Cells(d1).Style.BackColor = renkler(10)
                Next
            Next
        End If
        sonuc = False
        sayi = 0
        If (Me.DataGridView2.Rows.Count > 1) Then
            sonrenk = 0
            For i = 0 To Me.DataGridView2.Rows.Count - 2
                For k = i + 1 To Me.DataGridView2.Rows.Count - 1
                    For d1 = 4 To 9
                        kontrol_hucre1 = Me.DataGridView2.Rows(i).Cells(d1).Value
                        If (kontrol_hucre1 <> "-") Then
                            For d2 = 4 To 9
                                kontrol_hucre2 = Me.DataGridView2.Rows(k).Cells(d2).Value
                                ' Two identical non-empty texts mean the same day and period. Both
                                ' cells get the next colour. For example, "Pts(2)" in row 0 cell 4
                                ' and in row 2 cell 6 are both painted red (renkler(0)), and sayi
                                ' becomes 1.
                                If ((kontrol_hucre2 <> "-") AndAlso (kontrol_hucre1 = kontrol_hucre2)) Then
                                    sonuc = True
                                    Me.DataGridView2.Rows(i).Cells(d1).Style.BackColor = renkler(sonrenk)
                                    Me.DataGridView2.Rows(k).Cells(d2).Style.BackColor = renkler(sonrenk)
                                    ' A cell that matches several others is repainted each time,
                                    ' so it keeps the colour of its last match. Each such pair
                                    ' adds one to sayi.
                                    sonrenk = sonrenk + 1
                                    sayi = sayi + 1
                                    ' Wraps the colour index after nine, so the white at index 10
                                    ' is never used as a highlight.
                                    If (sonrenk = 10) Then
                                        sonrenk = 0
                                    End If
                                End If
                            Next
                        End If
                    Next
                Next
            Next
        End If
        ' No colliding pair remains, so the student no longer belongs in the conflict list.
        If (sonuc = False) Then
            MsgBox("          Ogrencinizin Ders Cakismasi Giderilmistir. Bu Sebeple Dersi Cakisan Ogrenciler Listesinden Kaldirilacaktir.", MsgBoxStyle.OkOnly, "BILGILENDIRME")
            ogrenciyisil()
        Else
            Me.Label24.Text = sayi
            Me.ExcelBekle.Visible = False
        End If
        Return 1
    End Function
    Public Function ogrenciyisil()
        ' Uses the class and student number that Dersleri_Dagit placed in Label1 and Label14 as
        ' the key for the deletion.
        Me.CakisanlarTableAdapter.Ogrenci_Sil(Me.Label1.Text, Me.Label14.Text)
        kontrol = False
        Ogrencileri_Doldur()
        kontrol = True
        Return 1
    End Function
    Private Sub DataGridView2_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView2.SelectionChanged
        ' Keeps rows of the course grid from ever showing as selected; the check box in cell 0 is
        ' the only marker.
        Me.DataGridView2.ClearSelection()
    End Sub
    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick
        ' Toggles the check box of the current row when content in any column is clicked, not only
        ' the check box column.
        If (Me.DataGridView2.CurrentRow.Cells(0).Value = True) Then
            Me.DataGridView2.CurrentRow.Cells(0).Value = False
        Else
            Me.DataGridView2.CurrentRow.Cells(0).Value = True
        End If
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If (Me.DataGridView2.Rows.Count = 0) Then
            Exit Sub
        End If
        Dim isim As String
        Dim KISAADI As String
        Dim secildimi As Boolean
        Dim grup As String
        Dim son_yerlestirme_sirasi As Integer
        secildimi = False
        For I = 0 To Me.DataGridView2.Rows.Count - 1
            If (Me.DataGridView2.Rows(I).Cells(0).Value = True) Then
                secildimi = True
                Exit For
            End If
        Next
        If (secildimi = False) Then
            MsgBox("          Lutfen Once Ogrenciden Silmek Istediginiz Dersi Seciniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        ' The wait panel appears before the confirmation prompt, so a No answer has to hide it
        ' again.
        Me.ExcelBekle.Visible = True
        Me.ExcelBekle.Refresh()
        If (MsgBox("          Sectiginiz Ders(ler) Ogrenciden Silinecektir. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi")) = MsgBoxResult.No Then
            Me.ExcelBekle.Visible = False
            Exit Sub
        End If
        For I = 0 To Me.DataGridView2.Rows.Count - 1
            If (Me.DataGridView2.Rows(I).Cells(0).Value = True) Then
                ' Cell 2 holds the class and group that came from the selection row; it serves as
                ' the group key for every update below.
                grup = Me.DataGridView2.Rows(I).Cells(2).Value
                isim = Me.DataGridView2.Rows(I).Cells(1).Value
                KISAADI = Kisa_Ad_Bul(isim)
                son_yerlestirme_sirasi = -1
                ' Each of these three updates receives -1 as its first argument, together with the
                ' course name and group.
                Me.DerslerTableAdapter.Ogr_Sayisi_Guncelle(son_yerlestirme_sirasi, Me.Label5.Text, isim, grup)
                Me.OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(son_yerlestirme_sirasi, grup, isim)
                Me.SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(son_yerlestirme_sirasi, grup, isim)
                Me.SecimlerTableAdapter.Secim_Sil_Detayli(Me.Label1.Text, Me.Label14.Text, isim, grup)
                ' The timetable rows are keyed on the short name, whereas the selection rows use
                ' the long name.
                Me.Ders_programi_ogrenciTableAdapter.Ogrencinin_Dersini_Sil(Me.Label1.Text, Me.Label14.Text, KISAADI, grup)
            End If
        Next

        ' Rebuilds the course grid from the tables and checks again for collisions. If none
        ' remain, the student is removed from the list at this point.
        Dersleri_Dagit()
        Me.ExcelBekle.Visible = False
    End Sub
End Class
