''' <summary>
''' Lets the user give rooms to the lessons of an already built timetable, automatically or by hand,
''' and then passes the new room choices to the Derslik_Guncelle methods of two table adapters.
''' Timetable rows are copied from the data-bound Ders_programiDataGridView into the unbound PROGRAM
''' grid, which holds the working state: room in column 7, "yeni"/"eski" in column 8, day number in
''' column 9 and zero-based hour in column 10. Seven per-day grids list every room at each of 16
''' hours with a "bos"/"dolu" mark, and derslik_doldur must build them before derslik_ata or
''' Button2_Click can reserve slots. uygun_derslikleri_bul fills DataGridView1 with the rooms free
''' at the selected row's day and hour, and the musait flag keeps it from running while grids are
''' rebuilt. Button4_Click saves only rows marked "yeni" and then closes the form.
''' </summary>
Public Class Form27

    'BU FORMDAKI TUM LISTELER TEMIZLEME


    Public Function derslik_doldur()

        ' Clearing first makes every rebuild start from scratch, with every slot coming back as
        ' "bos", so any "dolu" marks from an earlier assignment are lost and Button2_Click has to
        ' mark the taken slots again after calling this.
        PAZARTESI.Rows.Clear()
        SALI.Rows.Clear()
        CARSAMBA.Rows.Clear()
        PERSEMBE.Rows.Clear()
        CUMA.Rows.Clear()
        CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear()

        ' The room list is reloaded from the database on each call, and the DersliklerDataGridView
        ' bound to it is what the loops below read, with the room name in cell 1.
        DersliklerTableAdapter.Fill(Veriler_belnodorDataSet.derslikler)

        Dim derslik As String

        ' With no rooms the day grids stay empty, so derslik_ata finds no slot and every lesson
        ' keeps no room.
        If DersliklerDataGridView.Rows.Count > 0 Then
            Dim i, j As Integer
            ' Hours 0 to 15 form the outer loop, so each day grid is ordered by hour and then by
            ' the room list's order. With 3 rooms a day grid gets 16 × 3 = 48 rows: hour 0 in rows
            ' 0–2, hour 1 in rows 3–5, and so on. derslik_ata's top-down scan therefore picks the
            ' first listed room that is free.
            For j = 0 To 15
                For i = 0 To DersliklerDataGridView.Rows.Count - 1
                    derslik = DersliklerDataGridView.Rows(i).Cells(1).Value
                    PAZARTESI.Rows.Add(derslik, j, "bos")
                    SALI.Rows.Add(derslik, j, "bos")
                    CARSAMBA.Rows.Add(derslik, j, "bos")
                    PERSEMBE.Rows.Add(derslik, j, "bos")
                    CUMA.Rows.Add(derslik, j, "bos")
                    CUMARTESI.Rows.Add(derslik, j, "bos")
                    PAZAR.Rows.Add(derslik, j, "bos")
                Next
            Next
        End If

        ' The return value carries no information, and every caller shown ignores it.
        Return 1
    End Function


    ''' <summary>
    ''' Copies every loaded timetable row into PROGRAM. The stored day number becomes a day name and
    ''' the zero-based hour a one-based hour for display, while the raw numbers stay in hidden
    ''' columns 9 and 10 for derslik_ata and Button4_Click.
    ''' </summary>
    Public Function program_doldur()
        PROGRAM.Rows.Clear()
        Dim satir As Integer
        Dim durum As String
        Dim gun, saat_adi, saat_gercek As Integer
        Dim gun_adi As String

        ' Rows are copied in the grid's order, which is day then hour because Form27_Shown sets
        ' the binding source's sort before filling. The later-hour sweep in derslik_ata depends on
        ' this order.
        For satir = 0 To Ders_programiDataGridView.Rows.Count - 1

            ' A room cell holding "-" or only blanks counts as unassigned, so the row starts as
            ' "yeni" and Button4_Click will save it. A row that already has a room starts as
            ' "eski" and is not written back unless a later action on this form marks it "yeni".
            If Ders_programiDataGridView.Rows(satir).Cells(9).Value = "-" Or Len(Trim(Ders_programiDataGridView.Rows(satir).Cells(9).Value)) = 0 Then
                durum = "yeni"
            Else
                durum = "eski"
            End If

            gun = Ders_programiDataGridView.Rows(satir).Cells(7).Value
            ' A day number outside 0–6 leaves the day name empty, but the number itself is still
            ' stored in column 9.
            gun_adi = ""
            If gun = 0 Then
                gun_adi = "Pazartesi"
            End If
            If gun = 1 Then
                gun_adi = "Sali"
            End If
            If gun = 2 Then
                gun_adi = "Carsamba"
            End If
            If gun = 3 Then
                gun_adi = "Persembe"
            End If
            If gun = 4 Then
                gun_adi = "Cuma"
            End If
            If gun = 5 Then
                gun_adi = "Cumartesi"
            End If
            If gun = 6 Then
                gun_adi = "Pazar"
            End If

            saat_gercek = Ders_programiDataGridView.Rows(satir).Cells(8).Value

            ' The stored hour is zero-based and the shown hour adds one, so stored 0 appears as 1
            ' and stored 7 as 8. uygun_derslikleri_bul compares these shown hours, while
            ' derslik_ata compares the stored ones.
            saat_adi = saat_gercek + 1

            PROGRAM.Rows.Add(Ders_programiDataGridView.Rows(satir).Cells(0).Value, Ders_programiDataGridView.Rows(satir).Cells(1).Value, Ders_programiDataGridView.Rows(satir).Cells(3).Value, Ders_programiDataGridView.Rows(satir).Cells(5).Value, Ders_programiDataGridView.Rows(satir).Cells(6).Value, gun_adi, saat_adi, Ders_programiDataGridView.Rows(satir).Cells(9).Value, durum, gun, saat_gercek)
        Next

        '                                             PRGKODU                                                     SINIF                                                             DERS                                                          OGRETMEN                                                          GRUP                                                              GUN                               SAAT                                           DERSLIK                                                                       DURUM                                         GUN_NO          SAAT_GERCEK

        Return 1
    End Function


    ''' <summary>
    ''' Gives the PROGRAM row at satir the first room that is still "bos" in its day's grid at its
    ''' stored hour and marks that slot "dolu". It then gives the same room to the same teacher's
    ''' later unassigned hours that day. The day grids must already be built and marked, as
    ''' Button2_Click does. If no room is free at that hour, or the day number is outside 0–6, the
    ''' row is left unchanged, and nothing is returned.
    ''' </summary>
    Public Function derslik_ata(ByVal satir As Integer)

        Dim derslik_olcak, saat_olcak As String
        Dim gun, gunsatir, saatsatir, biti As Integer
        Dim ogretmen As String
        Dim saat As Integer

        ' Columns 9 and 10 hold the raw day number and zero-based hour written by program_doldur,
        ' and column 3 is the value later rows are matched against in the sweep.
        gun = PROGRAM.Rows(satir).Cells(9).Value
        saat = PROGRAM.Rows(satir).Cells(10).Value
        ogretmen = PROGRAM.Rows(satir).Cells(3).Value

        ' The seven day blocks below differ only in the grid they use, so a change to one must be
        ' copied to the other six.
        If gun = 0 Then
            For gunsatir = 0 To PAZARTESI.Rows.Count - 1
                ' Scanning in grid order picks the first room in the room list that is free at
                ' this hour. With rooms A and B and A already "dolu" at hour 1, the row (A,1) is
                ' skipped and (B,1) is taken.
                If PAZARTESI.Rows(gunsatir).Cells(2).Value <> "dolu" And PAZARTESI.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = PAZARTESI.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    PAZARTESI.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    ' Only later rows are swept; since the list is sorted by day and hour, these
                    ' are the teacher's later hours that day. Each one still without a room gets
                    ' the same room if that room is free at its hour, and that slot is set "dolu".
                    ' The main loop then skips these rows and does not hand the slot to another
                    ' lesson; a row whose slot was taken keeps no room and gets its own there.
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        ' Processes pending window messages so the form keeps repainting while the
                        ' nested loops run.
                        Application.DoEvents()
                        ' A later row qualifies only if it is on the same day, has the same
                        ' column-3 value and has no room yet. Its hour comes from column 10, the
                        ' same zero-based value held in the day grid's cell 1.
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To PAZARTESI.Rows.Count - 1
                                If PAZARTESI.Rows(saatsatir).Cells(0).Value = derslik_olcak And PAZARTESI.Rows(saatsatir).Cells(1).Value = saat_olcak And PAZARTESI.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    PAZARTESI.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    ' Leaving the day-grid scan after the first free room means each call reserves
                    ' one slot for satir itself, besides any taken in the sweep.
                    Exit For
                End If
            Next
        End If

        ' Same steps as the Monday block, run against SALI.
        If gun = 1 Then
            For gunsatir = 0 To SALI.Rows.Count - 1
                If SALI.Rows(gunsatir).Cells(2).Value <> "dolu" And SALI.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = SALI.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    SALI.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        Application.DoEvents()
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To SALI.Rows.Count - 1
                                If SALI.Rows(saatsatir).Cells(0).Value = derslik_olcak And SALI.Rows(saatsatir).Cells(1).Value = saat_olcak And SALI.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    SALI.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    Exit For
                End If
            Next
        End If

        If gun = 2 Then
            For gunsatir = 0 To CARSAMBA.Rows.Count - 1
                If CARSAMBA.Rows(gunsatir).Cells(2).Value <> "dolu" And CARSAMBA.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = CARSAMBA.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    CARSAMBA.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        Application.DoEvents()
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To CARSAMBA.Rows.Count - 1
                                If CARSAMBA.Rows(saatsatir).Cells(0).Value = derslik_olcak And CARSAMBA.Rows(saatsatir).Cells(1).Value = saat_olcak And CARSAMBA.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    CARSAMBA.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    Exit For
                End If
            Next
        End If

        If gun = 3 Then
            For gunsatir = 0 To PERSEMBE.Rows.Count - 1
                If PERSEMBE.Rows(gunsatir).Cells(2).Value <> "dolu" And PERSEMBE.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = PERSEMBE.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    PERSEMBE.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        Application.DoEvents()
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To PERSEMBE.Rows.Count - 1
                                If PERSEMBE.Rows(saatsatir).Cells(0).Value = derslik_olcak And PERSEMBE.Rows(saatsatir).Cells(1).Value = saat_olcak And PERSEMBE.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    PERSEMBE.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    Exit For
                End If
            Next
        End If

        If gun = 4 Then
            For gunsatir = 0 To CUMA.Rows.Count - 1
                If CUMA.Rows(gunsatir).Cells(2).Value <> "dolu" And CUMA.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = CUMA.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    CUMA.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        Application.DoEvents()
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To CUMA.Rows.Count - 1
                                If CUMA.Rows(saatsatir).Cells(0).Value = derslik_olcak And CUMA.Rows(saatsatir).Cells(1).Value = saat_olcak And CUMA.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    CUMA.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    Exit For
                End If
            Next
        End If

        If gun = 5 Then
            For gunsatir = 0 To CUMARTESI.Rows.Count - 1
                If CUMARTESI.Rows(gunsatir).Cells(2).Value <> "dolu" And CUMARTESI.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = CUMARTESI.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    CUMARTESI.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        Application.DoEvents()
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To CUMARTESI.Rows.Count - 1
                                If CUMARTESI.Rows(saatsatir).Cells(0).Value = derslik_olcak And CUMARTESI.Rows(saatsatir).Cells(1).Value = saat_olcak And CUMARTESI.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    CUMARTESI.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    Exit For
                End If
            Next
        End If

        ' Day 6 is the last case, so a row with any other day number fails all seven tests and
        ' keeps no room.
        If gun = 6 Then
            For gunsatir = 0 To PAZAR.Rows.Count - 1
                If PAZAR.Rows(gunsatir).Cells(2).Value <> "dolu" And PAZAR.Rows(gunsatir).Cells(1).Value = saat Then
                    derslik_olcak = PAZAR.Rows(gunsatir).Cells(0).Value
                    PROGRAM.Rows(satir).Cells(7).Value = derslik_olcak
                    PAZAR.Rows(gunsatir).Cells(2).Value = "dolu"
                    If satir = PROGRAM.Rows.Count - 1 Then
                        Exit For
                    End If
                    For biti = satir + 1 To PROGRAM.Rows.Count - 1
                        Application.DoEvents()
                        If PROGRAM.Rows(biti).Cells(9).Value = gun And PROGRAM.Rows(biti).Cells(3).Value = ogretmen And (PROGRAM.Rows(biti).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(biti).Cells(7).Value)) = 0) Then
                            saat_olcak = PROGRAM.Rows(biti).Cells(10).Value
                            For saatsatir = 0 To PAZAR.Rows.Count - 1
                                If PAZAR.Rows(saatsatir).Cells(0).Value = derslik_olcak And PAZAR.Rows(saatsatir).Cells(1).Value = saat_olcak And PAZAR.Rows(saatsatir).Cells(2).Value <> "dolu" Then
                                    PROGRAM.Rows(biti).Cells(7).Value = derslik_olcak
                                    PAZAR.Rows(saatsatir).Cells(2).Value = "dolu"
                                End If
                            Next
                        End If
                    Next
                    Exit For
                End If
            Next
        End If

    End Function

    ''' <summary>
    ''' Loads the timetable, stops with a warning if it is empty, then builds the day grids and
    ''' PROGRAM with selection handling switched off until the end.
    ''' </summary>
    Private Sub Form27_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' The sort is set before Fill so the grid arrives ordered by day and then hour.
        ' program_doldur copies rows in that order, and derslik_ata's sweep assumes it.
        Ders_programiBindingSource.Sort = "gun, saat"
        Ders_programiTableAdapter.Fill(Veriler_belnodorDataSet.ders_programi)

        ' An empty timetable leaves nothing to give rooms to, so the form is closed at once and
        ' the rest of the load is skipped.
        If Ders_programiDataGridView.Rows.Count = 0 Then
            MsgBox("          Henuz Ogretmen Ders Programini Yapmamissiniz. Lutfen Once Ogretmen Ders Programini Yapiniz.", vbOKOnly, "UYARI")
            Me.Close()
            Exit Sub
        End If


        ' musait is False while PROGRAM is refilled, because adding and clearing rows can change
        ' the selection and would otherwise rebuild the free-room list over and over.
        musait = False
        ' Columns 0, 9 and 10 hold the program code, day number and zero-based hour. They are
        ' needed for saving and assignment but are hidden from the user.
        PROGRAM.Columns(0).Visible = False
        PROGRAM.Columns(9).Visible = False
        PROGRAM.Columns(10).Visible = False

        ' derslik_doldur also loads the room list that uygun_derslikleri_bul reads. At load no
        ' slot is marked "dolu", because Button2_Click marks the taken slots itself before
        ' assigning.
        derslik_doldur()
        program_doldur()


        If PROGRAM.Rows.Count > 0 Then
            Try
                ' Deselecting keeps any row from looking chosen at start. With no current row the
                ' call throws, and the catch runs the same final steps as below.
                PROGRAM.CurrentRow.Selected = False
            Catch ex As Exception
                musait = True
                RadioButton1.Checked = True
                RadioButton6.Checked = True
                ExcelBekle.Visible = False
            End Try
        End If

        ' Setting the flag last means the free-room list is built only on later selection changes.
        ' RadioButton1 and RadioButton6 make single-row assign and single-row clear the defaults.
        musait = True
        RadioButton1.Checked = True
        RadioButton6.Checked = True
        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' While False, PROGRAM_SelectionChanged does nothing. Form27_Shown, Button2_Click and
    ''' Button3_Click clear it first and set it True again on each way out after that.
    ''' </summary>
    Dim musait As Boolean
    ''' <summary>
    ''' Runs the automatic assignment: checks that no day needs more rooms than exist, asks for
    ''' confirmation, rebuilds and re-marks the day grids, then calls derslik_ata for each row still
    ''' without a room, in PROGRAM's day-and-hour order.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        musait = False
        If PROGRAM.CurrentRow IsNot Nothing Then
            PROGRAM.CurrentRow.Selected = False
        End If

        Dim derslik_sayisi As Integer
        ' The room count comes from the grid loaded by derslik_doldur, so it reflects the database
        ' as of the last rebuild.
        derslik_sayisi = DersliklerDataGridView.Rows.Count
        AnalizTableAdapter.Fill(Veriler_belnodorDataSet.analiz)

        Dim derslik_gerekli As Integer
        Dim j, i As Integer
        ' Cell 2 of each analiz row is compared with the room count. With 5 rooms, a row needing 6
        ' stops the whole run before anything is changed.
        If AnalizDataGridView.Rows.Count > 0 Then
            For j = 0 To AnalizDataGridView.Rows.Count - 1
                derslik_gerekli = AnalizDataGridView.Rows(j).Cells(2).Value
                If derslik_gerekli > derslik_sayisi Then
                    MsgBox("          Derslik Sayisindan Fazla Sekilde Ders Yazilmis Gun veya Gunler Tespit Edildi. Bu Sebeple Derslik Atamaniz Gerceklestirilemiyor. (Sistem Ders Programi Yaparken, Derslik Sayisini Gececek Sekilde Gun Olusmasini Engeller. Ancak Program Olusturulduktan Sonra Dersliklerinizden Bazilarini Sistemden Sildiyseniz, Derslik Atamasi Imkansiz Hale Gelir)", vbOKOnly, "UYARI")
                    musait = True
                    ExcelBekle.Visible = False
                    Exit Sub
                End If
            Next
        End If

        ' Answering No leaves PROGRAM and the day grids as they were.
        If MsgBox("          Listedeki Atamalar Temizlenerek Yeni Bir Otomatik Atama Baslatilacaktir. (Veritabaninizda Kayitli Atamalar Bu Durumdan Etkilenmezler) Devam Edip Otomatik Atamayi Baslatmak Istediginizden Emin Misiniz?", vbYesNo, "ONAY ALMA") = vbNo Then
            musait = True
            ExcelBekle.Visible = False
            Exit Sub
        End If


        ' Resets every slot to "bos", then marks "dolu" the slot of each row that already holds a
        ' room. Those rows are skipped below, and their rooms are not given again at their hours.
        derslik_doldur()
        ' The array is in Monday-to-Sunday order, so the day number in column 9 (0 to 6, as
        ' program_doldur maps it) picks its grid directly.
        Dim gun_tablolari() As DataGridView = {PAZARTESI, SALI, CARSAMBA, PERSEMBE, CUMA, CUMARTESI, PAZAR}
        For i = 0 To PROGRAM.Rows.Count - 1
            If Not (PROGRAM.Rows(i).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(i).Cells(7).Value)) = 0) Then
                Dim gun_tablosu As DataGridView = gun_tablolari(PROGRAM.Rows(i).Cells(9).Value)
                For j = 0 To gun_tablosu.Rows.Count - 1
                    ' The hour is matched against the raw zero-based hour in column 10, the same
                    ' value derslik_doldur wrote into cell 1.
                    If gun_tablosu.Rows(j).Cells(0).Value = PROGRAM.Rows(i).Cells(7).Value And gun_tablosu.Rows(j).Cells(1).Value = PROGRAM.Rows(i).Cells(10).Value Then
                        gun_tablosu.Rows(j).Cells(2).Value = "dolu"
                    End If
                Next
            End If
        Next

        ' Because upper rows reserve first, the room a lesson gets depends on its position. For
        ' the same day and hour, the upper row takes the first free room in the list.
        For i = 0 To PROGRAM.Rows.Count - 1
            If PROGRAM.Rows(i).Cells(7).Value = "-" Or Len(Trim(PROGRAM.Rows(i).Cells(7).Value)) = 0 Then
                derslik_ata(i)
            End If
        Next

        ' The free-room list is cleared rather than rebuilt, and it fills again on the next
        ' selection change. Nothing is saved yet; Button4_Click writes the rooms.
        musait = True
        DataGridView1.Rows.Clear()
        ExcelBekle.Visible = False
        MsgBox("          Derslik Atama Isleminiz Basariyla Sonuclandi.", vbOKOnly, "ISLEM BASARILI")


    End Sub

    ''' <summary>
    ''' Saves the room of every PROGRAM row marked "yeni", including rows cleared to "-", then
    ''' closes the form. Rows still marked "eski" are not written.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim derslik As String
        Dim gun, saat_olcak, i As Integer

        For i = 0 To PROGRAM.Rows.Count - 1
            If PROGRAM.Rows(i).Cells(8).Value = "yeni" Then

                ' Processes pending window messages so the wait panel stays painted during a long
                ' save.
                Application.DoEvents()

                ' The room may be "-" when the row was cleared or never assigned, and it is passed
                ' on as it is.
                derslik = PROGRAM.Rows(i).Cells(7).Value

                ' The first update is keyed by the hidden program code in column 0. The second is
                ' keyed by column 3 together with the day number and the zero-based hour.
                Ders_programiTableAdapter.Derslik_Guncelle(derslik, PROGRAM.Rows(i).Cells(0).Value)

                gun = PROGRAM.Rows(i).Cells(9).Value
                saat_olcak = PROGRAM.Rows(i).Cells(10).Value

                Ders_programi_ogrenciTableAdapter.Derslik_Guncelle(derslik, PROGRAM.Rows(i).Cells(3).Value, gun, saat_olcak)

            End If
        Next
        ExcelBekle.Visible = False
        MsgBox("          Derslik Bilgileriniz Basariyla Programlara Islenmistir.", vbOKOnly, "ISLEM BASARILI")
        ' The form closes once the save loop ends.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clears every room in PROGRAM only, marking each row "yeni" so that a later Button4_Click
    ''' would write "-" for all of them. The database is untouched until then.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If MsgBox("          Daha Once Yapilmis Tum Derslik Atamalariniz, Yeni Atamalar Yapabilmeniz Icin Sadece Listeden Silinecektir. (Veritabaninizdaki Kayitli Atamalara Dokunulmayacaktir). Devam Edip Silme Islemini Gerceklestirmek Istediginizden Emin Misiniz?", vbYesNo, "SILME ONAYI") = vbNo Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        musait = False

        PROGRAM.Columns(0).Visible = False
        PROGRAM.Columns(9).Visible = False
        PROGRAM.Columns(10).Visible = False

        ' Resets every day-grid slot to "bos", in line with the rooms being emptied below.
        derslik_doldur()

        If PROGRAM.Rows.Count > 0 Then
            Dim i As Integer
            For i = 0 To PROGRAM.Rows.Count - 1
                PROGRAM.Rows(i).Cells(7).Value = "-"
                PROGRAM.Rows(i).Cells(8).Value = "yeni"
            Next

            Try
                ' With no current row this throws and the catch runs the closing steps. The steps
                ' after End If run in either case.
                PROGRAM.CurrentRow.Selected = False
            Catch ex As Exception
                musait = True
                DataGridView1.Rows.Clear()
                ExcelBekle.Visible = False
                MsgBox("          Tum Derslik Atamalariniz Basariyla Silinmistir.", vbOKOnly, "ISLEM BASARILI")
            End Try

        End If

        musait = True
        DataGridView1.Rows.Clear()
        ExcelBekle.Visible = False
        MsgBox("          Tum Derslik Atamalariniz Basariyla Silinmistir.", vbOKOnly, "ISLEM BASARILI")

    End Sub


    ''' <summary>
    ''' Lists in DataGridView1 every room not already used by a PROGRAM row with the same day name
    ''' and shown hour as the current row, then selects the first. It starts from the full room list
    ''' and strikes one entry per matching row. The current row matches itself, so its own room is
    ''' left out as well.
    ''' </summary>
    Public Function uygun_derslikleri_bul()
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        DataGridView1.Rows.Clear()
        Dim olcak_ogretmen, ogretmen_bosluk, saat As String
        Dim i, j As Integer

        ' If PROGRAM has no current row this access throws, and the room list stays empty.
        Try
            olcak_ogretmen = PROGRAM.CurrentRow.Cells(5).Value
            saat = PROGRAM.CurrentRow.Cells(6).Value

        Catch ex As Exception
            ExcelBekle.Visible = False
            Exit Function
        End Try

        For i = 0 To DersliklerDataGridView.Rows.Count - 1
            DataGridView1.Rows.Add(DersliklerDataGridView.Rows(i).Cells(1).Value)
        Next

        For i = 0 To PROGRAM.Rows.Count - 1
            If PROGRAM.Rows(i).Cells(5).Value = olcak_ogretmen And PROGRAM.Rows(i).Cells(6).Value = saat Then
                ogretmen_bosluk = PROGRAM.Rows(i).Cells(7).Value
                If DataGridView1.Rows.Count > 0 Then
                    ' Counting down and leaving right after RemoveAt keeps the loop from reading
                    ' past the shortened list.
                    For j = DataGridView1.Rows.Count - 1 To 0 Step -1
                        If ogretmen_bosluk = DataGridView1.Rows(j).Cells(0).Value Then
                            DataGridView1.Rows.RemoveAt(j)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next

        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows(0).Selected = True
        End If
        ExcelBekle.Visible = False
    End Function

  
    ''' <summary>
    ''' Rebuilds the free-room list for the newly selected row unless musait is False during a bulk
    ''' update.
    ''' </summary>
    Private Sub PROGRAM_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PROGRAM.SelectionChanged

        If musait = True Then
            uygun_derslikleri_bul()
        End If
    End Sub

    ''' <summary>
    ''' Gives the room selected in DataGridView1 to the current PROGRAM row alone (RadioButton1), to
    ''' every row sharing its columns 1, 2, 3 and 5 (RadioButton2), or to every row sharing columns
    ''' 3 and 5 (RadioButton3). Each changed row is marked "yeni" for saving.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim secilen_derslik As String
        Dim i, j As Integer
        Dim sinif, secilen_ders As String
        Dim gun, saat As String
        Dim ders As String

        Try
            ' With no current room row there is nothing to assign, so the wait panel is hidden and
            ' nothing changes.
            secilen_derslik = DataGridView1.CurrentRow.Cells(0).Value
        Catch ex As Exception
            ExcelBekle.Visible = False
            Exit Sub
        End Try

        ' Cells are read by index. By program_doldur's column order, gun gets column 3 (teacher),
        ' saat column 4, ogretmen column 5 (day name) and gun_no column 6 (shown hour).
        sinif = PROGRAM.CurrentRow.Cells(1).Value
        secilen_ders = PROGRAM.CurrentRow.Cells(2).Value
        gun = PROGRAM.CurrentRow.Cells(3).Value
        saat = PROGRAM.CurrentRow.Cells(4).Value
        Dim ogretmen, gun_no As String
        ogretmen = PROGRAM.CurrentRow.Cells(5).Value
        gun_no = PROGRAM.CurrentRow.Cells(6).Value

        ' The single-row choice runs no clash check, because the list it picks from already leaves
        ' out the rooms used at that day and hour.
        If RadioButton1.Checked = True Then
            PROGRAM.CurrentRow.Cells(7).Value = secilen_derslik
            PROGRAM.CurrentRow.Cells(8).Value = "yeni"
        End If


        ' Each row of the group is checked before anything changes. If any row with the same day
        ' name and shown hour already holds the chosen room, a warning is shown and no row is
        ' changed. For example, group rows at hours 2 and 3 with the room taken at hour 3 refuse
        ' the whole request. A group row that already holds that room counts as a clash too.
        If RadioButton2.Checked = True Then
            For i = 0 To PROGRAM.Rows.Count - 1
                If sinif = PROGRAM.Rows(i).Cells(1).Value And secilen_ders = PROGRAM.Rows(i).Cells(2).Value And gun = PROGRAM.Rows(i).Cells(3).Value And ogretmen = PROGRAM.Rows(i).Cells(5).Value Then
                    ders = PROGRAM.Rows(i).Cells(6).Value
                    For j = 0 To PROGRAM.Rows.Count - 1
                        If ogretmen = PROGRAM.Rows(j).Cells(5).Value And ders = PROGRAM.Rows(j).Cells(6).Value And secilen_derslik = PROGRAM.Rows(j).Cells(7).Value Then
                            ExcelBekle.Visible = False
                            MsgBox("          " & secilen_derslik & " Adli Derslik, " & ogretmen & " Gunu " & ders & ". Saatte Doludur. Bu Sebeple Sectiginiz Ogretmenin " & ogretmen & " Gunku Tum " & sinif & ". Sinif " & secilen_ders & " Dersleri Icin " & secilen_derslik & " Adli Dersligi Atayamiyoruz.", vbOKOnly, "UYARI")
                            Exit Sub
                        End If
                    Next
                End If
            Next
            ' Only once the whole group has passed the check is the room written to all of its
            ' rows.
            For i = 0 To PROGRAM.Rows.Count - 1
                If sinif = PROGRAM.Rows(i).Cells(1).Value And secilen_ders = PROGRAM.Rows(i).Cells(2).Value And gun = PROGRAM.Rows(i).Cells(3).Value And ogretmen = PROGRAM.Rows(i).Cells(5).Value Then
                    PROGRAM.Rows(i).Cells(7).Value = secilen_derslik
                    PROGRAM.Rows(i).Cells(8).Value = "yeni"
                End If
            Next
        End If

        ' The same two-pass check and write, widened to every row with the same column-3 and
        ' column-5 values, whatever the class or lesson.
        If RadioButton3.Checked = True Then
            For i = 0 To PROGRAM.Rows.Count - 1
                If gun = PROGRAM.Rows(i).Cells(3).Value And ogretmen = PROGRAM.Rows(i).Cells(5).Value Then
                    ders = PROGRAM.Rows(i).Cells(6).Value
                    For j = 0 To PROGRAM.Rows.Count - 1
                        If ogretmen = PROGRAM.Rows(j).Cells(5).Value And ders = PROGRAM.Rows(j).Cells(6).Value And secilen_derslik = PROGRAM.Rows(j).Cells(7).Value Then
                            ExcelBekle.Visible = False
                            MsgBox("          " & secilen_derslik & " Adli Derslik, " & ogretmen & " Gunu " & ders & ". Saatte Doludur. Bu Sebeple Sectiginiz Ogretmenin " & ogretmen & " Gunku Tum Dersleri Icin " & secilen_derslik & " Adli Dersligi Atayamiyoruz.", vbOKOnly, "UYARI")
                            Exit Sub
                        End If
                    Next
                End If
            Next
            For i = 0 To PROGRAM.Rows.Count - 1
                If gun = PROGRAM.Rows(i).Cells(3).Value And ogretmen = PROGRAM.Rows(i).Cells(5).Value Then
                    PROGRAM.Rows(i).Cells(7).Value = secilen_derslik
                    PROGRAM.Rows(i).Cells(8).Value = "yeni"
                End If
            Next
        End If

        ' Rebuilds the free-room list so the room just given no longer shows for this row's hour.
        uygun_derslikleri_bul()
        ExcelBekle.Visible = False
        MsgBox("          Derslik Basariyla Atandi.", vbOKOnly, "ISLEM BASARILI")
    End Sub

    ''' <summary>
    ''' Clears rooms back to "-" for the current row (RadioButton6), its class-and-lesson group
    ''' (RadioButton5), or all rows sharing columns 3 and 5 (RadioButton4). Each row is marked
    ''' "yeni" so Button4_Click writes the cleared value. The day grids are not touched.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If DataGridView1.Rows.Count = 0 Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim secilen_derslik As String
        Dim i As Integer
        Dim sinif, secilen_ders As String
        Dim gun, saat As String


        Try
            secilen_derslik = DataGridView1.CurrentRow.Cells(0).Value
        Catch ex As Exception
            ExcelBekle.Visible = False
            Exit Sub
        End Try

        sinif = PROGRAM.CurrentRow.Cells(1).Value
        secilen_ders = PROGRAM.CurrentRow.Cells(2).Value
        gun = PROGRAM.CurrentRow.Cells(3).Value
        saat = PROGRAM.CurrentRow.Cells(4).Value
        Dim ogretmen, gun_no As String
        ogretmen = PROGRAM.CurrentRow.Cells(5).Value
        gun_no = PROGRAM.CurrentRow.Cells(6).Value


        If RadioButton6.Checked = True Then
            PROGRAM.CurrentRow.Cells(7).Value = "-"
            PROGRAM.CurrentRow.Cells(8).Value = "yeni"
        End If

        If RadioButton5.Checked = True Then


            For i = 0 To PROGRAM.Rows.Count - 1
                If sinif = PROGRAM.Rows(i).Cells(1).Value And secilen_ders = PROGRAM.Rows(i).Cells(2).Value And gun = PROGRAM.Rows(i).Cells(3).Value And ogretmen = PROGRAM.Rows(i).Cells(5).Value Then
                    PROGRAM.Rows(i).Cells(7).Value = "-"
                    PROGRAM.Rows(i).Cells(8).Value = "yeni"
                End If
            Next
        End If


        If RadioButton4.Checked = True Then

            For i = 0 To PROGRAM.Rows.Count - 1
                If gun = PROGRAM.Rows(i).Cells(3).Value And ogretmen = PROGRAM.Rows(i).Cells(5).Value Then
                    PROGRAM.Rows(i).Cells(7).Value = "-"
                    PROGRAM.Rows(i).Cells(8).Value = "yeni"
                End If
            Next
        End If
        ' Rebuilds the free-room list so a released room shows as free again for the current row's
        ' hour.
        uygun_derslikleri_bul()
        ExcelBekle.Visible = False
        MsgBox("          Derslik Atamasi Basariyla Silindi.", vbOKOnly, "ISLEM BASARILI")
    End Sub

    ''' <summary>
    ''' Opens a help video address with the system's default handler, and any failure to start it is
    ''' ignored.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click


        Dim Site As String = "https://www.help-videos.example/videolar/belnodor/13_Derslik_Atama.mp4"
        Try
            System.Diagnostics.Process.Start(Site)
        Catch ex As System.Exception
        End Try

    End Sub
End Class
