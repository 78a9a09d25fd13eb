' Exports the course timetable of every class to a new Excel workbook, driven through late-bound
' COM automation. The click handler first reloads the student timetable, sorted by class, number
' and name, and the general timetable, sorted by day and hour. It then derives a unique day/lesson
' column header for each timetable slot. Finally it walks the student rows in order, starting a
' new titled block whenever the class changes, a new numbered line whenever the student changes,
' and placing each lesson under its matching header. The basliklar array and the basliksayisi
' counter are filled here and then reused throughout the export.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    'Excele Aktarma Komutları
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Shows the wait label and calls Refresh so the message paints before the long, blocking
        ' COM work starts.
        ExcelBekle.Text = "Veriler Toplanıyor." + vbCr + "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The sort order matters: the export loop relies on rows of one class being adjacent and
        ' rows of one student being adjacent within it.
        Me.Ders_programi_ogrenciBindingSource.Sort = "sinif_adi, numarasi, adi_soyadi"
        Me.Ders_programi_ogrenciTableAdapter.Fill(Me.Veriler_belnodorDataSet.ders_programi_ogrenci)

        ' Either empty table makes the export pointless, so the handler hides the wait label and
        ' returns before Excel is started.
        If Ders_programi_ogrenciDataGridView.Rows.Count = 0 Then
            MsgBox("          Henuz Ogrenci Ders Programi Yapilmamis. Lutfen Oncelikle Ogrenci Ders Programinizi Yapiniz.", MsgBoxStyle.OkOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Me.Ders_programiBindingSource.Sort = "gun, saat"
        Me.Ders_programiTableAdapter.Fill(Me.Veriler_belnodorDataSet.ders_programi)

        If Ders_programiDataGridView.Rows.Count = 0 Then
            MsgBox("          Henuz Ders Programi Yapilmamis. Lutfen Oncelikle Ders Programinizi Yapiniz.", MsgBoxStyle.OkOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Dim baslik As String
        Dim dongu As Integer
        Dim satirsayisi As Integer
        Dim sinif_ad As String
        Dim sinif_adi As String
        Dim baslangic As Integer
        Dim i, j As Integer
        Dim gun As Integer = Ders_programiDataGridView.Rows(0).Cells(7).Value
        Dim ders As Integer

        ' Hour values are turned into 1-based lesson labels, so an hour of 0 on day gun gives the
        ' header gunler(gun), a line feed, then "1.Ders".
        ders = Ders_programiDataGridView.Rows(0).Cells(8).Value
        ders = ders + 1
        basliklar(0) = gunler(gun) & vbLf & ders & ".Ders"
        basliksayisi = 1

        ' Because the rows are sorted by day and hour, headers are collected in timetable order,
        ' and that order fixes the left-to-right column order.
        For i = 0 To Ders_programiDataGridView.Rows.Count - 1 'DERS PROGRAMINDAKİ VERİLERİN GÖSTERİMİ1
            gun = Ders_programiDataGridView.Rows(i).Cells(7).Value
            ders = Ders_programiDataGridView.Rows(i).Cells(8).Value
            ders = ders + 1
            baslik = gunler(gun) & vbLf & ders & ".Ders"
            If Baslik_Varmi(baslik) = False Then
                basliklar(basliksayisi) = baslik
                basliksayisi = basliksayisi + 1
            End If
        Next



        ' Row 5 is the first student row of the first class block. Row 1 holds the title, row 2
        ' the class name, and row 4 the column headers.
        satirsayisi = 5

        ' Excel is late-bound through CreateObject, so every member below is resolved at run time
        ' and typos surface only as run-time errors.
        Dim excel_temp As Object = CreateObject("Excel.Application")
        Dim belge As Object = excel_temp.Workbooks.Add
        Dim sayfa1 As Object = belge.Worksheets(1)

        'KAGIT AYARLARINI YAP
        sayfa1.PageSetup.Orientation = 2 '1=Portrait,2=Yatay
        sayfa1.PageSetup.TopMargin = 25
        sayfa1.PageSetup.BottomMargin = 5
        sayfa1.PageSetup.LeftMargin = 15
        sayfa1.PageSetup.RightMargin = 5
        ' When the box is checked, the sheet is scaled to one page wide and its height is left
        ' unconstrained.
        If CheckBox1.Checked = True Then
            sayfa1.PageSetup.Zoom = False
            sayfa1.PageSetup.FitToPagesWide = 1
            sayfa1.PageSetup.FitToPagesTall = False
        End If


        With excel_temp.Columns("A") 'BASİLİK KISMINI DÜZENLE
            .columnwidth = 4
        End With
        With excel_temp.Columns("B") 'BASİLİK KISMINI DÜZENLE
            .columnwidth = 5
        End With
        With excel_temp.Columns("C") 'BASİLİK KISMINI DÜZENLE
            .columnwidth = 20
        End With

        ' Timetable columns begin at D, because Columns(i + 3) with i = 1 is column 4.
        For i = 1 To basliksayisi
            With excel_temp.Columns(i + 3) 'BASİLİK KISMINI DÜZENLE
                .columnwidth = 13
            End With
        Next
        ' Columns 200 onward of row 1 serve as a hidden header template. It is copied into every
        ' class block and cleared at the end.
        excel_temp.Cells(1, 200).Value = "S.No" 'Siramizi Degistirmek Icin Eklenmistir. Gosterimle Hic Bir Ilgisi Yoktur.


        excel_temp.Cells(1, 201).Value = "Öğr. No"
        excel_temp.Cells(1, 202).Value = "Adı Soyadı"
        For i = 1 To basliksayisi
            excel_temp.Cells(1, i + 202).Value = basliklar(i - 1)
            excel_temp.Cells(1, i + 202).WrapText = True
        Next

        ' The title row spans the three student columns plus one column per timetable header.
        excel_temp.Range(excel_temp.Cells(1, 1), excel_temp.Cells(1, basliksayisi + 3)).Select

        excel_temp.Selection.Merge

        excel_temp.Selection.horizontalAlignment = 3

        excel_temp.Cells(1, 1).Value = "KURS PROGRAMI (" & DateTimePicker2.Text & ")"
        excel_temp.Range(excel_temp.Cells(2, 1), excel_temp.Cells(2, 3)).Merge


        Dim sayac As Integer
        Dim g As Integer

        sinif_ad = Ders_programi_ogrenciDataGridView.Rows(0).Cells(13).Value
        excel_temp.Cells(2, 1).Value = "SINIFIN ADI : " & sinif_ad
        ' The template spans columns 200 to 202 + basliksayisi, which is exactly 3 + basliksayisi
        ' cells wide, matching the paste target.
        excel_temp.Range(excel_temp.Cells(1, 200), excel_temp.Cells(1, 202 + basliksayisi)).Copy

        excel_temp.Range(excel_temp.Cells(4, 1), excel_temp.Cells(4, 3 + basliksayisi)).Select
        sayfa1.Paste

        Dim nump, numpana As String
        Dim adisoyadi, adisoyadisp As String


        ' The first student is written before the loop. As a result, row 0 never counts as a
        ' student change inside the loop.
        nump = Ders_programi_ogrenciDataGridView.Rows(0).Cells(2).Value
        adisoyadi = Ders_programi_ogrenciDataGridView.Rows(0).Cells(3).Value
        sayac = 1

        g = 4

        excel_temp.Cells(5, 1).Value = sayac 'S.NO
        excel_temp.Cells(5, 2).Value = nump 'OGRENCI NO
        excel_temp.Cells(5, 3).Value = adisoyadi 'OGRENCI ADI SOYADI

        ' baslangic marks the header row of the current block, where its border range begins.
        baslangic = 4
        dongu = Ders_programi_ogrenciDataGridView.Rows.Count
        For i = 0 To dongu - 1

            ' Progress is shown as a whole percentage; for example, with 40 rows and i = 9 the
            ' label reads 25.
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + vbCr + "Lutfen Bekleyiniz..." + vbCr + "% " & Int(100 * (i + 1) / dongu)
            ExcelBekle.Refresh()

            sinif_adi = Ders_programi_ogrenciDataGridView.Rows(i).Cells(13).Value

            ' A class change first borders the finished block and then builds a new block below
            ' it. If the last block ended at row 12, the title goes on row 13, the class name on
            ' 14, the headers on 16 and the first student on 17.
            If sinif_ad <> sinif_adi Then
                excel_temp.Range(excel_temp.Cells(baslangic, 1), excel_temp.Cells(satirsayisi, basliksayisi + 3)).Borders.Color = 0L
                satirsayisi = satirsayisi + 1
                sayfa1.Rows(satirsayisi).PageBreak = -4135

                excel_temp.Range(excel_temp.Cells(satirsayisi, 1), excel_temp.Cells(satirsayisi, basliksayisi + 3)).Select

                excel_temp.Selection.Merge
                excel_temp.Selection.horizontalAlignment = 3

                excel_temp.Cells(satirsayisi, 1).Value = "KURS PROGRAMI (" & DateTimePicker2.Text & ")"
                satirsayisi = satirsayisi + 1
                excel_temp.Range(excel_temp.Cells(satirsayisi, 1), excel_temp.Cells(satirsayisi, 3)).Merge
                excel_temp.Cells(satirsayisi, 1).Value = "SINIFIN ADI : " & sinif_adi
                satirsayisi = satirsayisi + 2
                ' The template is copied again here because the paste above consumed the earlier
                ' clipboard contents.
                excel_temp.Range(excel_temp.Cells(1, 200), excel_temp.Cells(1, 202 + basliksayisi)).Copy

                excel_temp.Range(excel_temp.Cells(satirsayisi, 1), excel_temp.Cells(satirsayisi, 3 + basliksayisi)).Select
                sayfa1.Paste
                baslangic = satirsayisi
                satirsayisi = satirsayisi + 1

                ' The serial number restarts at 1 for each class.
                sayac = 1
                g = 4
                sinif_ad = sinif_adi
                'OGRENCI NUMARALARINI VE ADISOYADI KISMINI DÜZENLE
                nump = Ders_programi_ogrenciDataGridView.Rows(i).Cells(2).Value
                adisoyadi = Ders_programi_ogrenciDataGridView.Rows(i).Cells(3).Value

                excel_temp.Cells(satirsayisi, 1).Value = sayac 'S.NO
                excel_temp.Cells(satirsayisi, 2).Value = nump 'OGRENCI NO
                excel_temp.Cells(satirsayisi, 3).Value = adisoyadi 'OGRENCI ADI SOYADI
            End If

            numpana = Ders_programi_ogrenciDataGridView.Rows(i).Cells(2).Value
            adisoyadisp = Ders_programi_ogrenciDataGridView.Rows(i).Cells(3).Value

            ' A new line is opened only when the student number or name differs from the previous
            ' row. Further lessons of the same student go on the same line.
            If nump <> numpana Or adisoyadi <> adisoyadisp Then
                sayac = sayac + 1
                satirsayisi = satirsayisi + 1

                nump = numpana
                adisoyadi = adisoyadisp
                excel_temp.Cells(satirsayisi, 1).Value = sayac 'S.NO
                excel_temp.Cells(satirsayisi, 2).Value = numpana 'OGRENCI NO
                excel_temp.Cells(satirsayisi, 3).Value = adisoyadisp 'OGRENCI ADI SOYADI
            End If

            'ASAGIDAKI KISIMDA VERİLERİ DÜZENLİYORUZ.

            Dim data As String = LCase(Ders_programi_ogrenciDataGridView.Rows(i).Cells(11).Value)
            data = data.Replace(" ", "")
            data = data.Replace("grup", "grp")

            Dim line As String = Ders_programi_ogrenciDataGridView.Rows(i).Cells(4).Value & " (" & data & ") - " & Ders_programi_ogrenciDataGridView.Rows(i).Cells(10).Value

            'bir altındaki kısımda öğrencinin dersinin hangi güne denk geldiğini buluyoruz.
            gun = Ders_programi_ogrenciDataGridView.Rows(i).Cells(6).Value
            ders = Ders_programi_ogrenciDataGridView.Rows(i).Cells(7).Value
            ders = ders + 1

            baslik = gunler(gun) & vbLf & ders & ".Ders"

            'ders programındaki veriyi ilgili yere yapıştırıyoruz.
            For j = 0 To basliksayisi - 1
                If baslik = basliklar(j) Then
                    excel_temp.Cells(satirsayisi, j + 4).Value = line 'SINIF ISMI
                    Exit For
                End If
            Next

        Next

        ' Borders the last class block, which the class-change branch never closes.
        excel_temp.Range(excel_temp.Cells(baslangic, 1), excel_temp.Cells(satirsayisi, basliksayisi + 3)).Borders.Color = 0L

        ' Removes the hidden template so it does not appear in the delivered sheet.
        excel_temp.Range(excel_temp.Cells(1, 200), excel_temp.Cells(1, basliksayisi + 203)).Clear

        ' Formatting runs over the whole used area, one row past the last student.
        excel_temp.Range(excel_temp.Cells(1, 1), excel_temp.Cells(satirsayisi + 1, basliksayisi + 3)).Select

        excel_temp.Selection.Font.Size = 9
        excel_temp.Selection.WrapText = True

        excel_temp.Range(excel_temp.Cells(1, 1), excel_temp.Cells(1, 1)).Select

        ExcelBekle.Visible = False
        ' Excel is made visible only after all writing finishes, so the user sees the complete
        ' workbook.
        excel_temp.Visible = True
        GC.Collect()


    End Sub

End Class
