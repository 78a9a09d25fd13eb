' Builds a printable Excel course timetable from the two dataset tables. The click handler fills
' dersler, then ders_programi, and stops with a warning if either grid is empty. It then writes
' one sheet row per ders_programi grid row, enriched by a matching dersler row and a count from
' SecimlerTableAdapter. The sheet has a header with kaymakamlik, kurum and the form inputs, and
' ends with a signature block naming mudur. Excel is driven late-bound through CreateObject, so
' every member call is resolved at run time.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        ' dersler must be loaded before the loop, because each timetable row is matched by
        ' scanning DerslerDataGridView.
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        If DerslerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listelenecek Hicbir Ders Bulunamadi.", , "UYARI")
        Else

            ' The sort is set before filling, so the grid rows, and therefore the sheet rows, come
            ' out ordered by gun and then saat.
            Ders_programiBindingSource.Sort = "gun, saat"
            Ders_programiTableAdapter.Fill(Veriler_belnodorDataSet.ders_programi)

            If Ders_programiDataGridView.Rows.Count = 0 Then
                MsgBox("          Henuz Ders Programiniz Olusturulmamis. Lutfen Once Ogretmen Ders Programinizi Olusturun.", , "UYARI")
            Else
                ' The label stays visible during the export and shows a percentage that the loop
                ' updates; Refresh forces a repaint, since the loop does not pump messages.
                ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & vbCr & "Lutfen Bekleyiniz..." & vbCr & "% " & 0
                ExcelBekle.Visible = True
                ExcelBekle.Refresh()

                Dim sira, gun, saat, ders_adi, derslik, ders, ogretmen, saat_suresi, etut As String
                Dim toplam, saat_ekran, donem, excelSatirSayisi, excelSutunSayisi As Integer
                excelSutunSayisi = 8
                ' Excel uygulamasina ait referans degiskenleri tanimlanir.
                Dim excelApp As Object
                Dim excelWB As Object
                Dim excelWS As Object

                ' Excel uygulamasi objesi bir referans degiskenine atanir.
                excelApp = CreateObject("Excel.Application")

                excelWB = excelApp.Workbooks.Add

                excelWS = excelWB.Worksheets(1)

                ' The page is fitted to one page wide with no height limit, so long timetables
                ' flow onto further pages.
                excelWS.PageSetup.TopMargin = 25
                excelWS.PageSetup.BottomMargin = 5
                excelWS.PageSetup.LeftMargin = 10
                excelWS.PageSetup.RightMargin = 5
                excelWS.PageSetup.Zoom = False
                excelWS.PageSetup.FitToPagesWide = 1
                excelWS.PageSetup.FitToPagesTall = False

                excelApp.Columns("A").columnwidth = 10
                excelApp.Columns("B").columnwidth = 7
                excelApp.Columns("C").columnwidth = 35
                excelApp.Columns("D").columnwidth = 4
                excelApp.Columns("E").columnwidth = 6
                excelApp.Columns("F").columnwidth = 9
                excelApp.Columns("G").columnwidth = 29

                'Baslik satiri ekleniyor.
                excelApp.Range(excelApp.Cells(1, 1), excelApp.Cells(1, 7)).Select()
                ' Each title line is merged across columns A to G and centred; horizontalAlignment
                ' 3 is applied to the current Selection, so the Select on the previous line is
                ' required.
                excelApp.Selection.Merge()
                excelApp.Selection.horizontalAlignment = 3
                excelApp.Cells(1, 1).Value = "T.C."

                excelApp.Range(excelApp.Cells(2, 1), excelApp.Cells(2, 7)).Select()
                excelApp.Selection.Merge()
                excelApp.Selection.horizontalAlignment = 3
                excelApp.Cells(2, 1).Value = kaymakamlik

                excelApp.Range(excelApp.Cells(3, 1), excelApp.Cells(3, 7)).Select()
                excelApp.Selection.Merge()
                excelApp.Selection.horizontalAlignment = 3
                excelApp.Cells(3, 1).Value = kurum

                excelApp.Range(excelApp.Cells(5, 1), excelApp.Cells(5, 7)).Select()
                excelApp.Selection.Merge()
                excelApp.Selection.horizontalAlignment = 3
                excelApp.Cells(5, 1).Value = TextBox1.Text & " KURS PROGRAMI " & DateTimePicker1.Text

                ' Row 7 holds the column headings; data starts on row 8, which is why
                ' excelSutunSayisi starts at 8 and is used as the row index.
                excelApp.Cells(7, 1).Value = "Gün"
                excelApp.Cells(7, 2).Value = "Saat"
                excelApp.Cells(7, 3).Value = "Dersin Adı"
                excelApp.Cells(7, 4).Value = "HDS"
                excelApp.Cells(7, 5).Value = "Öğr.Sa."
                excelApp.Cells(7, 6).Value = "Derslik"
                excelApp.Cells(7, 7).Value = "Öğretmeni"

                excelSatirSayisi = Ders_programiDataGridView.Rows.Count

                For i As Integer = 0 To excelSatirSayisi - 1 Step 1

                    ' The percentage counts finished rows, for example with 4 rows: i=0 shows 25
                    ' and i=3 shows 100.
                    ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & vbCr & "Lutfen Bekleyiniz..." & vbCr & "% " & Int(100 * (i + 1) / excelSatirSayisi)
                    ExcelBekle.Refresh()

                    donem = Ders_programiDataGridView.Rows(i).Cells(7).Value

                    saat_ekran = Ders_programiDataGridView.Rows(i).Cells(8).Value
                    ' The stored hour is zero-based, so a stored 0 is shown as "1.Ders".
                    saat_ekran = saat_ekran + 1
                    saat = saat_ekran & ".Ders"

                    ders = Ders_programiDataGridView.Rows(i).Cells(5).Value
                    ogretmen = Ders_programiDataGridView.Rows(i).Cells(3).Value
                    sira = Ders_programiDataGridView.Rows(i).Cells(1).Value
                    derslik = Ders_programiDataGridView.Rows(i).Cells(6).Value
                    saat_suresi = Ders_programiDataGridView.Rows(i).Cells(9).Value

                    ' These are reset on each pass so that a row with no dersler match is written
                    ' with empty text, and not with values left from the previous row.
                    ders_adi = ""
                    gun = ""
                    toplam = 0
                    etut = ""

                    ' The first dersler row whose teacher, sira and ders all equal this timetable
                    ' row wins. Its cell 1 becomes etut and builds a label such as sira "3", etut
                    ' "A", derslik "12" giving "3-A(12)".
                    For j As Integer = 0 To DerslerDataGridView.Rows.Count - 1 Step 1
                        If DerslerDataGridView.Rows(j).Cells(2).Value = ogretmen And DerslerDataGridView.Rows(j).Cells(3).Value = sira And DerslerDataGridView.Rows(j).Cells(6).Value = ders Then
                            etut = DerslerDataGridView.Rows(j).Cells(1).Value
                            ders_adi = sira & "-" & etut & "(" & derslik & ")"
                            gun = DerslerDataGridView.Rows(j).Cells(4).Value
                            Exit For
                        End If
                    Next

                    ' The count is requested even when no match was found, in which case etut is
                    ' empty.
                    toplam = SecimlerTableAdapter.Grup_Secenleri_Say(sira, etut, ders, derslik)

                    ' Columns 1 to 7 receive, in order: gunler(donem), the hour label, the course
                    ' label, gun, the count, saat_suresi and ders.
                    excelApp.Cells(excelSutunSayisi, 1).Value = gunler(donem)
                    excelApp.Cells(excelSutunSayisi, 2).Value = saat
                    excelApp.Cells(excelSutunSayisi, 3).Value = ders_adi
                    excelApp.Cells(excelSutunSayisi, 4).Value = gun
                    excelApp.Cells(excelSutunSayisi, 5).Value = toplam
                    excelApp.Cells(excelSutunSayisi, 6).Value = saat_suresi
                    excelApp.Cells(excelSutunSayisi, 7).Value = ders
                    excelSutunSayisi = excelSutunSayisi + 1

                Next i

                ' Borders cover row 7 through the last written row, which is one less than the row
                ' counter after the loop.
                excelApp.Range(excelApp.Cells(7, 1), excelApp.Cells(excelSutunSayisi - 1, 7)).Borders.Color = 0L
                '------------------------------
                '       Imza kismi ekleniyor
                '------------------------------
                excelSutunSayisi = excelSutunSayisi + 2
                ' The signature block starts two rows below the table, in columns F and G, with
                ' the title on one row and mudur on the next.
                excelApp.Range(excelApp.Cells(excelSutunSayisi, 6), excelApp.Cells(excelSutunSayisi, 7)).Select()
                excelApp.Selection.Merge()
                excelApp.Selection.horizontalAlignment = 3
                excelApp.Cells(excelSutunSayisi, 6).Value = "Okul Müdürü"

                excelSutunSayisi = excelSutunSayisi + 1
                excelApp.Range(excelApp.Cells(excelSutunSayisi, 6), excelApp.Cells(excelSutunSayisi, 7)).Select()
                excelApp.Selection.Merge()
                excelApp.Selection.horizontalAlignment = 3
                excelApp.Cells(excelSutunSayisi, 6).Value = mudur


                ' Selecting A1 leaves the cursor at the top of the sheet when Excel becomes
                ' visible.
                excelApp.Range(excelApp.Cells(1, 1), excelApp.Cells(1, 1)).Select()
                ExcelBekle.Visible = False
                ' Excelde olusturulan is sayfasi gosterilir.
                excelApp.Visible = True

                ' A collection is forced after Excel is shown. The COM references are local and
                ' are not released explicitly here.
                System.GC.Collect()
            End If
        End If

    End Sub

End Class
