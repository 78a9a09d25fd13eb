' Builds a list of distinct timetable groups and lets the user browse the groups related to one of
' them. Grup_Listesi_Doldur refills the timetable and course tables, then collapses the timetable
' rows into DataGridView1. Each row gets the count from SecimlerTableAdapter.Grup_Secenleri_Say
' and is tinted with kirmizi when that count is under 10. Ogrencileri_Getir then reads the current
' DataGridView1 row, loads its selections into DataGridView2 and copies related DataGridView1 rows
' into DataGridView3, so it has nothing to work on until Grup_Listesi_Doldur has run. Form28_Load
' clears all three grids and sets the column visibility and default filter both methods rely on.
Imports System.Data.OleDb
Imports System.IO.Path

Partial Public Class Form28
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds DataGridView1 with one row per distinct class, teacher, group and short name.
    ''' Columns are 0 class, 1 teacher, 2 course name, 3 group, 4 count, 5 short name and 6
    ''' course code. Both early returns leave the three grids holding their earlier contents.
    ''' </summary>
    Function Grup_Listesi_Doldur()
        ' The sort is set before Fill, so the refilled timetable data is ordered by teacher, short
        ' name, class and group.
        Ders_programiBindingSource.Sort = ("ogretmen, kisa_adi, sinif, grup_adi ASC")
        Ders_programiTableAdapter.Fill(Veriler_belnodorDataSet.ders_programi)
        ' This return comes before the wait label is shown and before any grid is cleared.
        If Ders_programiDataGridView.Rows.Count = 0 Then
            Return Nothing
        End If
        Dim ders_kodu As String
        Dim bulunan_adet As Integer
        Dim grup_adi As String
        Dim kisa_adi As String
        Dim sinifi As String
        Dim satirda_bulunmus As Boolean
        Dim i, j As Integer
        Dim ogretmeni, hds, dersin_adi As String
        ' Refills the course table so the lookup below sees current course rows. With no course
        ' rows there is nothing to match, so the method stops.
        Dersleri_Getir()
        If DerslerDataGridView.Rows.Count = 0 Then
            Return Nothing
        End If
        ' Refresh paints the label at once, because the loop below runs without returning control
        ' to the form.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' DataGridView2 and DataGridView3 are built from DataGridView1 rows, so all three are
        ' emptied together to avoid showing rows from an earlier list.
        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        Dim k As Integer = 0
        ' k is 0, so every timetable row is visited.
        For i = k To Ders_programiDataGridView.Rows.Count - 1
            ' Timetable grid columns read here are 5 teacher, 3 short name, 1 class and 6 group.
            ' Option Strict is off, so the cell values are converted to String implicitly.
            ogretmeni = Ders_programiDataGridView.Rows(i).Cells(5).Value
            kisa_adi = Ders_programiDataGridView.Rows(i).Cells(3).Value
            sinifi = Ders_programiDataGridView.Rows(i).Cells(1).Value
            grup_adi = Ders_programiDataGridView.Rows(i).Cells(6).Value

            satirda_bulunmus = False
            ' Skips a timetable row whose class, teacher, short name and group already appear
            ' in DataGridView1. The column indexes must match the order used in Rows.Add below.
            If DataGridView1.Rows.Count > 0 Then
                For j = 0 To DataGridView1.Rows.Count - 1
                    ' The scan is linear, so each timetable row is compared against every distinct
                    ' row added so far. Example: five timetable rows for the same class, teacher,
                    ' short name and group produce one DataGridView1 row. And evaluates all four
                    ' comparisons, with no short-circuit.
                    If DataGridView1.Rows(j).Cells(0).Value = sinifi And DataGridView1.Rows(j).Cells(1).Value = ogretmeni And DataGridView1.Rows(j).Cells(5).Value = kisa_adi And DataGridView1.Rows(j).Cells(3).Value = grup_adi Then
                        satirda_bulunmus = True
                        Exit For
                    End If
                Next
            End If

            If Not satirda_bulunmus Then
                ' These values are reset for each new distinct row, so a course found for an
                ' earlier row never carries over.
                hds = "" : dersin_adi = "" : ders_kodu = ""
                bulunan_adet = 0
                ' The first matching course row wins. If none matches, the hours, name and code
                ' stay empty.
                For j = 0 To DerslerDataGridView.Rows.Count - 1
                    ' The course is matched on short name (column 2), class (column 3) and teacher
                    ' (column 6). The group is not part of the match, so all groups of the same
                    ' course get the same name and code.
                    If DerslerDataGridView.Rows(j).Cells(2).Value = kisa_adi And DerslerDataGridView.Rows(j).Cells(3).Value = sinifi And DerslerDataGridView.Rows(j).Cells(6).Value = ogretmeni Then
                        hds = DerslerDataGridView.Rows(j).Cells(4).Value
                        dersin_adi = DerslerDataGridView.Rows(j).Cells(1).Value
                        ders_kodu = DerslerDataGridView.Rows(j).Cells(0).Value
                        Exit For
                    End If
                Next
                ' The count is taken per class, course name, teacher and group, in that argument
                ' order.
                bulunan_adet = SecimlerTableAdapter.Grup_Secenleri_Say(sinifi, dersin_adi, ogretmeni, grup_adi)
                DataGridView1.Rows.Add(sinifi, ogretmeni, dersin_adi, grup_adi, bulunan_adet, kisa_adi, ders_kodu)
                ' Example: a count of 9 tints cells 0 to 4. A count of 10 or more leaves the
                ' default colour. Cells 5 and 6 are never tinted, because Form28_Load hides them.
                If bulunan_adet < 10 Then
                    ' j is reused here as the index of the row just added, which is always the
                    ' last one.
                    j = DataGridView1.Rows.Count - 1
                    DataGridView1.Rows(j).Cells(0).Style.BackColor = kirmizi
                    DataGridView1.Rows(j).Cells(1).Style.BackColor = kirmizi
                    DataGridView1.Rows(j).Cells(2).Style.BackColor = kirmizi
                    DataGridView1.Rows(j).Cells(3).Style.BackColor = kirmizi
                    DataGridView1.Rows(j).Cells(4).Style.BackColor = kirmizi
                End If
            End If
        Next
        ' The label is hidden only on this full path. Both early returns happen before it is
        ' shown.
        ExcelBekle.Visible = False

    End Function

    ''' <summary>
    ''' Fills the dersler table that the hidden DerslerDataGridView shows.
    ''' </summary>
    Function Dersleri_Getir()
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)
        ' The value 1 is not read by Grup_Listesi_Doldur.
        Return 1
    End Function

    ''' <summary>
    ''' Refills DataGridView2 and DataGridView3 from the current DataGridView1 row. The selections
    ''' come from the database, while the related rows are copied from DataGridView1 itself, so
    ''' their counts and colours are the ones Grup_Listesi_Doldur computed.
    ''' </summary>
    Function Ogrencileri_Getir()

        Dim kactane As Integer
        Dim dersin_adi, sinif_adi, grup_kodu, kisa_adi As String
        Dim i, j As Integer
        Dim satir As Integer
        Try
            ' When DataGridView1 has no current row, CurrentRow is Nothing and reading Index
            ' throws. The Catch then hides the wait label and leaves before DataGridView2 and
            ' DataGridView3 are cleared.
            satir = DataGridView1.CurrentRow.Index
        Catch ex As Exception
            ExcelBekle.Visible = False
            Exit Function
        End Try
        DataGridView2.Rows.Clear() : DataGridView3.Rows.Clear()
        ' The arguments are class, course name, teacher and group, the same order
        ' Grup_Secenleri_Say receives. DataGridView2 receives secimler grid columns 3, 4, 2 and 5,
        ' in that order.
        SecimlerTableAdapter.Grubu_Secenler(Veriler_belnodorDataSet.secimler, DataGridView1.Rows(satir).Cells(0).Value, DataGridView1.Rows(satir).Cells(2).Value, DataGridView1.Rows(satir).Cells(1).Value, DataGridView1.Rows(satir).Cells(3).Value)
        If SecimlerDataGridView.Rows.Count > 0 Then
            For i = 0 To SecimlerDataGridView.Rows.Count - 1
                DataGridView2.Rows.Add(SecimlerDataGridView.Rows(i).Cells(3).Value, SecimlerDataGridView.Rows(i).Cells(4).Value, SecimlerDataGridView.Rows(i).Cells(2).Value, SecimlerDataGridView.Rows(i).Cells(5).Value)
            Next
        End If
        sinif_adi = DataGridView1.Rows(satir).Cells(0).Value
        ' kisa_adi takes column 1 here, which holds the teacher, so the RadioButton3 test below
        ' compares teachers. Column 5 is not read.
        kisa_adi = DataGridView1.Rows(satir).Cells(1).Value
        dersin_adi = DataGridView1.Rows(satir).Cells(2).Value
        grup_kodu = DataGridView1.Rows(satir).Cells(3).Value
        ' Each filter block runs on its own and adds rows only when its button is checked. This
        ' one copies every row of the same class, including the selected row.
        If RadioButton1.Checked = True Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(0).Value = sinif_adi Then
                    kactane = DataGridView1.Rows(i).Cells(4).Value
                    DataGridView3.Rows.Add(DataGridView1.Rows(i).Cells(0).Value,
                                           DataGridView1.Rows(i).Cells(1).Value,
                                           DataGridView1.Rows(i).Cells(2).Value,
                                           DataGridView1.Rows(i).Cells(3).Value,
                                           kactane, DataGridView1.Rows(i).Cells(5).Value,
                                           DataGridView1.Rows(i).Cells(6).Value)
                    j = DataGridView3.Rows.Count - 1
                    ' Rows under 10 are tinted like DataGridView1. Otherwise Nothing assigned to a
                    ' Color gives its default value, Color.Empty, which clears any earlier tint.
                    If kactane < 10 Then
                        DataGridView3.Rows(j).Cells(0).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(1).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(2).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(3).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(4).Style.BackColor = kirmizi
                    Else
                        DataGridView3.Rows(j).Cells(0).Style.BackColor = Nothing
                        DataGridView3.Rows(j).Cells(1).Style.BackColor = Nothing
                        DataGridView3.Rows(j).Cells(2).Style.BackColor = Nothing
                        DataGridView3.Rows(j).Cells(3).Style.BackColor = Nothing
                        DataGridView3.Rows(j).Cells(4).Style.BackColor = Nothing

                    End If
                End If
            Next
        End If
        ' Narrows the copy to rows with the same class and the same course name, whatever their
        ' teacher or group.
        If RadioButton2.Checked = True Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(0).Value = sinif_adi And dersin_adi = DataGridView1.Rows(i).Cells(2).Value Then
                    kactane = DataGridView1.Rows(i).Cells(4).Value
                    DataGridView3.Rows.Add(DataGridView1.Rows(i).Cells(0).Value,
                                           DataGridView1.Rows(i).Cells(1).Value,
                                           DataGridView1.Rows(i).Cells(2).Value,
                                           DataGridView1.Rows(i).Cells(3).Value,
                                           kactane, DataGridView1.Rows(i).Cells(5).Value,
                                           DataGridView1.Rows(i).Cells(6).Value)
                    j = DataGridView3.Rows.Count - 1
                    If kactane < 10 Then
                        DataGridView3.Rows(j).Cells(0).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(1).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(2).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(3).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(4).Style.BackColor = kirmizi
                    Else
                        DataGridView3.Rows(j).Cells(0).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(1).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(2).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(3).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(4).Style.BackColor = Color.Empty
                    End If

                End If
            Next
        End If

        ' Same class, course name and teacher but a different group, so the selected row itself is
        ' left out. Example: selecting class 9A, course Math, group 1 lists that course's groups 2
        ' and 3 only.
        If RadioButton3.Checked = True Then
            For i = 0 To DataGridView1.Rows.Count - 1
                If DataGridView1.Rows(i).Cells(0).Value = sinif_adi And dersin_adi = DataGridView1.Rows(i).Cells(2).Value And kisa_adi = DataGridView1.Rows(i).Cells(1).Value And grup_kodu <> DataGridView1.Rows(i).Cells(3).Value Then
                    kactane = DataGridView1.Rows(i).Cells(4).Value
                    DataGridView3.Rows.Add(DataGridView1.Rows(i).Cells(0).Value,
                                           DataGridView1.Rows(i).Cells(1).Value,
                                           DataGridView1.Rows(i).Cells(2).Value,
                                           DataGridView1.Rows(i).Cells(3).Value,
                                           kactane,
                                           DataGridView1.Rows(i).Cells(5).Value,
                                           DataGridView1.Rows(i).Cells(6).Value)
                    j = DataGridView3.Rows.Count - 1
                    If kactane < 10 Then
                        DataGridView3.Rows(j).Cells(0).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(1).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(2).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(3).Style.BackColor = kirmizi
                        DataGridView3.Rows(j).Cells(4).Style.BackColor = kirmizi
                    Else
                        DataGridView3.Rows(j).Cells(0).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(1).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(2).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(3).Style.BackColor = Color.Empty
                        DataGridView3.Rows(j).Cells(4).Style.BackColor = Color.Empty
                    End If
                End If
            Next
        End If

    End Function
    ''' <summary>
    ''' Prepares the form before any list is built, so Grup_Listesi_Doldur and Ogrencileri_Getir
    ''' start from empty grids.
    ''' </summary>
    Private Sub Form28_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        guncelle = False
        DataGridView1.Rows.Clear() : DataGridView2.Rows.Clear() : DataGridView3.Rows.Clear()
        ' DataGridView3 is set to accept drag-and-drop.
        DataGridView3.AllowDrop = True
        ' Short name and course code stay in DataGridView1 for the duplicate check and for copying
        ' into DataGridView3, but they are not shown.
        DataGridView1.Columns(5).Visible = False
        DataGridView1.Columns(6).Visible = False
        ' RadioButton3 is the default filter, so Ogrencileri_Getir lists the other groups of the
        ' same course unless the user picks another button.
        RadioButton3.Checked = True
        ' Gun_Adlari is filled with seven entries at indexes 0 to 6.
        Gun_Adlari(0) = "Pazartesi"
        Gun_Adlari(1) = "Sali"
        Gun_Adlari(2) = "Carsamba"
        Gun_Adlari(3) = "Persembe"
        Gun_Adlari(4) = "Cuma"
        Gun_Adlari(5) = "Cumartesi"
        Gun_Adlari(6) = "Pazar"
        ' The wait label starts hidden, and Grup_Listesi_Doldur shows it only while it builds the
        ' list.
        ExcelBekle.Visible = False
    End Sub
End Class
