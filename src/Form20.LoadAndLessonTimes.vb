Partial Public Class Form20
    Inherits System.Windows.Forms.Form

#Region "start"
    ''' <summary>
    ''' Sets the sort on ders_no before filling, then reads the fixed-information grid, so the order
    ''' of these steps matters.
    ''' </summary>
    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Giris_cikis_saatleriBindingSource.Sort = "ders_no"
        Me.Giris_cikis_saatleriTableAdapter.Fill(Me.Veriler_belnodorDataSet.giris_cikis_saatleri)
        Me.Sabit_bilgilerTableAdapter.Fill(Me.Veriler_belnodorDataSet.sabit_bilgiler)

        ' Reads only the first row of the grid, so sabit_bilgiler needs at least one row or
        ' Rows(0) fails.
        kurum = Sabit_bilgilerDataGridView.Rows(0).Cells(0).Value
        kaymakamlik = Sabit_bilgilerDataGridView.Rows(0).Cells(4).Value
        mudur = Me.Sabit_bilgilerDataGridView.Rows(0).Cells(1).Value

        ' Index 0 is Monday; Ders_Zamani_Bul uses the day number from column 7 as the index here,
        ' so day numbers must be 0 to 6.
        gunler(0) = "PAZARTESİ"
        gunler(1) = "SALI"
        gunler(2) = "ÇARŞAMBA"
        gunler(3) = "PERŞEMBE"
        gunler(4) = "CUMA"
        gunler(5) = "CUMARTESİ"
        gunler(6) = "PAZAR"

        CheckBox1.Checked = True
        ExcelBekle.Visible = False

    End Sub
#End Region
#Region "Dersin_zamanını_getir_fonksiyonu"
    Public Function Ders_Zamani_Bul(ByVal sinif As String, ByVal kisa_adi As String, ByVal ogretmen As String, ByVal grupadi As String) As String
        Dim klasik_zamanı As String
        Dim son_ders_no As Integer


        klasik_zamanı = ""
        dersligi = ""
        If Ders_programiDataGridView.Rows.Count > 0 Then
            '****************kayıtlar bulunursa**************************

            For i = 0 To Ders_programiDataGridView.Rows.Count - 1
                ' A row counts only when class, short name, teacher and group all match; each
                ' match adds one "day, lesson" entry.
                If (Ders_programiDataGridView.Rows(i).Cells(1).Value = sinif) _
                And (Ders_programiDataGridView.Rows(i).Cells(3).Value = kisa_adi) _
                And (Ders_programiDataGridView.Rows(i).Cells(5).Value) = ogretmen _
                And (Ders_programiDataGridView.Rows(i).Cells(6).Value) = grupadi Then
                    son_ders_no = Ders_programiDataGridView.Rows(i).Cells(8).Value
                    ' The stored lesson number is zero-based. For example, day 0 with cell 8 = 2
                    ' adds "PAZARTESİ 3. Ders, ".
                    son_ders_no = son_ders_no + 1
                    Dim son_gun_no As Integer
                    son_gun_no = Ders_programiDataGridView.Rows(i).Cells(7).Value
                    klasik_zamanı = klasik_zamanı & gunler(son_gun_no) & " " & son_ders_no & ". Ders, "

                    ' Each match overwrites dersligi, so it keeps the room of the last matching
                    ' row, or "" if no row matched.
                    dersligi = Ders_programiDataGridView.Rows(i).Cells(9).Value
                End If
            Next

            ' Drops the trailing ", ", so "SALI 1. Ders, " becomes "SALI 1. Ders".
            If klasik_zamanı.Length > 2 Then
                klasik_zamanı = klasik_zamanı.Substring(0, klasik_zamanı.Length - 2)
            End If

            Return klasik_zamanı
        End If
        Return klasik_zamanı
    End Function
#End Region
End Class
