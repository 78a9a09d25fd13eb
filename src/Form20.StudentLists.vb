' Builds an Excel workbook through late-bound COM automation that lists, for each course row in
' DerslerDataGridView and each group number from 1 up to that row's column 7 value, the entries
' the secimler query returns. A header block is first written into K1:O12 as a template. For every
' group with results, the template is copied into columns A–E, followed by numbered rows, borders,
' a signature block and a page break. The running row cursor gar carries the position from one
' block to the next. The template is cleared at the end, and Excel is shown.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The sort is set before Fill, so the grid rows are visited ordered by sinif, ders_adi,
        ' ogretmeni.
        DerslerBindingSource.Sort = "sinif, ders_adi, ogretmeni"

        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)

        Ders_programiTableAdapter.Fill(Veriler_belnodorDataSet.ders_programi)

        ' With no course rows the method returns before Excel is started.
        If DerslerDataGridView.Rows.Count = 0 Then
            MsgBox("          Listelenecek Hicbir Ders Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 0"
        ExcelBekle.Visible = True
        ' Refresh repaints the label immediately, because the loop below runs without yielding to
        ' the message loop.
        ExcelBekle.Refresh()

        Dim sinif As Integer, i As Integer, grubu As String, j As Integer, k As Integer, sirano As Integer, l As Integer
        Dim dersi As String, odasi As String, ogretmeni As String, derslik As String
        Dim gar As Integer = 1
        ' These are declared as Object, so every Excel call is resolved at run time and needs
        ' Excel installed.
        Dim exc, sheet1, kes As Object
        exc = CreateObject("Excel.Application")
        kes = exc.Workbooks.Add
        sheet1 = kes.Worksheets(1)

        sheet1.PageSetup.TopMargin = 25
        sheet1.PageSetup.BottomMargin = 5
        sheet1.PageSetup.LeftMargin = 35
        sheet1.PageSetup.RightMargin = 5
        exc.Columns("A").columnwidth = 7
        exc.Columns("B").columnwidth = 10
        exc.Columns("C").columnwidth = 10
        exc.Columns("D").columnwidth = 40
        exc.Columns("E").columnwidth = 20

        Dim baslikgridsatirsayisi As Integer = DerslerDataGridView.Rows.Count

        'baslik
        exc.Range(exc.Cells(1, 11), exc.Cells(1, 15)).Select()
        exc.Selection.Merge()
        exc.Selection.horizontalAlignment = 3
        exc.Cells(1, 11).Value = "T.C."

        exc.Range(exc.Cells(2, 11), exc.Cells(2, 15)).Select()
        exc.Selection.Merge()
        exc.Selection.horizontalAlignment = 3
        exc.Cells(2, 11).Value = kaymakamlik

        exc.Range(exc.Cells(3, 11), exc.Cells(3, 15)).Select()
        exc.Selection.Merge()
        exc.Selection.horizontalAlignment = 3
        exc.Cells(3, 11).Value = kurum

        exc.Range(exc.Cells(5, 11), exc.Cells(5, 15)).Select()
        exc.Selection.Merge()
        exc.Selection.horizontalAlignment = 3

        ' The labels in K7:K10 line up with the values written later in column C at offsets gar+6
        ' to gar+9 of each copied block.
        exc.Cells(7, 11).Value = "Ders Zamanı"

        exc.Cells(8, 11).Value = "Haftalık Ders Saati"

        exc.Cells(9, 11).Value = "Dersin Yeri"

        exc.Cells(10, 11).Value = "Dersin Öğretmeni"

        exc.Cells(12, 11).Value = "Sıra"

        exc.Cells(12, 12).Value = "Sınıfı"

        exc.Cells(12, 13).Value = "Öğrenci No"

        exc.Cells(12, 14).Value = "Adı Soyadı"

        exc.Cells(12, 15).Value = "Açıklama"


        For i = 0 To baslikgridsatirsayisi - 1


            ' Progress example: with 4 course rows, i=0 shows Int(100*1/4)=25 and the last row
            ' shows 100.
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% " & Int(100 * (i + 1) / baslikgridsatirsayisi)
            ExcelBekle.Refresh()
            sinif = DerslerDataGridView.Rows(i).Cells(7).Value
            dersi = DerslerDataGridView.Rows(i).Cells(1).Value
            odasi = DerslerDataGridView.Rows(i).Cells(2).Value
            ogretmeni = DerslerDataGridView.Rows(i).Cells(6).Value
            derslik = DerslerDataGridView.Rows(i).Cells(3).Value

            ' sinif is the group count, so a value of 0 writes nothing for that course.
            For k = 1 To sinif
                grubu = "GRUP " & k

                Me.SecimlerTableAdapter.Grubu_Secenler(Veriler_belnodorDataSet.secimler, derslik, dersi, ogretmeni, grubu)

                ' The grid is read right after the query refills the secimler table, so the count
                ' is for this group only.
                If SecimlerDataGridView.Rows.Count > 0 Then


                    ' Each block takes the 12 template rows, gar to gar+11.
                    exc.Range(exc.Cells(1, 11), exc.Cells(12, 15)).Copy()

                    exc.Range(exc.Cells(gar, 1), exc.Cells(gar + 11, 5)).Select()
                    sheet1.Paste()


                    exc.Cells(gar + 4, 1).Value = dersi & "(" & grubu & ")"
                    exc.Cells(gar + 6, 3).Value = ": " & Ders_Zamani_Bul(derslik, odasi, ogretmeni, grubu)
                    exc.Cells(gar + 7, 3).Value = ": " & DerslerDataGridView.Rows(i).Cells(4).Value
                    exc.Cells(gar + 8, 3).Value = ": " & dersligi
                    exc.Cells(gar + 9, 3).Value = ": " & ogretmeni

                    exc.Cells(gar + 9, 3).WrapText = False
                    ' Trace with gar=1 and 3 entries: the header fills rows 1–12, sirano=12 (the
                    ' column-title row), and entries go to rows 13–15. Borders cover rows 12–15,
                    ' the two signature lines go to rows 18–19, the page break is at row 20, and
                    ' the next block starts at row 20.
                    gar = gar + 11
                    sirano = gar
                    gar = gar + 1

                    j = 0
                    For l = 0 To SecimlerDataGridView.Rows.Count - 1
                        j = j + 1
                        exc.Cells(gar, 1).Value = j
                        exc.Cells(gar, 2).Value = SecimlerDataGridView.Rows(l).Cells(2).Value
                        exc.Cells(gar, 3).Value = SecimlerDataGridView.Rows(l).Cells(3).Value
                        exc.Cells(gar, 4).Value = SecimlerDataGridView.Rows(l).Cells(4).Value
                        gar = gar + 1

                    Next


                    ' Borders span from the column-title row down to the last entry.
                    exc.Range(exc.Cells(sirano, 1), exc.Cells(gar - 1, 5)).Borders.Color = 0L

                    gar = gar + 2

                    exc.Cells(gar, 4).Value = "Okul Müdürü"
                    exc.Cells(gar, 4).horizontalAlignment = 3

                    gar = gar + 1

                    exc.Cells(gar, 4).Value = mudur
                    exc.Cells(gar, 4).horizontalAlignment = 3

                    gar = gar + 1
                    sheet1.Rows(gar).PageBreak = -4135


                End If
            Next

        Next
        ' The template is cleared only after the loops, since every block is copied from it.
        exc.Range("K1:O12").Clear

        exc.Range(exc.Cells(1, 1), exc.Cells(1, 1)).Select()
        ExcelBekle.Visible = False
        exc.Visible = True
        GC.Collect()

    End Sub


End Class
