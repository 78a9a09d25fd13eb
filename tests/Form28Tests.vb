''' <summary>
''' Tests the group editor, which lists every course group with its student count and moves students
''' between groups of one course by drag and drop. It can also close a group. Ac seeds the data and
''' clicks Button13 so the lists are filled. GrupSec picks a group in DataGridView1, which fills
''' DataGridView2 with its students and DataGridView3 with the other groups of the same course.
''' Birak drops a student onto a target group.
''' </summary>
Public Class Form28Tests
    Inherits Ortam

    ' 9th MATEMATIK (Ali Veli) in three groups: GRUP 1 Mon 1 (students 101-110), GRUP 2 Tue 0 (111), GRUP 3 Mon 0 (112);
    ' FIZIK (Ayse Kaya) GRUP 1 Mon 0 with student 101.
    Private Function Ac() As Form28
        ' MATEMATIK starts at 12 students in 3 groups, and FIZIK at 1 student in 1 group. The
        ' student count and group count are the values that group closing later lowers.
        Calistir("INSERT INTO dersler VALUES ('D1','MATEMATIK','MAT','9',2,12,'Ali Veli',3),('D2','FIZIK','FIZ','9',2,1,'Ayse Kaya',1);" &
                 "INSERT INTO ogretmenler VALUES ('T1','Ali Veli','MATEMATIK',12),('T2','Ayse Kaya','FIZIK',1);" &
                 "INSERT INTO ders_programi VALUES ('P1','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 1',0,1,'-'),('P2','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 2',1,0,'-'),('P3','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 3',0,0,'-'),('P4','9','FIZIK','FIZ','T2','Ayse Kaya','GRUP 1',0,0,'-');" &
                 "INSERT INTO analiz VALUES (1,0,1),(0,1,1),(0,0,2);" &
                 "WITH RECURSIVE n(i, g) AS (SELECT 101, 'GRUP 1' UNION ALL SELECT i + 1, CASE WHEN i < 110 THEN 'GRUP 1' WHEN i = 110 THEN 'GRUP 2' ELSE 'GRUP 3' END FROM n WHERE i < 112) " &
                 "INSERT INTO secimler SELECT 'S' || i, '9', '9-A', i, 'Ogr' || i, 1 + (i = 101), 'MATEMATIK', 'Ali Veli', 12, g FROM n;" &
                 "INSERT INTO secimler VALUES ('S0','9','9-A','101','Ogr101',2,'FIZIK','Ayse Kaya',1,'GRUP 1');" &
                 "INSERT INTO ogrenciler SELECT 'O' || numarasi, '9', 'A', '9-A', numarasi, ogrenci, sectigi_ders_say FROM secimler WHERE dersin_adi = 'MATEMATIK';" &
                 "INSERT INTO ders_programi_ogrenci SELECT 'x', p.sinif, s.numarasi, s.ogrenci, p.kisa_adi, p.ogretmen, p.gun, p.saat, CASE p.gun WHEN 0 THEN 'Pazartesi' ELSE 'Sali' END, '', '-', p.grup_adi, 'EVET', '9-A' " &
                 "FROM secimler s JOIN ders_programi p ON p.ders_adi = s.dersin_adi AND p.grup_adi = s.grup")
        Dim form = Formlar.Form28
        form.Show()
        ' Button13 is clicked after Show because the group list is filled only by that click.
        form.Button13.PerformClick()
        Return form
    End Function

    Private Sub GrupSec(ByVal form As Form28, ByVal satir As Integer)
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(satir).Cells(0)
    End Sub

    ' Raises DragOver then DragDrop on DataGridView3 over the target row, carrying the student's row index as MouseDown does.
    Private Sub Birak(ByVal form As Form28, ByVal ogrenci As Integer, ByVal hedef As Integer)
        Dim g = form.DataGridView3
        ' DragEventArgs takes screen coordinates, so a point 2 pixels inside the target row's
        ' first cell is converted with PointToScreen.
        Dim r = g.GetCellDisplayRectangle(0, hedef, False)
        Dim p = g.PointToScreen(New Drawing.Point(r.X + 2, r.Y + 2))
        ' The data object carries the student's row index in DataGridView2, which the drop handler
        ' reads back.
        Dim e As New DragEventArgs(New DataObject(ogrenci), 0, p.X, p.Y, DragDropEffects.Copy, DragDropEffects.Copy)
        For Each ad In {"OnDragOver", "OnDragDrop"}
            Olay(g, ad, e)
        Next
    End Sub

    Private Function Liste(ByVal grid As DataGridView) As String
        ' Column 2 is the course, column 3 the group and column 4 the student count.
        Return String.Join(" ", grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value & "/" & r.Cells(3).Value & "=" & r.Cells(4).Value))
    End Function

    <Fact>
    Public Sub Gruplar_listelenir_ve_ogrenci_ayni_dersin_baska_grubuna_tasinir()
        Dim form = Ac()
        Assert.Equal("MATEMATIK/GRUP 1=10 MATEMATIK/GRUP 2=1 MATEMATIK/GRUP 3=1 FIZIK/GRUP 1=1", Liste(form.DataGridView1))
        Assert.Equal(Drawing.Color.Empty, form.DataGridView1.Rows(0).Cells(4).Style.BackColor)
        ' Only the one-student GRUP 2 count is drawn red. The 10-student GRUP 1 keeps the default
        ' colour.
        Assert.Equal(Drawing.Color.FromArgb(237, 28, 36), form.DataGridView1.Rows(1).Cells(4).Style.BackColor)
        GrupSec(form, 1)
        Assert.Equal("111", form.DataGridView2.Rows(0).Cells(0).Value)
        ' The target list for GRUP 2 holds the other MATEMATIK groups only, without GRUP 2 itself
        ' or FIZIK.
        Assert.Equal("MATEMATIK/GRUP 1=10 MATEMATIK/GRUP 3=1", Liste(form.DataGridView3))
        ' Drops student 111, row 0, onto GRUP 1, row 0 of the target list.
        Birak(form, 0, 0)
        Assert.Equal("GRUP 1", Deger("SELECT group_concat(grup) FROM secimler WHERE numarasi='111'"))
        ' The student's lesson row moves to GRUP 1's slot on Monday hour 1.
        Assert.Equal("0/1=GRUP 1", Deger("SELECT group_concat(gun || '/' || saat || '=' || grup) FROM ders_programi_ogrenci WHERE numarasi='111'"))
        ' Counts become 10 + 1 = 11 and 1 - 1 = 0. The now-empty GRUP 2 stays listed, and the
        ' selected group's student list is empty.
        Assert.Equal("MATEMATIK/GRUP 1=11 MATEMATIK/GRUP 2=0 MATEMATIK/GRUP 3=1 FIZIK/GRUP 1=1", Liste(form.DataGridView1))
        Assert.Equal(0, form.DataGridView2.Rows.Count)
        ' A move inside one course leaves the course's total of 12 unchanged.
        Assert.Equal(12L, Deger("SELECT secen_ogr_say FROM dersler WHERE ders_kodu='D1'"))
        ' With no timetable left for the course, a later move writes no lesson rows.
        Calistir("DELETE FROM ders_programi WHERE kisa_adi='MAT'")
        GrupSec(form, 2)
        Birak(form, 0, 0)
        ' Student 112 from GRUP 3 is moved to GRUP 1 and gets no lesson rows, because MAT has no
        ' timetable rows left.
        Assert.Equal("GRUP 1|0", Deger("SELECT group_concat(grup) || '|' || (SELECT COUNT(*) FROM ders_programi_ogrenci WHERE numarasi='112') FROM secimler WHERE numarasi='112'"))
    End Sub

    <Fact>
    Public Sub Baska_dersiyle_cakisan_gruba_tasima_reddedilir()
        Dim form = Ac()
        GrupSec(form, 0)
        Dim satir = form.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "101").Index
        ' Target row 1 is GRUP 3 on Monday hour 0, where student 101 already has FIZIK.
        Yanitla(Sub() Birak(form, satir, 1))
        ' A single message means the refusal asks nothing and shows no success notice.
        Assert.Contains("Cakisma Yasanacaktir", Mesajlar.Single())
        Assert.Equal("GRUP 1,GRUP 1", Deger("SELECT group_concat(grup) FROM secimler WHERE numarasi='101'"))
        ' The refused student is still in GRUP 1, which still holds 10 students.
        Assert.Equal(10, form.DataGridView2.Rows.Count)
    End Sub

    <Fact>
    Public Sub Grup_kapatilinca_secimleri_silinir_kalan_gruplar_yeniden_numaralanir()
        Dim form = Ac()
        GrupSec(form, 1)
        ' Row 1 is GRUP 2, whose only student is 111.
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Silindi", Mesajlar.Last())
        ' Both terms must be zero: 111 loses its selection, and its course count drops from 1 to
        ' 0.
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM secimler WHERE numarasi='111'") + Deger("SELECT sectigi_ders_say FROM ogrenciler WHERE numarasi='111'"))
        ' Closing the group gives 3 - 1 = 2 groups and 12 - 1 = 11 students.
        Assert.Equal("2|11", Deger("SELECT grup_sayisi || '|' || secen_ogr_say FROM dersler WHERE ders_kodu='D1'"))
        ' P2 goes with the group, and the later group GRUP 3 is renumbered to GRUP 2.
        Assert.Equal("P1=GRUP 1 P3=GRUP 2", Deger("SELECT group_concat(program_kodu || '=' || grup_adi, ' ') FROM ders_programi WHERE kisa_adi='MAT'"))
        Assert.Equal("GRUP 2", Deger("SELECT group_concat(grup) FROM secimler WHERE numarasi='112'") & "")
        ' Student 112's selection and lesson rows follow the renumbering.
        Assert.Equal("GRUP 2", Deger("SELECT group_concat(grup) FROM ders_programi_ogrenci WHERE numarasi='112'") & "")
        ' The analiz cell for that slot is reset to 0.
        Assert.Equal(0L, Deger("SELECT deger FROM analiz WHERE sutun_no=1 AND satir_no=0"))
        Assert.Equal("MATEMATIK/GRUP 1=10 MATEMATIK/GRUP 2=1 FIZIK/GRUP 1=1", Liste(form.DataGridView1))
    End Sub

    <Fact>
    Public Sub Dersin_tek_grubu_kapatilinca_ders_silinir()
        Dim form = Ac()
        ' Row 3 is FIZIK's only group.
        GrupSec(form, 3)
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' Closing a course's last group removes the course, its selections and its timetable rows.
        Assert.Equal(0L, Deger("SELECT (SELECT COUNT(*) FROM dersler WHERE ders_kodu='D2') + (SELECT COUNT(*) FROM secimler WHERE dersin_adi='FIZIK') + (SELECT COUNT(*) FROM ders_programi WHERE kisa_adi='FIZ')"))
        ' Student 101 loses FIZIK, so its count drops from 2 to 1.
        Assert.Equal(1L, Deger("SELECT sectigi_ders_say FROM ogrenciler WHERE numarasi='101'"))
        Assert.Equal(3, form.DataGridView1.Rows.Count)
    End Sub
End Class
