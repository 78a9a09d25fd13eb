' Lets the user set how many groups each course is split into, checks those counts against the
' weekly hour limit, and saves them. On load, the course table is copied into DataGridView5 and
' DataGridView1 is built with one row per distinct teacher and course pair. The group counts are
' then summed into that list. Any change to a group count in column 4 of DataGridView5, whether
' typed or filled by Button2, reruns that sum and recolours every pair whose total exceeds the
' limit shown in Label4. Saving is refused while any pair is red, and a save empties the stored
' timetable tables.
Option Explicit On

Public Class Form15
    ''' <summary>
    ''' The row colours also act as state: Button3 decides whether saving is allowed by reading the
    ''' red back colour, so these two colours must stay distinct.
    ''' </summary>
    Dim kirmizi As Color = Color.FromArgb(255, 128, 128)
    Dim beyaz As Color = Color.FromArgb(255, 255, 255)

    ''' <summary>
    ''' Stays False while the form loads, so the CellValueChanged handler does not recalculate
    ''' before DataGridView1 exists; it is set True once loading is done.
    ''' </summary>
    Dim HesapYap As Boolean

    ''' <summary>
    ''' Rebuilds DataGridView1 from DataGridView5 with one row per distinct pair of teacher (cell 2)
    ''' and course (cell 1), each with a zero total. The first row is added without a search, and
    ''' each later row is compared against every pair added so far. Returns 1 in every case.
    ''' </summary>
    Public Function Ogretmenler_Listesi_Doldur()
        DataGridView1.Rows.Clear()

        If DataGridView5.Rows.Count = 0 Then
            Return 1
        End If

        Dim DersAdi As String
        Dim n As Integer
        Dim i As Integer

        Dim OgrSayi As Integer = 0

        Dim OgretmenAdi As String
        Dim Bulundu As Boolean


        DataGridView1.Rows.Add(DataGridView5.Rows(0).Cells(2).Value, _
                                     DataGridView5.Rows(0).Cells(1).Value, _
                                     OgrSayi)

        If DataGridView5.Rows.Count = 1 Then
            Return 1
        End If

        For n = 1 To DataGridView5.Rows.Count - 1
            DersAdi = DataGridView5.Rows(n).Cells(1).Value
            OgretmenAdi = DataGridView5.Rows(n).Cells(2).Value

            Bulundu = False
            For i = 0 To DataGridView1.Rows.Count - 1
                If OgretmenAdi = DataGridView1.Rows(i).Cells(0).Value And _
                    DersAdi = DataGridView1.Rows(i).Cells(1).Value Then
                    Bulundu = True
                    Exit For
                End If
            Next

            If Bulundu = False Then
                DataGridView1.Rows.Add(DataGridView5.Rows(n).Cells(2).Value, _
                                     DataGridView5.Rows(n).Cells(1).Value, _
                                     OgrSayi)
            End If
        Next

        Return 1
    End Function

    ' An emptied group-count cell counts as no group.
    Private Function Grup_Sayisi(ByVal n As Integer) As Integer
        ' Both the recalculation and the save call this, so a blank cell is summed as zero and
        ' also stored as zero.
        If IsNumeric(DataGridView5.Rows(n).Cells(4).Value) Then Return DataGridView5.Rows(n).Cells(4).Value
        Return 0
    End Function

    ''' <summary>
    ''' Zeroes every pair total and then adds the group count of each DataGridView5 row whose
    ''' teacher and course match. For example, two rows for the same pair with 2 and 3 groups give a
    ''' total of 5.
    ''' </summary>
    Public Function Ogretmen_Liste_Hesapla()
        Dim DersAdi As String
        Dim OgrSayi, n, i, GrupSayi As Integer
        Dim OgretmenAdi As String

        OgrSayi = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(2).Value = OgrSayi
        Next

        For n = 0 To DataGridView5.Rows.Count - 1
            DersAdi = DataGridView5.Rows(n).Cells(1).Value
            OgretmenAdi = DataGridView5.Rows(n).Cells(2).Value
            GrupSayi = Grup_Sayisi(n)
            For i = 0 To DataGridView1.Rows.Count - 1
                If OgretmenAdi = DataGridView1.Rows(i).Cells(0).Value And _
                    DersAdi = DataGridView1.Rows(i).Cells(1).Value Then
                    OgrSayi = DataGridView1.Rows(i).Cells(2).Value
                    OgrSayi = OgrSayi + GrupSayi
                    DataGridView1.Rows(i).Cells(2).Value = OgrSayi
                End If
            Next
        Next

        ' The limit is the weekly hour count held in Label4. With a limit of 20, a pair totalling
        ' 21 turns red and one totalling 20 stays white.
        GrupSayi = Label4.Text
        Dim toplam As Integer
        toplam = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            OgrSayi = DataGridView1.Rows(i).Cells(2).Value
            toplam = toplam + OgrSayi
            If OgrSayi > GrupSayi Then
                DataGridView1.Rows(i).Cells(0).Style.BackColor = kirmizi
                DataGridView1.Rows(i).Cells(1).Style.BackColor = kirmizi
                DataGridView1.Rows(i).Cells(2).Style.BackColor = kirmizi
            Else
                DataGridView1.Rows(i).Cells(0).Style.BackColor = beyaz
                DataGridView1.Rows(i).Cells(1).Style.BackColor = beyaz
                DataGridView1.Rows(i).Cells(2).Style.BackColor = beyaz
            End If
        Next

        ' Label12 therefore shows the sum of every group count on the list.
        Label12.Text = toplam

        Return 1
    End Function

    Private Sub Form15_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Musait_saatlerTableAdapter.Fill(Veriler_belnodorDataSet.musait_saatler)
        DerslerTableAdapter.Fill(Veriler_belnodorDataSet.dersler)

        ' The limit comes from column 2 of the first available-hours row. When that table is empty
        ' the limit is "0", so every pair with at least one group turns red.
        If Musait_saatlerDataGridView.Rows.Count > 0 Then
            Label4.Text = Musait_saatlerDataGridView.Rows(0).Cells(2).Value
        Else
            Label4.Text = "0"
        End If
        CheckBox1.Checked = True
        HesapYap = False
        ' Column 5 holds the course key from dersler column 0, which Button3 uses for the update,
        ' so it is kept but hidden.
        DataGridView5.Columns(5).Visible = False

        DerslerDataGridView.Sort(DerslerDataGridView.Columns(3), System.ComponentModel.ListSortDirection.Ascending)
        DataGridView5.Rows.Clear()

        If DerslerDataGridView.Rows.Count > 0 Then
            Dim n As Integer
            Dim grupsayi As Integer
            Dim GrupMevcudu As Integer
            For n = 0 To DerslerDataGridView.Rows.Count - 1
                ' Cells 3 and 4 of DataGridView5 take dersler columns 5 and 7. Column 4 is the
                ' editable group count that the totals and the save both read.
                grupsayi = DerslerDataGridView.Rows(n).Cells(5).Value
                GrupMevcudu = DerslerDataGridView.Rows(n).Cells(7).Value
                DataGridView5.Rows.Add(DerslerDataGridView.Rows(n).Cells(3).Value, _
                                       DerslerDataGridView.Rows(n).Cells(1).Value, _
                                       DerslerDataGridView.Rows(n).Cells(6).Value, _
                                       grupsayi, GrupMevcudu, _
                                       DerslerDataGridView.Rows(n).Cells(0).Value)
            Next
        End If

        ' The order matters because totals can only be added into a pair list that already exists.
        Ogretmenler_Listesi_Doldur()
        Ogretmen_Liste_Hesapla()

        HesapYap = True

        ExcelBekle.Visible = False
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        MsgBox("          Olusturulabilecek Maksimum Grup Sayisi Daha Once Ana Sayfadaki (Kurs Gun ve Saatleri) Bolumunden Belirlemis Oldugunuz Kurs Saat Sayisi Kadar Olabilir. " & _
               "Ornegin Haftada Toplam 20 Saat Kurs Acmissaniz, Bir Dersi 21 Gruba Ayiramazsiniz.", MsgBoxStyle.OkOnly, "BILGI")
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim GrupMevcudu, Grupsayi, toplam, n As Integer

        If DataGridView5.Rows.Count = 0 Then Exit Sub

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Label4 text is converted to an integer here and caps each computed count.
        toplam = Label4.Text 'Haftanin Toplam Saat Sayisi
        GrupMevcudu = NumericUpDown1.Value

        For n = 0 To DataGridView5.Rows.Count - 1
            Dim Mevcut As Integer = DataGridView5.Rows(n).Cells(3).Value
            If Mevcut = GrupMevcudu Then
                Grupsayi = 1
            Else
                ' With a group size of 20: a value of 20 gives 1, 45 gives Int(2.25)+1 = 3, and 40
                ' gives Int(2)+1 = 3.
                Grupsayi = Int(Mevcut / GrupMevcudu) + 1
            End If
            If Grupsayi > toplam Then Grupsayi = toplam
            ' When CheckBox1 is ticked, a remainder below 10 is folded into the other groups. For
            ' 45 the remainder is 5, so 3 becomes 2; for 40 it is 0, so 3 also becomes 2. Values
            ' under 10 and exact matches are left unchanged. This runs after the cap, so a capped
            ' count can end one below it.
            If CheckBox1.Checked = True Then
                If Mevcut Mod GrupMevcudu < 10 And Mevcut Mod GrupMevcudu >= 0 And Mevcut >= 10 And Mevcut <> GrupMevcudu Then
                    Grupsayi = Grupsayi - 1
                End If
            End If
            ' Because HesapYap is True by now, each write raises CellValueChanged and reruns the
            ' totals for that row. The call after the loop leaves the final totals and colours in
            ' place.
            DataGridView5.Rows(n).Cells(4).Value = Grupsayi
        Next
        Ogretmen_Liste_Hesapla()

        ExcelBekle.Visible = False
    End Sub


    Private Sub DataGridView5_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        If HesapYap = True Then
            Select Case e.ColumnIndex
                Case 4
                    Ogretmen_Liste_Hesapla()
            End Select
        End If
    End Sub

    ' Karakter disi girilisi engellemek icin
    Private Sub dataGridView5_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView5.EditingControlShowing
        ' The grid reuses its editing control, so removing the handler before adding it keeps
        ' exactly one attachment instead of one more per edit.
        Dim tb As TextBox = CType(e.Control, TextBox)
        RemoveHandler tb.KeyPress, AddressOf txtEdit_Keypress
        AddHandler tb.KeyPress, AddressOf txtEdit_Keypress
    End Sub

    Private Sub txtEdit_Keypress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        Console.WriteLine("KeyPress " & e.KeyChar.ToString())
        Dim i As Integer = DataGridView5.CurrentCell.ColumnIndex

        ' Only column 4 is filtered: digits and backspace pass, and every other key is swallowed.
        ' Keys in other columns are not checked.
        Select Case i
            Case 4
                If (IsNumeric(e.KeyChar.ToString()) Or e.KeyChar = ControlChars.Back) Then
                    Console.WriteLine("KeyPress number")
                    e.Handled = False
                Else
                    Console.WriteLine("Enter Numbers Only")
                    e.Handled = True
                End If
        End Select
    End Sub
    ' Karakter disi girilisi engellemek icin


    Private Sub DataGridView1_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridView1.SelectionChanged
        ' Keeps DataGridView1 unselected so that a selection highlight never hides the red or
        ' white colouring.
        DataGridView1.ClearSelection()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim DersKodu As String
        Dim GrupSayi As Integer
        Dim KivirimVar As Boolean = False
        Dim n As Integer

        If DataGridView5.Rows.Count = 0 Then Exit Sub
        If MsgBox("          Son Yaptiginiz Guncel Grup Sayilari Sisteme Islenecektir." & vbCr & vbCr & _
                    "DIKKAT : Bu Islem Tum Ders Programini Etkileyebilecek Bir Islem Oldugundan, " & _
                    "Daha Once Yaptiginiz Ogretmen ve Ogrenci Ders Programi Varsa Tumu SILINECEKTIR." & _
                    " Grup Sayilarini Belirleme Islemi Ders Programi Yapmadan Once Kararlastirilmasi Gereken Bir Kriterdir." & vbCr & vbCr & _
                    "          Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "UYARI") = MsgBoxResult.No Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' This check relies on the colours from the last Ogretmen_Liste_Hesapla run. One red pair
        ' stops the save before anything is written.
        For n = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(n).Cells(0).Style.BackColor = kirmizi Then
                KivirimVar = True
                Exit For
            End If
        Next
        If KivirimVar = True Then
            ExcelBekle.Visible = False
            MsgBox("          Listenizde Kirmizi Ile Gosterilmis Ogretmen(ler) Var. Bu Ogretmenler Icin Olusturulmus Olan Grup Sayisi, Kurumunuzun Haftalik Kurs Saat Sayisindan Fazla Oldugu Icin Bu Haliyle Kayit Islemi Yapip Program Olusturmaniz Mumkun Degildir.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Group counts are written first, each keyed by hidden column 5, and only then are the
        ' five dependent tables emptied.
        For n = 0 To DataGridView5.Rows.Count - 1
            DersKodu = DataGridView5.Rows(n).Cells(5).Value
            GrupSayi = Grup_Sayisi(n)
            DerslerTableAdapter.Grup_Sayisi_Guncelle(GrupSayi, DersKodu)
        Next

        Yerlesmeyen_derslerTableAdapter.Tumunu_Sil()
        Ders_programi_ogrenciTableAdapter.Tumunu_Sil()
        Ders_programiTableAdapter.Tumunu_Sil()
        AnalizTableAdapter.Tumunu_Sil()
        CakisanlarTableAdapter.Tumunu_Sil()

        ExcelBekle.Visible = False
        MsgBox("          Gruplariniz Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim vurl As String = "https://www.evrivex.example/videolar/belnodor/09_Dersleri_Gruplandirma.mp4"
        Try
            ' Any failure to open the address is ignored and the form stays as it is.
            System.Diagnostics.Process.Start(vurl)
        Catch ex As Exception

        End Try
    End Sub
End Class
