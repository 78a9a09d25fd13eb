' Writes the rows of SecimlerDataGridView whose tenth cell is "-" to a new, visible Excel
' workbook, using late-bound COM automation. The button handler reloads the grid's table, builds a
' titled sheet with headers and borders, and puts total and matched counts below the list.
Option Explicit On
Imports System.IO.File


Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        SecimlerBindingSource.Sort = "ogrenci"
        SecimlerTableAdapter.Fill(Veriler_belnodorDataSet.secimler)


        ' An empty grid ends the handler before Excel is started.
        If SecimlerDataGridView.Rows.Count = 0 Then
            MsgBox("          Henuz Ders Secimleri Programa Yuklenmemistir.", , "UYARI")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim i, k As Integer
        Dim xlapp, dosya, sheet As Object
        ' k is the next sheet row to write; row 1 holds the title and row 3 the headers, so data
        ' starts at row 4.
        k = 4
        xlapp = CreateObject("Excel.Application")
        dosya = xlapp.Workbooks.Add
        sheet = dosya.Worksheets(1)
        sheet.PageSetup.Orientation = 1
        sheet.PageSetup.LeftMargin = 10
        sheet.PageSetup.RightMargin = 10

        xlapp.Columns("A").columnwidth = 9
        xlapp.Columns("B").columnwidth = 23
        xlapp.Columns("C").columnwidth = 8
        xlapp.Columns("D").columnwidth = 20
        xlapp.Columns("E").columnwidth = 23

        xlapp.Range(xlapp.Cells(1, 1), xlapp.Cells(1, 5)).Merge()
        xlapp.Cells(1, 1).horizontalAlignment = 3
        xlapp.Cells(1, 1).Value = "YERLEŞTİRİLEMEYEN TERCİHLER"

        xlapp.Cells(3, 1).Value = "Numarası"
        xlapp.Cells(3, 2).Value = "Adı Soyadı"
        xlapp.Cells(3, 3).Value = "Sınıfı"
        xlapp.Cells(3, 4).Value = "Seçtiği Ders"
        xlapp.Cells(3, 5).Value = "Öğretmeni"
        Dim sayac As Integer = 0
        For i = 0 To SecimlerDataGridView.Rows.Count - 1
            ' Only rows whose cell at index 9 is "-" are written, and sayac counts them; grid
            ' cells 3, 4, 2, 6 and 7 fill sheet columns A to E.
            If SecimlerDataGridView.Rows(i).Cells(9).Value = "-" Then
                xlapp.Cells(k, 1).Value = SecimlerDataGridView.Rows(i).Cells(3).Value
                xlapp.Cells(k, 2).Value = SecimlerDataGridView.Rows(i).Cells(4).Value
                xlapp.Cells(k, 3).Value = SecimlerDataGridView.Rows(i).Cells(2).Value
                xlapp.Cells(k, 4).Value = SecimlerDataGridView.Rows(i).Cells(6).Value
                xlapp.Cells(k, 5).Value = SecimlerDataGridView.Rows(i).Cells(7).Value
                k = k + 1
                sayac = sayac + 1
            End If

        Next i
        ' After the loop, k is one past the last data row, so the counts go directly below the
        ' list. For example, two matches put them in rows 6 and 7. The first count covers every
        ' grid row, not only the matched ones.
        xlapp.Cells(k, 1).Value = "Toplam Tercih Sayisi : " & SecimlerDataGridView.Rows.Count

        xlapp.Cells(k + 1, 1).Value = "Yerleşmeyen Tercih Sayisi : " & sayac
        ' Borders span from header row 3 to the last data row, k-1; with no matches that is only
        ' row 3.
        With xlapp.Range(xlapp.Cells(3, 1), xlapp.Cells(k - 1, 5)).Borders
            .Color = 0L
        End With
        xlapp.Range(xlapp.Cells(1, 1), xlapp.Cells(1, 1)).select()
        ExcelBekle.Visible = False
        ' Excel is shown to the user and left open.
        xlapp.Visible = True


        GC.Collect()

    End Sub


End Class
