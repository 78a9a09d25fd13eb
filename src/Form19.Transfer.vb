' Moves students of one lesson from their current group into an alternative group whose timetable
' slots do not clash with theirs, then rewrites the shared student schedule and the group
' counters. transferdene walks the candidate groups in alternatifler against the students in
' grubusecenler. For each pair it asks Cakisma_Varmi_Optimizasyon, which checks every slot of the
' candidate group through Cakisma_Bul. The first clash-free pair is applied to
' ders_programi_ogrenci, Grup_Guncelle, grupnufuslari and opt_grupsayilari. These methods share
' form-level state: ders_programi with ders_programi_say, and ders_programi_ogrenci with its
' buffer ders_programi_ogrenci_tut and its count dpo_say. The two SortCompare handlers make those
' grids order numeric cells by value.
Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes at most one transfer per call, because both loops stop once one has happened, so the
    ''' row order of alternatifler and grubusecenler decides which pair is chosen. Returns True if a
    ''' transfer took place, otherwise False.
    ''' </summary>
    Public Function transferdene(ByVal ogretmen As String, ByVal dersadi As String, ByVal sinif As String, ByVal kisaadi As String, ByVal grup_eski As String)
        Dim alternatif_grupcode, saat, cakisma As String
        Dim varmi, transfer_etti As Boolean
        Dim gun As String
        Dim cakisma_varmi, i, ii, j, k, kk As Integer
        Dim sira As String
        Dim ogrenciadi, ogrenciadi_code, grupcode As String
        Dim toplam_ogr As String
        transfer_etti = False
        For i = 0 To alternatifler.Rows.Count - 1
            alternatif_grupcode = alternatifler.Rows(i).Cells(0).Value
            For ii = 0 To grubusecenler.Rows.Count - 1
                ogrenciadi_code = grubusecenler.Rows(ii).Cells(0).Value
                ogrenciadi = grubusecenler.Rows(ii).Cells(1).Value
                grupcode = grubusecenler.Rows(ii).Cells(2).Value
                toplam_ogr = grubusecenler.Rows(ii).Cells(3).Value
                ' Pumps the message queue inside the nested loops so the form keeps repainting.
                ' Other event handlers may run here too.
                Application.DoEvents()
                varmi = Cakisma_Varmi_Optimizasyon(alternatif_grupcode, ogrenciadi, ogrenciadi_code, sinif, ogretmen, kisaadi)
                If varmi = False Then
                    ' Compacts the schedule. Rows not belonging to this student's lesson are
                    ' copied into the buffer, and rows matching on all of class, student code,
                    ' name, kisaadi and teacher are only counted. For example, dpo_say 10 with 3
                    ' matching rows copies 7 rows and leaves dpo_say at 7.
                    j = 0 : cakisma_varmi = 0
                    For k = 0 To dpo_say - 1
                        If ders_programi_ogrenci(k, 1) <> sinif Or _
                        ders_programi_ogrenci(k, 2) <> ogrenciadi_code Or _
                        ders_programi_ogrenci(k, 3) <> ogrenciadi Or _
                        ders_programi_ogrenci(k, 4) <> kisaadi Or _
                        ders_programi_ogrenci(k, 5) <> ogretmen Then
                            For kk = 0 To 13
                                ders_programi_ogrenci_tut(j, kk) = ders_programi_ogrenci(k, kk)
                            Next kk
                            j = j + 1
                        Else
                            cakisma_varmi = cakisma_varmi + 1
                        End If
                    Next k
                    dpo_say = dpo_say - cakisma_varmi

                    ' Copies the kept rows back, so rows 0 to dpo_say-1 are contiguous again. Rows
                    ' past that index keep old data but lie outside the count.
                    For k = 0 To dpo_say - 1
                        For kk = 0 To 13
                            ders_programi_ogrenci(k, kk) = ders_programi_ogrenci_tut(k, kk)
                        Next kk
                    Next k

                    ' Appends one schedule row for each slot of the alternative group, meaning
                    ' each ders_programi row that matches the group code, class, teacher and
                    ' kisaadi. Day, hour and column 9 are taken from that slot.
                    For j = 0 To ders_programi_say - 1
                        If alternatif_grupcode = ders_programi(j, 6) And sinif = ders_programi(j, 1) _
                            And ogretmen = ders_programi(j, 5) And kisaadi = ders_programi(j, 3) Then
                            gun = ders_programi(j, 7)
                            saat = ders_programi(j, 8)
                            cakisma = ders_programi(j, 9)
                            ' Joins the date and time parts without separators and appends the
                            ' slot index j, so rows built within the same millisecond still
                            ' differ.
                            sira = DateTime.Now.Year & DateTime.Now.Month & DateTime.Now.Day & DateTime.Now.Hour & DateTime.Now.Minute & DateTime.Now.Second & DateTime.Now.Millisecond & j
                            ' Writes at index dpo_say, so the arrays must have room past the
                            ' current count; nothing here checks capacity.
                            ders_programi_ogrenci(dpo_say, 0) = sira
                            ders_programi_ogrenci(dpo_say, 1) = sinif
                            ders_programi_ogrenci(dpo_say, 2) = ogrenciadi_code
                            ders_programi_ogrenci(dpo_say, 3) = ogrenciadi
                            ders_programi_ogrenci(dpo_say, 4) = kisaadi
                            ders_programi_ogrenci(dpo_say, 5) = ogretmen
                            ders_programi_ogrenci(dpo_say, 6) = gun
                            ders_programi_ogrenci(dpo_say, 7) = saat
                            ' gun is a string here and is converted to an index into gunler, so
                            ' it must be a number within gunler's bounds.
                            ders_programi_ogrenci(dpo_say, 8) = gunler(gun)
                            ders_programi_ogrenci(dpo_say, 9) = ""
                            ders_programi_ogrenci(dpo_say, 10) = cakisma
                            ders_programi_ogrenci(dpo_say, 11) = alternatif_grupcode
                            ders_programi_ogrenci(dpo_say, 12) = "EVET"
                            ders_programi_ogrenci(dpo_say, 13) = toplam_ogr
                            dpo_say = dpo_say + 1
                            ' Called once for each appended slot, not once per transfer.
                            Grup_Guncelle(alternatif_grupcode, grupcode)
                        End If
                    Next j
                    ' Set even when no ders_programi slot matched. In that case the student's old
                    ' rows are removed and none are added.
                    transfer_etti = True
                    ' Each row is tested against both the old and the new group. The old group
                    ' loses one member and the alternative gains one; if the two codes are equal,
                    ' the count is unchanged.
                    For k = 0 To grupnufuslari.Rows.Count - 1
                        If grupnufuslari.Rows(k).Cells(0).Value = grup_eski Then
                            j = grupnufuslari.Rows(k).Cells(1).Value
                            j = j - 1
                            grupnufuslari.Rows(k).Cells(1).Value = j
                        End If

                        If grupnufuslari.Rows(k).Cells(0).Value = alternatif_grupcode Then
                            j = grupnufuslari.Rows(k).Cells(1).Value
                            j = j + 1
                            grupnufuslari.Rows(k).Cells(1).Value = j
                        End If
                    Next k

                    ' The same move applied to the per class, teacher and lesson counts in column
                    ' 4. Here rows are matched on dersadi, whereas the schedule arrays use
                    ' kisaadi.
                    For k = 0 To opt_grupsayilari.Rows.Count - 1
                        If opt_grupsayilari.Rows(k).Cells(0).Value = sinif And _
                        opt_grupsayilari.Rows(k).Cells(1).Value = ogretmen And _
                        opt_grupsayilari.Rows(k).Cells(2).Value = dersadi And _
                        opt_grupsayilari.Rows(k).Cells(3).Value = grup_eski Then
                            j = opt_grupsayilari.Rows(k).Cells(4).Value
                            j = j - 1
                            opt_grupsayilari.Rows(k).Cells(4).Value = j
                        End If

                        If opt_grupsayilari.Rows(k).Cells(0).Value = sinif And _
                        opt_grupsayilari.Rows(k).Cells(1).Value = ogretmen And _
                        opt_grupsayilari.Rows(k).Cells(2).Value = dersadi And _
                        opt_grupsayilari.Rows(k).Cells(3).Value = alternatif_grupcode Then
                            j = opt_grupsayilari.Rows(k).Cells(4).Value
                            j = j + 1
                            opt_grupsayilari.Rows(k).Cells(4).Value = j
                        End If
                    Next k
                    ' Leaves the student loop; the check below then leaves the alternatives loop.
                    Exit For
                End If
            Next ii
            If transfer_etti Then Exit For
        Next i
        Return transfer_etti
    End Function
    ''' <summary>
    ''' Returns True at the first slot of group grup_adi where Cakisma_Bul reports a clash for the
    ''' student. Returns False if no slot clashes or no slot matches. gun and saat are Integer, so
    ''' columns 7 and 8 of ders_programi must convert to numbers.
    ''' </summary>
    Public Function Cakisma_Varmi_Optimizasyon(ByVal grup_adi As String, ByVal ogr_adi As String, ByVal ogr_no As String, ByVal sinif As String, ByVal ogretmen As String, ByVal kisaadi As String) As Boolean
        Dim sonuc As Boolean = False
        Dim i As Integer
        Dim gun, saat As Integer
        For i = 0 To ders_programi_say - 1
            If grup_adi = ders_programi(i, 6) And sinif = ders_programi(i, 1) _
            And ogretmen = ders_programi(i, 5) And kisaadi = ders_programi(i, 3) Then
                gun = ders_programi(i, 7)
                saat = ders_programi(i, 8)
                If Cakisma_Bul(ogr_adi, ogr_no, gun, saat) = True Then
                    sonuc = True
                    Exit For
                End If
            End If
        Next i
        Return sonuc
    End Function

    ''' <summary>
    ''' Compares by value only when the first cell is numeric, so 9 against 10 gives -1 and 9 sorts
    ''' before 10, unlike string order. If the second value cannot convert, CDec throws and the
    ''' exception is swallowed. Handled then stays False, and the grid falls back to its default
    ''' comparison.
    ''' </summary>
    Private Sub grupnufuslari_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles grupnufuslari.SortCompare
        If IsNumeric(e.CellValue1) Then
            Try
                Dim cell1Decimal As Decimal = CDec(e.CellValue1)
                Dim cell2Decimal As Decimal = CDec(e.CellValue2)
                If cell1Decimal = cell2Decimal Then
                    e.SortResult = 0
                ElseIf cell2Decimal > cell1Decimal Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same numeric ordering as the grupnufuslari handler, applied to the alternatives grid.
    ''' </summary>
    Private Sub alternatifler_SortCompare(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewSortCompareEventArgs) Handles alternatifler.SortCompare
        If IsNumeric(e.CellValue1) Then
            Try
                Dim cell1Decimal As Decimal = CDec(e.CellValue1)
                Dim cell2Decimal As Decimal = CDec(e.CellValue2)
                If cell1Decimal = cell2Decimal Then
                    e.SortResult = 0
                ElseIf cell2Decimal > cell1Decimal Then
                    e.SortResult = -1
                Else
                    e.SortResult = 1
                End If
                e.Handled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

End Class
