''' <summary>
''' Exercises Form19, which assigns students' course selections to course groups and saves them with
''' their lesson times. Veri seeds courses, a timetable, open hours and one secimler row per student
''' and course; Ac seeds and shows the form. Most tests press Button12 to run the automatic
''' assignment before checking grids or saved tables. Sec, FutbolGruplari and Birak drive the grids
''' the way a user would, with Birak raising the drop handler directly, while Tablo flattens query
''' results into strings for comparison.
''' </summary>
Public Class Form19Tests
    Inherits Ortam

    ' Grade 9: Resim (1 group) and Satranc (1 group) meet on Monday hour 1, as does GRUP 2 of Futbol
    ' (2 groups; GRUP 1 is Tuesday hour 0). Ada takes all three, so Resim and Satranc clash for her;
    ' Bora, Cem and Deniz take Satranc and Futbol, so only Futbol GRUP 1 suits them. Grade 10 Dans
    ' has no students and heads the course lists.
    Private Sub Veri(ByVal acikSaat As Integer)
        ' The last value of each dersler row is its group count, which matches the groups given in
        ' ders_programi: only Futbol has 2.
        Dim s As String = "INSERT INTO dersler VALUES ('1','Satranc','SATRANC','9',1,4,'Ali Kaya',1), ('2','Resim','RESIM','9',1,1,'Ayse Ak',1), ('3','Futbol','FUTBOL','9',1,6,'Can Er',2), ('4','Dans','DANS','10',1,0,'Dilek Su',1);" &
            "INSERT INTO ders_programi VALUES ('p1','9','Resim','RESIM','t2','Ayse Ak','GRUP 1',0,1,'-'), ('p2','9','Satranc','SATRANC','t1','Ali Kaya','GRUP 1',0,1,'-'), ('p3','9','Futbol','FUTBOL','t3','Can Er','GRUP 1',1,0,'-'), ('p4','9','Futbol','FUTBOL','t3','Can Er','GRUP 2',0,1,'-');" &
            "INSERT INTO musait_saatler VALUES (6,0," & acikSaat & "), (6,1," & acikSaat & ");"
        Dim ogr = {"101|Ada Bal|Resim,Satranc,Futbol", "102|Bora Can|Satranc,Futbol", "103|Cem Dag|Satranc,Futbol", "104|Deniz Ek|Satranc,Futbol", "105|Ece Fil|Futbol", "106|Fatih Gul|Futbol"}
        Dim hoca As New Dictionary(Of String, String) From {{"Satranc", "Ali Kaya"}, {"Resim", "Ayse Ak"}, {"Futbol", "Can Er"}}
        For Each o In ogr
            ' Each entry is number|name|courses, split first on "|" and then the course list on
            ' ",".
            Dim p = o.Split("|"c), dersler = p(2).Split(","c)
            For Each d In dersler
                ' The student's course count becomes sectigi_ders_say on each of that student's
                ' rows, and the selection code is the number followed by the course, e.g.
                ' "101Resim"; every row starts at group "-".
                s &= String.Format("INSERT INTO secimler VALUES ('{0}{3}','9','9-A','{0}','{1}',{2},'{3}','{4}',0,'-');", p(0), p(1), dersler.Length, d, hoca(d))
            Next
        Next
        Calistir(s)
    End Sub

    Private Function Ac(ByVal acikSaat As Integer) As Form19
        Veri(acikSaat)
        Dim form = Formlar.Form19
        form.Show()
        Return form
    End Function

    Private Sub Sec(ByVal grid As DataGridView, ByVal sutun As Integer, ByVal deger As String)
        ' First throws if no row holds the value, so a misspelt name fails right here instead of
        ' leaving the old selection current.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(sutun).Value) = deger).Cells(sutun)
    End Sub

    ' The groups of Futbol's students as DataGridView1 shows them, e.g. "GRUP 1:4,GRUP 2:2".
    Private Function FutbolGruplari(ByVal form As Form19) As String
        Sec(form.DataGridView5, 4, "Futbol")
        ' Rows are grouped on the group column (index 3) and ordered by group name, so the result
        ' does not depend on the order in which the grid lists students.
        Return String.Join(",", form.DataGridView1.Rows.Cast(Of DataGridViewRow)().GroupBy(Function(r) CStr(r.Cells(3).Value)).OrderBy(Function(g) g.Key).Select(Function(g) g.Key & ":" & g.Count()))
    End Function

    Private Function Tablo(ByVal sql As String) As String
        ' Columns are joined with "," and rows with ";", so a one-cell result such as a count
        ' comes back as just its number.
        Return String.Join(";", Sorgu(sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    ' Drops row `satir` of the student's courses on group row `grup`, as the mouse would.
    Private Sub Birak(ByVal form As Form19, ByVal satir As Integer, ByVal grup As Integer)
        form.DataGridView4.CurrentCell = form.DataGridView4.Rows(satir).Cells(0)
        form.DataGridView4.Rows(satir).Selected = True
        Dim hucre = form.DataGridView6.GetCellDisplayRectangle(0, grup, False)
        ' DragEventArgs carries screen coordinates, so a point 5 pixels inside the target row's
        ' first cell is converted with PointToScreen; the data object carries the source row
        ' index.
        Dim nokta = form.DataGridView6.PointToScreen(New Drawing.Point(hucre.X + 5, hucre.Y + 5))
        Dim e As New DragEventArgs(New DataObject(CObj(satir)), 0, nokta.X, nokta.Y, DragDropEffects.Copy, DragDropEffects.Copy)
        Olay(form.DataGridView6, "OnDragDrop", e)
    End Sub

    <Fact>
    Public Sub Acilista_toplamlar_gorunur_acik_saat_azsa_Form31_cakisabilecek_siniflari_gosterir()
        Dim form = Ac(1)
        ' 4 matches the four courses and 11 the 3 + 2 + 2 + 2 + 1 + 1 selections; Label17 is the
        ' count still without a group, which is why it falls to 0 after an assignment.
        Assert.Equal({"4", "11", "11"}, {form.Label12.Text, form.Label16.Text, form.Label17.Text})
        Dim satirlar As String = Nothing
        Yanitla(Sub() form.Button12.PerformClick(), Function(f)
                                                        Dim ozet = CType(f, Form31)
                                                        ' Each Form31 row is recorded as its first and third
                                                        ' cells plus whether its second cell has the red
                                                        ' back colour, after Label2's text.
                                                        satirlar = ozet.Label2.Text & "|" & String.Join("|", ozet.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value & "," & r.Cells(2).Value & "," & (r.Cells(1).Style.BackColor = Drawing.Color.FromArgb(237, 28, 36))))
                                                        Return DialogResult.OK
                                                    End Function)
        ' The grade-10 row is listed first as Uygun, and both grade-9 rows are flagged Cakisma
        ' Yasanabilir in red.
        Assert.Equal("1|10. Sinif,Uygun,False|9. Sinif,Cakisma Yasanabilir,True|9. Sinif,Cakisma Yasanabilir,True", satirlar)
        ' Label17 is still 11, so with acikSaat at 1 nothing was assigned.
        Assert.Equal("11", form.Label17.Text)
    End Sub

    <Fact>
    Public Sub Park_edilen_paneller_pencerenin_disinda_kalir()
        Dim form = Ac(20)
        ' Bounds are in the form's client coordinates, so no overlap with ClientRectangle means
        ' each panel lies entirely outside the visible area.
        Assert.False(form.ClientRectangle.IntersectsWith(form.Panel4.Bounds))
        Assert.False(form.ClientRectangle.IntersectsWith(form.Panel5.Bounds))
    End Sub

    <Fact>
    Public Sub Otomatik_atama_cakisani_kaydeder_ve_kutu_isaretliyse_gruplari_dengeler()
        Dim form = Ac(20)
        form.CheckBox2.Checked = False
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        ' Ada's Resim and Satranc both fall on Monday hour 1, so she is the only student with a
        ' clash and the single row in cakisanogrenciler.
        Assert.Contains("Dersi Cakisan Ogrenci Sayisi : 1", Mesajlar.Last())
        Assert.Equal("101,Ada Bal,9", String.Join(",", form.cakisanogrenciler.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value)))
        ' Ada, Bora, Cem and Deniz fit only GRUP 1 without a clash, because GRUP 2 meets on Monday
        ' hour 1; unbalanced, the split is 5 to 1. Label17 at 0 shows every selection got a group,
        ' the clashing one included.
        Assert.Equal("GRUP 1:5,GRUP 2:1", FutbolGruplari(form))
        Assert.Equal("0", form.Label17.Text)
        form.CheckBox2.Checked = True
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        ' With CheckBox2 checked, one optimisation moves a student from GRUP 1 to GRUP 2, giving 4
        ' to 2, while the clash count stays at 1.
        Assert.Contains("Gerceklestirilen Optimizasyon Sayisi : 1", Mesajlar.Last())
        Assert.Contains("Dersi Cakisan Ogrenci Sayisi : 1", Mesajlar.Last())
        Assert.Equal("GRUP 1:4,GRUP 2:2", FutbolGruplari(form))
    End Sub

    ' Yuzme's two groups both meet on Monday hour 1, where Ada has Resim and Bora Satranc, so
    ' neither is placed in the first pass; the clash pass then spreads them over both groups.
    <Fact>
    Public Sub Cakisma_turu_ogrencileri_bos_gruba_da_dagitir()
        Calistir("INSERT INTO dersler VALUES ('5','Yuzme','YUZME','9',1,2,'Eda Oz',2);" &
                 "INSERT INTO ders_programi VALUES ('p5','9','Yuzme','YUZME','t5','Eda Oz','GRUP 1',0,1,'-'), ('p6','9','Yuzme','YUZME','t5','Eda Oz','GRUP 2',0,1,'-');" &
                 "INSERT INTO secimler VALUES ('101Yuzme','9','9-A','101','Ada Bal',4,'Yuzme','Eda Oz',0,'-'), ('102Yuzme','9','9-A','102','Bora Can',3,'Yuzme','Eda Oz',0,'-');")
        Dim form = Ac(20)
        form.CheckBox2.Checked = False
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        Sec(form.DataGridView5, 4, "Yuzme")
        Assert.Equal("GRUP 1,GRUP 2", String.Join(",", form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(3).Value)).OrderBy(Function(g) g)))
    End Sub

    <Fact>
    Public Sub Kaydet_yedek_alip_gruplari_yazar_ve_yeniden_acilista_gosterir()
        Dim form = Ac(20)
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        ' After the Yes answer Button4 saves, closes the form and leaves a copy of the database
        ' file in the Geciciyedek folder under Klasor.
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.Yes))
        Assert.True(form.IsDisposed)
        Assert.True(IO.File.Exists(IO.Path.Combine(Klasor, "Geciciyedek", "veriler_belnodor.mdb")))
        Assert.Equal("GRUP 1,4;GRUP 2,2", Tablo("SELECT grup, COUNT(*) FROM secimler WHERE dersin_adi = 'Futbol' GROUP BY grup ORDER BY grup"))
        ' No selection is left at "-" after saving, and Ada's clash is written to cakisanlar.
        Assert.Equal("0", Tablo("SELECT COUNT(*) FROM secimler WHERE grup = '-'"))
        Assert.Equal("101,Ada Bal,9", Tablo("SELECT * FROM cakisanlar"))
        ' Each placed selection gets one row per lesson of its group. Ada's Futbol GRUP 1 meets
        ' Tuesday (gun 1) hour 0, while Resim and Satranc share Monday hour 1. Every group here
        ' has one lesson, so the 11 selections give 11 rows.
        Assert.Equal("FUTBOL,1,0,Sali,GRUP 1,9-A;RESIM,0,1,Pazartesi,GRUP 1,9-A;SATRANC,0,1,Pazartesi,GRUP 1,9-A", Tablo("SELECT dersin_kisa_adi, gun, saat, gun_adi, grup, sinif_adi FROM ders_programi_ogrenci WHERE numarasi = '101' ORDER BY dersin_kisa_adi"))
        Assert.Equal("11", Tablo("SELECT COUNT(*) FROM ders_programi_ogrenci"))
        form = Formlar.Form19
        form.Show()
        ' On reopening, the saved groups are read back: nothing is unplaced and Futbol keeps its 4
        ' to 2 split.
        Assert.Equal("0", form.Label17.Text)
        Assert.Equal("GRUP 1:4,GRUP 2:2", FutbolGruplari(form))
    End Sub

    <Fact>
    Public Sub Manuel_yerlestirme_tasir_cakisani_reddeder_Button8_ogrencinin_gruplarini_siler()
        Dim form = Ac(20)
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        form.Button6.PerformClick()
        Sec(form.DataGridView2, 3, "Futbol")
        Sec(form.DataGridView3, 2, "Fatih Gul")
        ' Fatih's only course is row 0 of DataGridView4; dropping it on group row 0 moves him from
        ' GRUP 2 into GRUP 1, so the counts in DataGridView6 go from 4 and 2 to 5 and 1.
        Yanitla(Sub() Birak(form, 0, 0))
        Assert.Equal("GRUP 1", form.DataGridView4.Rows(0).Cells(2).Value)
        Assert.Equal({5, 1}, {CInt(form.DataGridView6.Rows(0).Cells(1).Value), CInt(form.DataGridView6.Rows(1).Cells(1).Value)})
        Sec(form.DataGridView3, 2, "Bora Can")
        ' Bora's Satranc is on Monday hour 1, the time of Futbol GRUP 2, so the drop is refused
        ' with a Cakisma Yasanacaktir message.
        Yanitla(Sub() Birak(form, form.DataGridView4.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "Futbol").Index, 1))
        Assert.Contains("Cakisma Yasanacaktir", Mesajlar.Last())
        ' Button8, after Yes, clears every group of the selected student, putting both of Bora's
        ' courses back to "-"; Label21 then reads 2.
        Yanitla(Sub() form.Button8.PerformClick(), Cevap(DialogResult.Yes))
        Assert.Equal({"-", "-"}, form.DataGridView4.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)).ToArray())
        Assert.Equal("2", form.Label21.Text)
        form.Button7.PerformClick()
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.Yes))
        ' After saving, Fatih's move is stored along with its Tuesday hour 0 lesson row, while
        ' Bora keeps no group and no lesson rows.
        Assert.Equal("Futbol,GRUP 1", Tablo("SELECT dersin_adi, grup FROM secimler WHERE numarasi = '106'"))
        Assert.Equal("Futbol,-;Satranc,-", Tablo("SELECT dersin_adi, grup FROM secimler WHERE numarasi = '102' ORDER BY dersin_adi"))
        Assert.Equal("GRUP 1,1,0|0", Tablo("SELECT grup, gun, saat FROM ders_programi_ogrenci WHERE numarasi = '106'") & "|" & Tablo("SELECT COUNT(*) FROM ders_programi_ogrenci WHERE numarasi = '102'"))
    End Sub

    ' Tiyatro has no lessons in the timetable, so a move into its group adds no lesson rows.
    <Fact>
    Public Sub Manuel_tasima_dersi_olmayan_gruba_da_kaydedilir()
        Calistir("INSERT INTO dersler VALUES ('6','Tiyatro','TIYATRO','9',1,1,'Oya Ay',1);" &
                 "INSERT INTO secimler VALUES ('106Tiyatro','9','9-A','106','Fatih Gul',2,'Tiyatro','Oya Ay',0,'-');")
        Dim form = Ac(20)
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        form.Button6.PerformClick()
        Sec(form.DataGridView2, 3, "Tiyatro")
        Sec(form.DataGridView3, 2, "Fatih Gul")
        ' Tiyatro's row is found by name because Fatih now has two courses in DataGridView4.
        Yanitla(Sub() Birak(form, form.DataGridView4.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "Tiyatro").Index, 0))
        form.Button7.PerformClick()
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.Yes))
        Assert.Equal("GRUP 1", Tablo("SELECT grup FROM secimler WHERE numarasi = '106' AND dersin_adi = 'Tiyatro'"))
    End Sub

    <Fact>
    Public Sub Kaydetmeden_cik_hayirda_kalir_evette_kaydetmeden_kapanir()
        Dim form = Ac(20)
        Yanitla(Sub() form.Button12.PerformClick(), Cevap(DialogResult.OK))
        ' Button5 asks before closing without saving: No keeps the form open, Yes disposes it.
        Yanitla(Sub() form.Button5.PerformClick(), Cevap(DialogResult.No))
        Assert.False(form.IsDisposed)
        Yanitla(Sub() form.Button5.PerformClick(), Cevap(DialogResult.Yes))
        Assert.True(form.IsDisposed)
        ' The earlier automatic assignment is discarded: no lesson rows exist and all 11
        ' selections are still at "-".
        Assert.Equal("0,11", Tablo("SELECT (SELECT COUNT(*) FROM ders_programi_ogrenci), (SELECT COUNT(*) FROM secimler WHERE grup = '-')"))
    End Sub
End Class
