' Moves a student from one course group to another by drag and drop. The dragged student is a row
' of DataGridView2, whose index arrives as the drag data. It is dropped on a group row in
' DataGridView3, and the row current in DataGridView1 is taken as the source group. The drop
' handler refuses a drop onto the same group and asks Cakisma_Varmi whether the target's timetable
' slots clash for the student. That function also fills the shared Hedef_Gun, Hedef_Saat and
' Hedef_Derslik arrays and sets Hedef_Miktar, which the handler later uses to write the new
' timetable rows. After the database calls, the visible counts in both group grids are adjusted
' and the student row is removed.
Imports System.Drawing.Color
Partial Public Class Form28
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView3_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DataGridView3.DragDrop

        ' Nothing happens unless surukleme is set; every path past this test clears it again, in
        ' the early exits or at the end, so a drop with no drag in progress is ignored.
        If surukleme Then
            ' ExcelBekle is shown and refreshed at once so it paints before the database work
            ' below ties up the UI thread.
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()


            Dim Sayi As Integer
            ' The index read here is used for every student value read below and for the
            ' DataGridView2 row removed at the end.
            Sayi = Convert.ToInt32(e.Data.GetData(Type.GetType("System.Int32")))

            ' DragEventArgs gives screen coordinates, so they are converted to DataGridView3
            ' client coordinates before hit testing.
            Dim clientPoint As Point = DataGridView3.PointToClient(New Point(e.X, e.Y))
            Dim hittest As DataGridView.HitTestInfo = DataGridView3.HitTest(clientPoint.X, clientPoint.Y)

            ' Drops on headers or empty space skip the whole move and fall through to the reset at
            ' the end of the handler.
            If hittest.Type = DataGridViewHitTestType.Cell Then


                Dim rowIndex As Integer =
                    hittest.RowIndex 'If the DragDrop does not occur on a cell then ignore the drop action.
                Dim Kaynak_Ders_Kodu, Hedef_Ders_Kodu, Kaynak_Ogretmen, Ogrenci_No, Kaynak_Ders, Ogrenci_Adi, Grup_Aktarilacak As String
                Dim Hedef_Sinif, Hedef_Ogretmen, Hedef_Ders, Hedef_Kisa_Adi, Kaynak_Kisa_Adi, Kaynak_Grup, Ogrenci_Sinif As String
                Dim Secim_Kodu, Program_Kodu As String
                Dim Ogrenci_Ders_Sayisi As Integer
                Dim Sayac As Integer
                Dim satir As Integer

                ' The date and time parts are zero-padded. Program_Kodu is the same stamp plus
                ' "o", so the selection code and the timetable code always differ.
                Secim_Kodu = Format(Now, "yyyyMMddHHmmssfff")
                Program_Kodu = Format(Now, "yyyyMMddHHmmssfff") & "o"

                ' DataGridView3 columns: 0 class, 1 teacher, 2 course, 3 group, 4 student count,
                ' 5 short name, 6 course code.
                Hedef_Sinif = DataGridView3.Rows(rowIndex).Cells(0).Value
                Hedef_Ogretmen = DataGridView3.Rows(rowIndex).Cells(1).Value
                Hedef_Ders = DataGridView3.Rows(rowIndex).Cells(2).Value
                Hedef_Kisa_Adi = DataGridView3.Rows(rowIndex).Cells(5).Value
                Grup_Aktarilacak = DataGridView3.Rows(rowIndex).Cells(3).Value
                Ogrenci_Adi = DataGridView2.Rows(Sayi).Cells(1).Value
                Ogrenci_No = DataGridView2.Rows(Sayi).Cells(0).Value
                Ogrenci_Sinif = DataGridView2.Rows(Sayi).Cells(2).Value
                Ogrenci_Ders_Sayisi = DataGridView2.Rows(Sayi).Cells(3).Value
                Hedef_Ders_Kodu = DataGridView3.Rows(rowIndex).Cells(6).Value
                ' The source comes from whatever row is current in DataGridView1, not from the
                ' drag data, so that selection must still point at the student's present group
                ' when the drop happens.
                Kaynak_Ders_Kodu = DataGridView1.CurrentRow.Cells(6).Value
                Kaynak_Ogretmen = DataGridView1.CurrentRow.Cells(1).Value
                Kaynak_Ders = DataGridView1.CurrentRow.Cells(2).Value
                Kaynak_Kisa_Adi = DataGridView1.CurrentRow.Cells(5).Value
                Kaynak_Grup = DataGridView1.CurrentRow.Cells(3).Value

                ' A drop counts as the same group only when class, teacher, course and group all
                ' match; a target that differs in any one of them goes ahead as a move.
                If Hedef_Sinif = DataGridView1.CurrentRow.Cells(0).Value And Hedef_Ogretmen = DataGridView1.CurrentRow.Cells(1).Value And Hedef_Ders = DataGridView1.CurrentRow.Cells(2).Value And Grup_Aktarilacak = DataGridView1.CurrentRow.Cells(3).Value Then
                    Sayi = -1
                    surukleme = False
                    ExcelBekle.Visible = False
                    MsgBox("          Ogrenciniz Zaten, " & Hedef_Ogretmen & " Adli Ogretmenin " & Hedef_Ders & " Adli Dersinin " & Grup_Aktarilacak & " Grubunda Kayitlidir.", MsgBoxStyle.OkOnly, "UYARI")
                    Exit Sub
                End If
                ' Loads the target's timetable by class, teacher and short name;
                ' Ders_programiDataGridView is read right after this fill.
                Ders_programiTableAdapter.Program_Bul(Veriler_belnodorDataSet.ders_programi, Hedef_Sinif, Hedef_Ogretmen, Hedef_Kisa_Adi)


                Dim cakisma As Boolean
                cakisma = False
                ' Reset here so that, when the timetable grid is empty and Cakisma_Varmi is not
                ' called, the insert loop below runs from 0 to -1 and writes no timetable rows.
                Hedef_Miktar = -1
                If Ders_programiDataGridView.Rows.Count > 0 Then
                    ' Besides testing for clashes, this call fills the day, hour and room arrays
                    ' and sets Hedef_Miktar, which the insert loop further down relies on, so it
                    ' must run before that loop.
                    cakisma = Cakisma_Varmi(Grup_Aktarilacak, Ogrenci_Adi, Ogrenci_No)
                End If

                If cakisma Then
                    Sayi = -1
                    surukleme = False
                    ExcelBekle.Visible = False
                    MsgBox("          Ogrencinizi Tasimaniz Durumunda Baska Dersleri Ile Cakisma Yasanacaktir. Bu Sebeple Tasima Islemi Yapilamiyor.", MsgBoxStyle.OkOnly, "UYARI")
                    Exit Sub


                End If

                ' Sayac, -1 here, goes to the three source-side count calls, and +1 goes to the
                ' matching target-side calls further down, so each pair mirrors the other.
                Sayac = -1

                DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(Sayac, Kaynak_Ders_Kodu)
                OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(Sayac, Kaynak_Ogretmen, Kaynak_Ders)
                SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(Sayac, Kaynak_Ogretmen, Kaynak_Ders)

                ' These source calls take student number, name, course or short name, and teacher,
                ' but no group argument.
                SecimlerTableAdapter.Secim_Sil_Detayli(Ogrenci_No, Ogrenci_Adi, Kaynak_Ders, Kaynak_Ogretmen)
                Ders_programi_ogrenciTableAdapter.Ogrencinin_Dersini_Sil(Ogrenci_No, Ogrenci_Adi, Kaynak_Kisa_Adi, Kaynak_Ogretmen)


                Sayac = 1

                DerslerTableAdapter.Ogr_Say_Guncelle_Koda_Gore(Sayac, Hedef_Ders_Kodu)
                OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(Sayac, Hedef_Ogretmen, Hedef_Ders)
                SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(Sayac, Hedef_Ogretmen, Hedef_Ders)

                ' Sayac is reused here. It takes cell 3 of the first teacher row found for the
                ' target teacher and course, or 1 when none is found, and is stored with the new
                ' selection.
                OgretmenlerTableAdapter.Ogretmen_Bul(Veriler_belnodorDataSet.ogretmenler, Hedef_Ogretmen, Hedef_Ders)
                If OgretmenlerDataGridView.Rows.Count > 0 Then
                    Sayac = OgretmenlerDataGridView.Rows(0).Cells(3).Value
                Else
                    Sayac = 1
                End If

                ' The class is read again from DataGridView2 cell 2, the same cell as
                ' Ogrenci_Sinif.
                SecimlerTableAdapter.Insert(Secim_Kodu, Hedef_Sinif, DataGridView2.Rows(Sayi).Cells(2).Value, Ogrenci_No, Ogrenci_Adi, Ogrenci_Ders_Sayisi, Hedef_Ders, Hedef_Ogretmen, Sayac, Grup_Aktarilacak)

                ' Writes one timetable row per slot collected by Cakisma_Varmi, all sharing
                ' Program_Kodu; for example, Hedef_Miktar = 2 writes three rows, for j = 0, 1 and
                ' 2. Gun_Adlari is indexed by the stored day value.
                For j As Integer = 0 To Hedef_Miktar
                    Ders_programi_ogrenciTableAdapter.Insert(Program_Kodu, Hedef_Sinif, Ogrenci_No, Ogrenci_Adi, Hedef_Kisa_Adi, Hedef_Ogretmen, Hedef_Gun(j), Hedef_Saat(j), Gun_Adlari(Hedef_Gun(j)), "", Hedef_Derslik(j), Grup_Aktarilacak, "EVET", Ogrenci_Sinif)

                Next
                ' Updates the visible counts without reloading. The source group (Kaynak_Ders_Kodu,
                ' Kaynak_Grup) goes down by one and the target (Hedef_Ders_Kodu, Grup_Aktarilacak) goes
                ' up by one. Cells 0 to 4 turn kirmizi below ten and reset otherwise. For example, 10
                ' becomes 9 and turns red, while 9 becomes 10 and is cleared.
                For satir = 0 To DataGridView1.Rows.Count - 1
                    ' Both the source test and the target test run on every row, and Sayac is
                    ' reused to hold each row's count from cell 4.
                    If Kaynak_Ders_Kodu = DataGridView1.Rows(satir).Cells(6).Value And Kaynak_Grup = DataGridView1.Rows(satir).Cells(3).Value Then
                        Sayac = DataGridView1.Rows(satir).Cells(4).Value
                        Sayac = Sayac - 1
                        DataGridView1.Rows(satir).Cells(4).Value = Sayac
                        If Sayac < 10 Then
                            DataGridView1.Rows(satir).Cells(0).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(1).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(2).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(3).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(4).Style.BackColor = kirmizi

                        Else
                            DataGridView1.Rows(satir).Cells(0).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(1).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(2).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(3).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(4).Style.BackColor = System.Drawing.Color.Empty
                        End If

                    End If
                    If Hedef_Ders_Kodu = DataGridView1.Rows(satir).Cells(6).Value And Grup_Aktarilacak = DataGridView1.Rows(satir).Cells(3).Value Then
                        Sayac = DataGridView1.Rows(satir).Cells(4).Value
                        Sayac = Sayac + 1
                        DataGridView1.Rows(satir).Cells(4).Value = Sayac
                        If Sayac < 10 Then
                            DataGridView1.Rows(satir).Cells(0).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(1).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(2).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(3).Style.BackColor = kirmizi
                            DataGridView1.Rows(satir).Cells(4).Style.BackColor = kirmizi
                        Else
                            DataGridView1.Rows(satir).Cells(0).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(1).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(2).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(3).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView1.Rows(satir).Cells(4).Style.BackColor = System.Drawing.Color.Empty
                        End If
                    End If
                Next
                ' The same adjustment is applied to DataGridView3, so both group grids show
                ' matching counts.
                For satir = 0 To DataGridView3.Rows.Count - 1
                    If Kaynak_Ders_Kodu = DataGridView3.Rows(satir).Cells(6).Value And Kaynak_Grup = DataGridView3.Rows(satir).Cells(3).Value Then
                        Sayac = DataGridView3.Rows(satir).Cells(4).Value
                        Sayac = Sayac - 1
                        DataGridView3.Rows(satir).Cells(4).Value = Sayac
                        If Sayac < 10 Then
                            DataGridView3.Rows(satir).Cells(0).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(1).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(2).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(3).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(4).Style.BackColor = kirmizi

                        Else
                            DataGridView3.Rows(satir).Cells(0).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(1).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(2).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(3).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(4).Style.BackColor = System.Drawing.Color.Empty
                        End If

                    End If
                    If Hedef_Ders_Kodu = DataGridView3.Rows(satir).Cells(6).Value And Grup_Aktarilacak = DataGridView3.Rows(satir).Cells(3).Value Then
                        Sayac = DataGridView3.Rows(satir).Cells(4).Value
                        Sayac = Sayac + 1
                        DataGridView3.Rows(satir).Cells(4).Value = Sayac
                        If Sayac < 10 Then
                            DataGridView3.Rows(satir).Cells(0).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(1).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(2).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(3).Style.BackColor = kirmizi
                            DataGridView3.Rows(satir).Cells(4).Style.BackColor = kirmizi
                        Else
                            DataGridView3.Rows(satir).Cells(0).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(1).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(2).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(3).Style.BackColor = System.Drawing.Color.Empty
                            DataGridView3.Rows(satir).Cells(4).Style.BackColor = System.Drawing.Color.Empty
                        End If

                    End If
                Next
                ' Removed last because the selection insert above still reads
                ' DataGridView2.Rows(Sayi); removing it earlier would shift the indexes and read
                ' the wrong student.
                DataGridView2.Rows.RemoveAt(Sayi)


            End If
            ' Reached both after a completed move and after a drop outside a cell; clears the drag
            ' flag and hides ExcelBekle.
            Sayi = -1
            surukleme = False
            ExcelBekle.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Walks the timetable rows whose cell 6 equals the group, appending each row's day, hour and
    ''' room to the shared arrays at Hedef_Miktar, and asks Cakisma_Say whether the student already
    ''' has something at that day and hour. The first positive count returns True and stops the
    ''' loop, leaving the arrays only partly filled. When no row matches, Hedef_Miktar stays -1.
    ''' </summary>
    Function Cakisma_Varmi(ByVal grup_adi As String, ByVal ogr_adi As String, ByVal ogr_no As String) As Boolean
        Cakisma_Varmi = False
        Hedef_Miktar = -1
        For i As Integer = 0 To Ders_programiDataGridView.Rows.Count - 1
            If grup_adi = Ders_programiDataGridView.Rows(i).Cells(6).Value Then
                Hedef_Miktar = Hedef_Miktar + 1
                Hedef_Gun(Hedef_Miktar) = Ders_programiDataGridView.Rows(i).Cells(7).Value
                Hedef_Saat(Hedef_Miktar) = Ders_programiDataGridView.Rows(i).Cells(8).Value
                Hedef_Derslik(Hedef_Miktar) = Ders_programiDataGridView.Rows(i).Cells(9).Value
                If Ders_programi_ogrenciTableAdapter.Cakisma_Say(ogr_adi, ogr_no, Hedef_Gun(Hedef_Miktar), Hedef_Saat(Hedef_Miktar)) > 0 Then
                    Cakisma_Varmi = True
                    Exit For
                End If
            End If
        Next


    End Function

    ''' <summary>
    ''' Hands a fixed web address to the shell; any failure, such as no handler for it, is
    ''' swallowed, so the click then does nothing.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim url As String
        url = "https://www.evrivex.example/videolar/belnodor/12_Grup_Optimizasyonu.mp4"
        Try
            System.Diagnostics.Process.Start(url)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens Form32 through its default instance as a modal dialog, so this handler waits until
        ' it closes.
        Form32.ShowDialog()
    End Sub
End Class
