' Edits three kinds of stored settings: a weekly grid of lesson start and end times, one row of
' fixed numeric and text values, and a list of classrooms. On load, table adapters fill the
' dataset, and their bound grids are copied into DataGridView1, the NumericUpDown controls and the
' text boxes. The buttons write those controls back through adapter methods. The timetable is the
' exception: its old rows are deleted through the adapter, and the new rows are written with DAO
' straight into the .MDB file in the current directory. Around each longer write, ExcelBekle is
' shown and repainted, then hidden again, as a wait notice.
Imports DAO
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Shared dataset behind every bound grid on the form; each Fill or query call below replaces
    ''' the contents of one of its tables.
    ''' </summary>
    Friend WithEvents Veriler_belnodorDataSet As Kasif_Belnodor.veriler_belnodorDataSet
    Friend WithEvents Sabit_bilgilerTableAdapter As Kasif_Belnodor.veriler_belnodorDataSetTableAdapters.sabit_bilgilerTableAdapter
    ''' <summary>
    ''' Bound to the sabit_bilgiler table; only its row 0 is ever read, cell by cell, in load order.
    ''' </summary>
    Friend WithEvents Sabit_bilgilerDataGridView As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Unbound timetable grid: row 2k holds the start times and row 2k+1 the end times of lesson
    ''' k+1, with one column per day in dway_giris order.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DataGridView1.Rows.Clear()
        ' Thirty-two rows give room for 16 lessons per day, two rows each; Button1 walks these
        ' same rows in pairs when saving.
        DataGridView1.Rows.Add(32)
        For i = 0 To 31 Step 1
            DataGridView1.Rows(i).Height = 18
        Next

        ' Label77 shows the classroom count read from the bound grid after each Fill, here and in
        ' every add or delete handler.
        DersliklerTableAdapter.Fill(Veriler_belnodorDataSet.derslikler)
        TextBox6.Text = ""
        Label77.Text = DersliklerDataGridView.Rows.Count

        ' Gune_Gore_Bul refills the giris_cikis_saatleri table with one day's records, so the
        ' bound grid shows only that day. After sorting on column 0, record i goes to rows 2i and
        ' 2i+1; the third record (i=2), for example, fills rows 4 and 5. A day can hold at most 16
        ' records, because a 17th would index row 32, which is not in the grid.
        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "pazartesi")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(0).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(0).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If

        ' Each later block reruns the same query for the next day string and writes into the next
        ' column, so column index and day order must stay matched with dway_giris in Button1.
        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "sali")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(1).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(1).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If

        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "carsamba")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(2).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(2).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If

        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "persembe")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(3).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(3).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If

        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "cuma")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(4).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(4).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If

        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "cumartesi")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(5).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(5).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If

        ' pazar is the last day and fills column 6, the last column Button1 reads.
        Giris_cikis_saatleriTableAdapter.Gune_Gore_Bul(Veriler_belnodorDataSet.giris_cikis_saatleri, "pazar")
        If Giris_cikis_saatleriDataGridView.Rows.Count > 0 Then
            Giris_cikis_saatleriDataGridView.Sort(Giris_cikis_saatleriDataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
            For i = 0 To Giris_cikis_saatleriDataGridView.Rows.Count - 1
                DataGridView1.Rows(i * 2).Cells(6).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(1).Value
                DataGridView1.Rows(i * 2 + 1).Cells(6).Value = Giris_cikis_saatleriDataGridView.Rows(i).Cells(2).Value
            Next
        End If


        ' The table must hold at least one row, because Rows(0) is read without a check and an
        ' empty table throws here.
        Sabit_bilgilerTableAdapter.Fill(Veriler_belnodorDataSet.sabit_bilgiler)

        ' Cells 0 to 16 map in order to NumericUpDown1 to NumericUpDown17; a stored value outside
        ' a control's Minimum–Maximum range makes the Value assignment throw.
        NumericUpDown1.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(0).Value
        NumericUpDown2.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(1).Value
        NumericUpDown3.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(2).Value
        NumericUpDown4.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(3).Value
        NumericUpDown5.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(4).Value
        NumericUpDown6.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(5).Value
        NumericUpDown7.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(6).Value
        NumericUpDown8.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(7).Value
        NumericUpDown9.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(8).Value
        NumericUpDown10.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(9).Value
        NumericUpDown11.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(10).Value
        NumericUpDown12.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(11).Value
        NumericUpDown13.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(12).Value
        NumericUpDown14.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(13).Value
        NumericUpDown15.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(14).Value
        NumericUpDown16.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(15).Value
        NumericUpDown17.Value = Sabit_bilgilerDataGridView.Rows(0).Cells(16).Value

        ' Cells 17 to 21 go to TextBox4, 3, 2, 1 and 5 in that order, the same order Button3
        ' passes them to Guncelle, so both lists must change together.
        TextBox4.Text = Sabit_bilgilerDataGridView.Rows(0).Cells(17).Value
        TextBox3.Text = Sabit_bilgilerDataGridView.Rows(0).Cells(18).Value
        TextBox2.Text = Sabit_bilgilerDataGridView.Rows(0).Cells(19).Value
        TextBox1.Text = Sabit_bilgilerDataGridView.Rows(0).Cells(20).Value
        TextBox5.Text = Sabit_bilgilerDataGridView.Rows(0).Cells(21).Value

        ' Column 0 is hidden but still holds the classroom key that Button5 reads from the current
        ' row.
        DersliklerDataGridView.Columns(0).Visible = False
        DersliklerDataGridView.Columns(2).Visible = False
        ExcelBekle.Visible = False
    End Sub


    ''' <summary>
    ''' Saves the fixed values: all 22 control values go to one Guncelle call in the same order they
    ''' were loaded.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ExcelBekle.Visible = True
        ' Refresh repaints the label at once, because the save runs on the UI thread and the form
        ' would not otherwise redraw before it ends.
        ExcelBekle.Refresh()
        ' NumericUpDown values are Decimal; Convert.ToInt32 rounds half to even, so 2.5 is stored
        ' as 2 and 3.5 as 4.
        Sabit_bilgilerTableAdapter.Guncelle(Convert.ToInt32(NumericUpDown1.Value), Convert.ToInt32(NumericUpDown2.Value), Convert.ToInt32(NumericUpDown3.Value), Convert.ToInt32(NumericUpDown4.Value), Convert.ToInt32(NumericUpDown5.Value), Convert.ToInt32(NumericUpDown6.Value), Convert.ToInt32(NumericUpDown7.Value), Convert.ToInt32(NumericUpDown8.Value), Convert.ToInt32(NumericUpDown9.Value), Convert.ToInt32(NumericUpDown10.Value), Convert.ToInt32(NumericUpDown11.Value), Convert.ToInt32(NumericUpDown12.Value), Convert.ToInt32(NumericUpDown13.Value), Convert.ToInt32(NumericUpDown14.Value), Convert.ToInt32(NumericUpDown15.Value), Convert.ToInt32(NumericUpDown16.Value), Convert.ToInt32(NumericUpDown17.Value), TextBox4.Text, TextBox3.Text, TextBox2.Text, TextBox1.Text, TextBox5.Text)
        ExcelBekle.Visible = False
        MsgBox("          Bilgileriniz Basariyla Guncellendi.", MsgBoxStyle.OkOnly, "Guncelleme Basarili")

    End Sub

    ''' <summary>
    ''' Saves the whole timetable: it clears the stored table, then writes one record for every
    ''' lesson slot and day, including empty cells.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        Dim gun_ismi As String
        Dim cikis_Saati As String
        Dim giris_Saati As String
        ' The array has eight slots, 0 to 7, of which only 0 to 6 are filled and read.
        Dim dway_giris(7) As String

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        dway_giris(0) = "pazartesi"
        dway_giris(1) = "sali"
        dway_giris(2) = "carsamba"
        dway_giris(3) = "persembe"
        dway_giris(4) = "cuma"
        dway_giris(5) = "cumartesi"
        dway_giris(6) = "pazar"
        '########################## DAO'ya aktarma ################################################

        Dim dbPath As String
        Dim motor As DBEngine
        Dim dbase As Database
        Dim rs As Recordset
        Dim fields() As Field
        Dim ders_no As Integer
        Dim gun As Integer

        ' The path depends on the process's current directory, so the file is looked for wherever
        ' the program was started from.
        dbPath = My.Computer.FileSystem.CurrentDirectory & "\veriler_belnodor.MDB"

        motor = New DBEngine
        dbase = motor.OpenDatabase(dbPath)

        ' Five slots are allocated; slots 0 to 3 hold the Field objects used below.
        ReDim fields(4)

        rs = dbase.OpenRecordset("giris_cikis_saatleri")

        ' The Field objects are fetched once and reused for each AddNew, so every assignment below
        ' targets the new record being built.
        fields(0) = rs.Fields("ders_no")
        fields(1) = rs.Fields("giris")
        fields(2) = rs.Fields("cikis")
        fields(3) = rs.Fields("gun_adi")

        ' All rows are removed once the database and its table are open, before any new one is
        ' written. An exception during the DAO writes below leaves only the rows added so far.
        Giris_cikis_saatleriTableAdapter.Tumunu_Sil()

        ' ders_no is the grid row of a start time; stepping by 2 skips the end-time row, and the
        ' bound Count - 2 keeps ders_no + 1 inside the grid. With 32 rows, ders_no runs 0, 2, …,
        ' 30, and 16 × 7 = 112 records are written.
        For ders_no = 0 To DataGridView1.Rows.Count - 2 Step 2

            For gun = 0 To 6
                gun_ismi = dway_giris(gun)
                ' Cells never edited or loaded hold Nothing, and that is what gets assigned to the
                ' field.
                giris_Saati = DataGridView1.Rows(ders_no).Cells(gun).Value
                cikis_Saati = DataGridView1.Rows(ders_no + 1).Cells(gun).Value

                rs.AddNew()
                ' Turns the grid row into a 1-based lesson number: row 6 gives 6 / 2 + 1 = 4. The
                ' row is always even, so the floating-point division is exact.
                fields(0).Value = ders_no / 2 + 1
                fields(1).Value = giris_Saati
                fields(2).Value = cikis_Saati
                fields(3).Value = gun_ismi
                rs.Update()
            Next

        Next

        dbase.Close()
        '########################## DAO'ya aktarma ################################################



        ExcelBekle.Visible = False
        MsgBox("          Giris-cikis Saatleri Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")


    End Sub

    ''' <summary>
    ''' Opens Form14 modally after resetting its combo box to the first item and checking all seven
    ''' day checkboxes, so each opening starts from the same selection.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Form14.ComboBox1.SelectedIndex = 0
        Form14.CheckBox1.Checked = True
        Form14.CheckBox2.Checked = True
        Form14.CheckBox3.Checked = True
        Form14.CheckBox4.Checked = True
        Form14.CheckBox5.Checked = True
        Form14.CheckBox6.Checked = True
        Form14.CheckBox7.Checked = True

        Form14.ShowDialog()

    End Sub

    ''' <summary>
    ''' Blanks every timetable cell in the grid only; nothing is stored until Button1 saves.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim satir As Integer
        Dim sutun As Integer

        For satir = 0 To DataGridView1.Rows.Count - 1
            For sutun = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Rows(satir).Cells(sutun).Value = ""
            Next
        Next

    End Sub

    ''' <summary>
    ''' Adds a classroom after rejecting an empty name or a name already in the list, then reloads
    ''' the list.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        ' Trim makes a name of only spaces count as empty.
        If Len(Trim(TextBox6.Text)) = 0 Then
            MsgBox("          Derslik Adini Yazmamissiniz. Lutfen Yukaridaki Kutucuga Yeni Eklemek Istediginiz Dersligin Adini Yaziniz.", , "UYARI")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim satir As Integer
        Dim benzersiz_no As String
        If DersliklerDataGridView.Rows.Count > 0 Then
            For satir = 0 To DersliklerDataGridView.Rows.Count - 1
                ' Column 1 holds the classroom name; it is compared with the trimmed input, so
                ' padded input still matches an existing name.
                If DersliklerDataGridView.Rows(satir).Cells(1).Value = Trim(TextBox6.Text) Then
                    MsgBox("          " + TextBox6.Text + " Adli Derslik Sistemde Zaten Kayitlidir.", , "UYARI")
                    ExcelBekle.Visible = False
                    Exit Sub
                End If
            Next
        End If

        ' Builds the classroom key from the current time parts, each zero-padded. For example,
        ' hour 9, minute 5, second 30 and millisecond 7 add "090530007" after the date parts.
        Dim benzersiz_sayiyi_olusturacak_diziyi As String()
        ReDim benzersiz_sayiyi_olusturacak_diziyi(6)
        ' The year is assigned without a format and becomes its plain digits, so the key here has
        ' 4 + 2×5 + 3 = 17 characters.
        benzersiz_sayiyi_olusturacak_diziyi(0) = Now.Year
        benzersiz_sayiyi_olusturacak_diziyi(1) = Now.Month.ToString("00")
        benzersiz_sayiyi_olusturacak_diziyi(2) = Now.Day.ToString("00")
        benzersiz_sayiyi_olusturacak_diziyi(3) = Now.Hour.ToString("00")
        benzersiz_sayiyi_olusturacak_diziyi(4) = Now.Minute.ToString("00")
        benzersiz_sayiyi_olusturacak_diziyi(5) = Now.Second.ToString("00")
        benzersiz_sayiyi_olusturacak_diziyi(6) = Now.Millisecond.ToString("000")
        benzersiz_no = String.Concat(benzersiz_sayiyi_olusturacak_diziyi)

        ' Inserts key, trimmed name and the fixed third value 40, then refills the table so the
        ' grid and Label77 show the new row.
        DersliklerTableAdapter.Insert(benzersiz_no, Trim(TextBox6.Text), 40)
        DersliklerTableAdapter.Fill(Veriler_belnodorDataSet.derslikler)
        Label77.Text = DersliklerDataGridView.Rows.Count
        ExcelBekle.Visible = False
        MsgBox("          " + TextBox6.Text + " Adli Dersliginiz Sisteme Basariyla Eklendi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        ' The name box is cleared only after a successful insert; on a rejected duplicate the
        ' typed text stays.
        TextBox6.Text = ""

    End Sub

    ''' <summary>
    ''' Deletes the selected classroom by its key after a Yes/No confirmation, then reloads the
    ''' list.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click


        ' An empty list exits before CurrentRow is read.
        If DersliklerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        If MsgBox("          " & DersliklerDataGridView.CurrentRow.Cells(1).Value & " Adli Derslik Sistemden Kalici Olarak Silinecektir. Eskiden Yaptiginiz Ders Programlari Bu Silme Isleminden Etkilenmeyecektir. Yeni Yapacaginiz Ders Programlarinda Bu Derslik Artik Gorulmeyecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "SILME ONAYI") = vbNo Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim benzersiz_no As String
        ' The key comes from hidden column 0 of the current row, the same key Button18 generated
        ' for it.
        benzersiz_no = DersliklerDataGridView.CurrentRow.Cells(0).Value

        DersliklerTableAdapter.Sil(benzersiz_no)
        DersliklerTableAdapter.Fill(Veriler_belnodorDataSet.derslikler)
        Label77.Text = DersliklerDataGridView.Rows.Count
        ExcelBekle.Visible = False
        MsgBox("          Dersliginiz Sistemden Basariyla Silindi.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub

    ''' <summary>
    ''' Deletes every classroom after confirmation; the count label is set to "0" directly instead
    ''' of being read back from the grid.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        If DersliklerDataGridView.Rows.Count = 0 Then
            Exit Sub
        End If
        If MsgBox("          Sisteme Kayitli Tum Derslikler Kalici Olarak Silinecektir. Eskiden Yaptiginiz Ders Programlari Bu Silme Isleminden Etkilenmeyecektir. Yeni Yapacaginiz Ders Programlarinda Bu Derslikler Artik Gorulmeyecektir. Devam Edip Silme Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "SILME ONAYI") = vbNo Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        DersliklerTableAdapter.Tumunu_Sil()
        DersliklerTableAdapter.Fill(Veriler_belnodorDataSet.derslikler)
        Label77.Text = "0"
        ExcelBekle.Visible = False
        MsgBox("          Tum Derslikleriniz Sistemden Basariyla Silindi.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub

    ''' <summary>
    ''' Opens the help video address with the system's default handler; any exception from
    ''' Process.Start is caught and dropped, so a failure shows nothing to the user.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim adres As String = "https://www.videos.example/videolar/belnodor/02_Sabit_Bilgiler.mp4"
        Try
            System.Diagnostics.Process.Start(adres)
        Catch ex As Exception
        End Try
    End Sub

End Class
