' Turns the saved weekly lesson program into an Excel workbook with one printable timetable page
' section per teacher, driving Excel through late-bound COM. It first builds a 10-row by 17-column
' template grid far to the right of the sheet (columns AY to BO), holding the hour headers, the
' weekday and weekend period times, and the day names. It then walks the program rows in teacher,
' day, hour order, opening a new block each time the teacher changes. Each block gets a pasted
' copy of the template, has its lesson cells filled, and is closed with a lesson count and
' signature lines. Unused overflow columns and the template are removed before Excel is shown.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Everything depends on the rows arriving grouped by teacher, so a teacher whose rows are not
    ''' consecutive would get two separate blocks.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        ' Chr(13) breaks the label into three lines, and the percentage starts at 0 here before
        ' the loop updates it.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% 0"
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The sort is set before Fill so that each teacher's lessons come out in one consecutive
        ' run, ordered by day and then hour.
        Ders_programiBindingSource.Sort = "ogretmen, gun, saat"
        Ders_programiTableAdapter.Fill(Veriler_belnodorDataSet.ders_programi)

        ' An empty program stops here, before any Excel instance is started.
        If Ders_programiDataGridView.Rows.Count = 0 Then

            MsgBox("          Henuz Olusturulmus Bir Ogretmen Ders Programi Bulunamadi.", , "UYARI")
            ExcelBekle.Visible = False
            Exit Sub

        End If

        Dim satir1, satir2, satir3, satir4, satir5, ders, gk_saat_metin As String
        Dim gk_saat, ana_saat As Integer

        Dim ex_sat, ex_sat1, ex_sat2, gk_sutun As Integer
        Dim yeniayA As Boolean = False
        Dim pazartesierteleniyor As Boolean = False
        Dim salierteleniyor As Boolean = False
        Dim carsambaerteleniyor As Boolean = False
        Dim dongu_saat_siniri() As Integer

        Const ilk_satir = 1

        ex_sat = ilk_satir

        ReDim dongu_saat_siniri(9999)

        Dim son_gun As Integer
        Dim tablo_satir As Integer

        Dim i_ay As Integer
        Dim oexcel As Object
        Dim classeleman As Object
        Dim oSheet As Object
        ' Every Excel call below is late bound through Object, so member names are resolved only
        ' at run time and a misspelt one fails only when that line runs.
        oexcel = CreateObject("Excel.Application")
        classeleman = oexcel.Workbooks.Add
        oSheet = classeleman.Worksheets(1)

        ' sayfa ayarlari
        oSheet.PageSetup.TopMargin = 5
        oSheet.PageSetup.BottomMargin = 5
        oSheet.PageSetup.LeftMargin = 10
        oSheet.PageSetup.RightMargin = 10
        ' With an orientation value of 1 the page prints in portrait.
        oSheet.PageSetup.Orientation = 1


        ' excel sutun genisliklerinin duzenlenmesi
        oexcel.Columns("A").columnwidth = 9
        ' Column A holds the day names and is wider, while B to Q hold one lesson period each.
        oexcel.Columns("B").columnwidth = 6
        oexcel.Columns("C").columnwidth = 6
        oexcel.Columns("D").columnwidth = 6
        oexcel.Columns("E").columnwidth = 6
        oexcel.Columns("F").columnwidth = 6
        oexcel.Columns("G").columnwidth = 6
        oexcel.Columns("H").columnwidth = 6
        oexcel.Columns("I").columnwidth = 6
        oexcel.Columns("J").columnwidth = 6
        oexcel.Columns("K").columnwidth = 6
        oexcel.Columns("L").columnwidth = 6
        oexcel.Columns("M").columnwidth = 6
        oexcel.Columns("N").columnwidth = 6
        oexcel.Columns("O").columnwidth = 6
        oexcel.Columns("P").columnwidth = 6
        oexcel.Columns("Q").columnwidth = 6


        'ilk satirlarin oluşturulması
        oexcel.Cells(1, 51).Value = "Ders"

        ' The header numbers sit one column to the right of "Ders", so period n is in column 51 +
        ' n, which becomes column n + 1 once the template is pasted into A:Q.
        oexcel.Cells(1, 52).Value = "1"
        oexcel.Cells(1, 53).Value = "2"
        oexcel.Cells(1, 54).Value = "3"
        oexcel.Cells(1, 55).Value = "4"
        oexcel.Cells(1, 56).Value = "5"
        oexcel.Cells(1, 57).Value = "6"
        oexcel.Cells(1, 58).Value = "7"
        oexcel.Cells(1, 59).Value = "8"
        oexcel.Cells(1, 60).Value = "9"
        oexcel.Cells(1, 61).Value = "10"
        oexcel.Cells(1, 62).Value = "11"
        oexcel.Cells(1, 63).Value = "12"
        oexcel.Cells(1, 64).Value = "13"
        oexcel.Cells(1, 65).Value = "14"
        oexcel.Cells(1, 66).Value = "15"
        oexcel.Cells(1, 67).Value = "16"

        ' Row 2 of the template holds weekday period times and row 3 holds weekend period times,
        ' and both are filled from the times grid below.
        oexcel.Cells(2, 51).Value = "H.İÇİ"
        oexcel.Cells(3, 51).Value = "H.SONU"

        'saat aralıklarının doldurulması
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            For k = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                ana_saat = Giris_cikis_saatleriDataGridView.Rows(k).Cells(0).Value
                ' Period 1 maps to column 52, under the header "1". Two rows with the same period
                ' and day group write the same cell, and the later one overwrites it.
                gk_sutun = ana_saat + 51
                gk_saat_metin = Giris_cikis_saatleriDataGridView.Rows(k).Cells(3).Value
                ' Only the exact lowercase names "cumartesi" and "pazar" go to the weekend row;
                ' any other text, including other capitalisations, goes to the weekday row.
                If gk_saat_metin = "cumartesi" Or gk_saat_metin = "pazar" Then
                    i_ay = 3
                Else
                    i_ay = 2
                End If
                oexcel.Cells(i_ay, gk_sutun).Value = Giris_cikis_saatleriDataGridView.Rows(k).Cells(1).Value & " " & Giris_cikis_saatleriDataGridView.Rows(k).Cells(2).Value
            Next
        End If

        oexcel.Cells(4, 51).Value = "Pazartesi"
        oexcel.Cells(5, 51).Value = "Salı"
        oexcel.Cells(6, 51).Value = "Çarşamba"
        oexcel.Cells(7, 51).Value = "Perşembe"
        oexcel.Cells(8, 51).Value = "Cuma"
        oexcel.Cells(9, 51).Value = "Cumartesi"
        oexcel.Cells(10, 51).Value = "Pazar"

        son_gun = Ders_programiDataGridView.Rows.Count


        Dim ogretmen_soyad As String

        Dim kayitlar_toplam As Integer
        kayitlar_toplam = 0

        ' This sentinel stands for "no teacher yet", so the first row opens a header without first
        ' closing a previous block.
        ogretmen_soyad = "--e--klm"

        Dim i, say As Integer
        say = 0

        For i = 0 To son_gun - 1

            ' The percentage runs from 10 to 100. For example, with 45 rows the first row shows
            ' Int(2 + 10) = 12 and the last row shows 100.
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% " & Int(90 * (i + 1) / son_gun + 10)
            ExcelBekle.Refresh()

            satir1 = Trim(Ders_programiDataGridView.Rows(i).Cells(5).Value)
            If satir1 <> ogretmen_soyad Then
                If ogretmen_soyad <> "--e--klm" Then
                    ' ex_sat is the first day row of the current table here, so adding 7 lands on
                    ' the row just below the last day row, where the count goes.
                    ex_sat = ex_sat + 7
                    oexcel.Cells(ex_sat, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & kayitlar_toplam
                    kayitlar_toplam = 0

                    oexcel.Cells(ex_sat + 2, 1).Value = "Aslını Aldım"

                    oexcel.Range(oexcel.Cells(ex_sat + 2, 1), oexcel.Cells(ex_sat + 2, 4)).Select()
                    oexcel.Selection.Merge()
                    oexcel.Selection.horizontalAlignment = 3

                    oexcel.Cells(ex_sat + 3, 1).Value = "..... / ..... / ....."

                    oexcel.Range(oexcel.Cells(ex_sat + 3, 1), oexcel.Cells(ex_sat + 3, 4)).Select()
                    oexcel.Selection.Merge()
                    oexcel.Selection.horizontalAlignment = 3

                    oexcel.Cells(ex_sat + 2, 11).Value = mudur

                    oexcel.Range(oexcel.Cells(ex_sat + 2, 11), oexcel.Cells(ex_sat + 2, 14)).Select()
                    oexcel.Selection.Merge()
                    oexcel.Selection.horizontalAlignment = 3

                    oexcel.Cells(ex_sat + 3, 11).Value = "Okul Müdürü"

                    oexcel.Range(oexcel.Cells(ex_sat + 3, 11), oexcel.Cells(ex_sat + 3, 14)).Select()
                    oexcel.Selection.Merge()
                    oexcel.Selection.horizontalAlignment = 3

                    ' The closed range runs from the header row down to the last day row, 10 rows
                    ' by 17 columns, and the same closing steps are repeated after the loop for
                    ' the final teacher.
                    oexcel.Range(oexcel.Cells(tablo_satir, 1), oexcel.Cells(ex_sat - 1, 17)).Borders.Color = 0L
                    ' Day rows get height 27 and the two period-time rows get height 26, which
                    ' leaves the header row unchanged.
                    oexcel.Range(oexcel.Cells(tablo_satir + 3, 2), oexcel.Cells(ex_sat - 1, 17)).rowheight = 27
                    oexcel.Range(oexcel.Cells(tablo_satir + 1, 2), oexcel.Cells(tablo_satir + 2, 17)).rowheight = 26

                    oexcel.Range(oexcel.Cells(tablo_satir + 1, 2), oexcel.Cells(ex_sat - 1, 17)).Select()
                    oexcel.Selection.horizontalAlignment = 3
                    oexcel.Selection.Font.Size = 7
                    oexcel.Selection.WrapText = True

                    ' Teachers alternate: the first block of each pair only adds a gap row, and
                    ' the second adds a manual page break, so two teachers fit on each printed
                    ' page.
                    ex_sat = ex_sat + 3
                    If Not yeniayA Then
                        ex_sat = ex_sat + 1
                        yeniayA = True
                    Else
                        ex_sat = ex_sat + 1
                        oSheet.Rows(ex_sat).PageBreak = -4135
                        yeniayA = False
                    End If

                End If

                ogretmen_soyad = satir1

                ' Tracing the first teacher from row 1: "T.C." goes on row 1, the district line on
                ' row 2, the institution on row 3, "Sayın" on row 6, the date line on row 7, and
                ' the table on rows 8 to 17.
                oexcel.Range(oexcel.Cells(ex_sat, 1), oexcel.Cells(ex_sat, 14)).Merge()
                oexcel.Cells(ex_sat, 1).horizontalAlignment = 3
                oexcel.Cells(ex_sat, 1).Value = "T.C."
                ex_sat = ex_sat + 1

                oexcel.Range(oexcel.Cells(ex_sat, 1), oexcel.Cells(ex_sat, 14)).Merge()
                oexcel.Cells(ex_sat, 1).horizontalAlignment = 3
                oexcel.Cells(ex_sat, 1).Value = kaymakamlik

                ' Ogretmenin kurumunun yaziilmasi
                oexcel.Range(oexcel.Cells(ex_sat + 1, 1), oexcel.Cells(ex_sat + 1, 14)).Merge()
                oexcel.Cells(ex_sat + 1, 1).horizontalAlignment = 3
                oexcel.Cells(ex_sat + 1, 1).Value = UCase(kurum)


                ex_sat = ex_sat + 4
                oexcel.Cells(ex_sat, 1).Value = "Sayın " & UCase(satir1)
                oexcel.Cells(ex_sat, 1).WrapText = False
                ex_sat = ex_sat + 1

                ' CDate parses the picker's text, so text that is not a valid date makes this line
                ' throw while Excel is already open.
                oexcel.Cells(ex_sat, 1).Value = CDate(DateTimePicker3.Text) & " Tarihinde Başlayan D.Y. Kurs Programınız Aşağıdaki Gibidir."
                oexcel.Cells(ex_sat, 12).Value = "Kaşif d.y.k. programı"

                ex_sat = ex_sat + 1

                ' tablo_satir remembers the header row of this teacher's table so the closing step
                ' can format the whole 10-row range later.
                tablo_satir = ex_sat

                ' Copying the template rectangle carries over its header, times and day names, and
                ' pasting it at A:Q keeps the same layout for every teacher.
                oexcel.Range(oexcel.Cells(1, 51), oexcel.Cells(10, 67)).Copy()
                oexcel.Range(oexcel.Cells(ex_sat, 1), oexcel.Cells(ex_sat + 9, 17)).Select()

                oSheet.Paste()
                ' Moving 3 rows skips the header and the two time rows, so ex_sat now points at
                ' the first day row (row 11 in the first-teacher trace).
                ex_sat = ex_sat + 3
            End If

            ' Cell 7 is used as a row offset from the first day row and cell 8 as the period
            ' number that picks the column.
            ana_saat = Ders_programiDataGridView.Rows(i).Cells(7).Value
            gk_saat = Ders_programiDataGridView.Rows(i).Cells(8).Value

            satir3 = Ders_programiDataGridView.Rows(i).Cells(3).Value
            ' The length test uses the trimmed text, but Substring takes the first three
            ' characters of the untrimmed value.
            If Len(Trim(satir3)) > 3 Then
                satir3 = satir3.Substring(0, 3)
            End If

            satir4 = Ders_programiDataGridView.Rows(i).Cells(6).Value
            ' For example, "GRUP 2" becomes "gr2", which keeps the cell text short.
            satir4 = satir4.Replace("GRUP ", "gr")

            satir2 = Ders_programiDataGridView.Rows(i).Cells(1).Value
            satir5 = LCase(Ders_programiDataGridView.Rows(i).Cells(9).Value)


            ' These flags record whether any lesson uses the extra columns O, P or Q (values 13,
            ' 14 and 15); columns left unused are deleted at the end.
            If gk_saat = 13 Then
                pazartesierteleniyor = True
            End If

            If gk_saat = 14 Then
                salierteleniyor = True
            End If

            If gk_saat = 15 Then
                carsambaerteleniyor = True
            End If

            ex_sat1 = ex_sat + ana_saat
            ' For example, a value of 13 in cell 8 lands in column 15 (O), which matches the
            ' column removed later when the Monday flag stays False.
            ex_sat2 = gk_saat + 2

            'Ders ismini yazdır
            ders = satir2 & " - " & LCase(satir3) & " (" & satir4 & ") - " & satir5

            ' Two rows aimed at the same day and period share one cell, so the later row
            ' overwrites the earlier text.
            oexcel.Cells(ex_sat1, ex_sat2).Value = ders
            ' The count is of program rows for this teacher, so an overwritten cell still adds one
            ' to it.
            kayitlar_toplam = kayitlar_toplam + 1
        Next

        ' This repeats the block-closing steps for the last teacher, because the loop only closes
        ' a block when a different teacher appears.
        ex_sat = ex_sat + 7

        oexcel.Cells(ex_sat, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & kayitlar_toplam
        kayitlar_toplam = 0

        oexcel.Cells(ex_sat + 2, 1).Value = "Aslını Aldım"

        oexcel.Range(oexcel.Cells(ex_sat + 2, 1), oexcel.Cells(ex_sat + 2, 4)).Select()
        oexcel.Selection.Merge()
        oexcel.Selection.horizontalAlignment = 3

        oexcel.Cells(ex_sat + 3, 1).Value = "..... / ..... / ....."

        oexcel.Range(oexcel.Cells(ex_sat + 3, 1), oexcel.Cells(ex_sat + 3, 4)).Select()
        oexcel.Selection.Merge()
        oexcel.Selection.horizontalAlignment = 3

        oexcel.Cells(ex_sat + 2, 11).Value = mudur

        oexcel.Range(oexcel.Cells(ex_sat + 2, 11), oexcel.Cells(ex_sat + 2, 14)).Select()
        oexcel.Selection.Merge()
        oexcel.Selection.horizontalAlignment = 3

        oexcel.Cells(ex_sat + 3, 11).Value = "Okul Müdürü"

        oexcel.Range(oexcel.Cells(ex_sat + 3, 11), oexcel.Cells(ex_sat + 3, 14)).Select()
        oexcel.Selection.Merge()
        oexcel.Selection.horizontalAlignment = 3

        oexcel.Range(oexcel.Cells(tablo_satir, 1), oexcel.Cells(ex_sat - 1, 17)).Borders.Color = 0L
        oexcel.Range(oexcel.Cells(tablo_satir + 3, 2), oexcel.Cells(ex_sat - 1, 17)).rowheight = 27
        oexcel.Range(oexcel.Cells(tablo_satir + 1, 2), oexcel.Cells(tablo_satir + 2, 17)).rowheight = 26

        oexcel.Range(oexcel.Cells(tablo_satir + 1, 2), oexcel.Cells(ex_sat - 1, 17)).Select()
        oexcel.Selection.horizontalAlignment = 3
        oexcel.Selection.Font.Size = 7
        oexcel.Selection.WrapText = True

        ' Columns are deleted from right to left so that each deletion leaves the indices of the
        ' still-pending columns unchanged.
        If Not carsambaerteleniyor Then
            oexcel.Columns(17).Delete()
        End If

        If Not salierteleniyor Then
            oexcel.Columns(16).Delete()
        End If

        If Not pazartesierteleniyor Then
            oexcel.Columns(15).Delete()
        End If

        ' The deletions shift the template left from AY1:BO10 by up to three columns; this range covers it.
        oexcel.Range("AV1:BO10").Clear()
        ' Selecting A1 makes the sheet open at its top-left corner once it becomes visible.
        oexcel.Range(oexcel.Cells(1, 1), oexcel.Cells(1, 1)).Select()

        ExcelBekle.Visible = False
        ' The workbook is left open and unsaved in a visible Excel window for the user to print or
        ' save.
        oexcel.Visible = True


        ' This forces a garbage collection before the handler returns.
        GC.Collect()

    End Sub

End Class
