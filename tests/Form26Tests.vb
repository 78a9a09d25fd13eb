''' <summary>
''' Drives the course-transfer and course-delete form against a seeded database. It clicks the
''' form's buttons, answers its dialogs through Yanitla, and then checks both the stored rows and
''' the grids. Ac seeds the data before the form is shown, so the grids load from that data.
''' DataGridView5 chooses the source course and DataGridView1 the target course. The first cell of
''' each DataGridView2 row marks the students to move.
''' </summary>
Public Class Form26Tests
    Inherits Ortam

    ' Three 9th-grade students in MATEMATIK (two groups, placed), FIZIK of the same class, KIMYA of the 10th, and a course with no teacher.
    Private Sub Hazirla()
        ' The sixth value of a dersler row is the stored student count and the last value is the
        ' group count, so MATEMATIK starts at 3 students in 2 groups. RESIM has an empty teacher
        ' name, matched by teacher T4, whose name is also empty. The delete test relies on that
        ' pairing.
        Calistir("INSERT INTO dersler VALUES ('D1','MATEMATIK','MAT','9',2,3,'Ali Veli',2),('D2','FIZIK','FIZ','9',2,0,'Ayse Kaya',1),('D3','KIMYA','KIM','10',2,0,'Can Er',1),('D4','RESIM','RES','9',2,0,'',1);" &
                 "INSERT INTO ogretmenler VALUES ('T1','Ali Veli','MATEMATIK',3),('T2','Ayse Kaya','FIZIK',0),('T3','Can Er','KIMYA',0),('T4','','RESIM',0);" &
                 "INSERT INTO ogrenciler VALUES ('O1','9','A','9-A','101','Ahmet',1),('O2','9','A','9-A','102','Mehmet',1),('O3','9','B','9-B','103','Zeynep',1);" &
                 "INSERT INTO secimler VALUES ('S1','9','9-A','101','Ahmet',1,'MATEMATIK','Ali Veli',3,'GRUP 1'),('S2','9','9-A','102','Mehmet',1,'MATEMATIK','Ali Veli',3,'GRUP 1'),('S3','9','9-B','103','Zeynep',1,'MATEMATIK','Ali Veli',3,'GRUP 2');" &
                 "INSERT INTO ders_programi VALUES ('P1','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 1',0,0,'-'),('P2','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 2',1,0,'-');" &
                 "INSERT INTO ders_programi_ogrenci VALUES ('P1','9','101','Ahmet','MAT','Ali Veli',0,0,'Pazartesi','','-','GRUP 1','EVET','9-A'),('P1','9','102','Mehmet','MAT','Ali Veli',0,0,'Pazartesi','','-','GRUP 1','EVET','9-A'),('P2','9','103','Zeynep','MAT','Ali Veli',1,0,'Sali','','-','GRUP 2','EVET','9-B')")
    End Sub

    ''' <summary>
    ''' Seeding comes before Show because the grids are checked right after opening, with no further
    ''' refresh.
    ''' </summary>
    Private Function Ac() As Form26
        Hazirla()
        Dim form = Formlar.Form26
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Isaretli_iki_ogrenci_ayni_sinifin_baska_dersine_aktarilir()
        Dim form = Ac()
        ' The three rows are the three MATEMATIK students, since the first source course is
        ' selected on opening.
        Assert.Equal(3, form.DataGridView2.Rows.Count)
        ' Row 1 is FIZIK, a 9th-grade course like the source, so the transfer is allowed.
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells(0)
        For Each satir As DataGridViewRow In form.DataGridView2.Rows
            ' Marks every student except 103, so exactly two of the three move.
            satir.Cells(0).Value = (satir.Cells(2).Value <> "103")
        Next
        ' The first answer confirms the transfer and the second dismisses the success message.
        Yanitla(Sub() form.Button2.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("2 Ogrenci Basariyla", Mesajlar.Last())
        ' Moving two students gives MATEMATIK 3 - 2 = 1 and FIZIK 0 + 2 = 2. The FIZIK teacher's
        ' count also rises from 0 to 2.
        Assert.Equal("1|2|2", Deger("SELECT (SELECT secen_ogr_say FROM dersler WHERE ders_kodu='D1') || '|' || (SELECT secen_ogr_say FROM dersler WHERE ders_kodu='D2') || '|' || (SELECT secen_ogr_say FROM ogretmenler WHERE ogretmen_kodu='T2')"))
        ' Moved selections take the target's teacher and go back to the unplaced group "-".
        Assert.Equal("101,102", Deger("SELECT group_concat(numarasi) FROM (SELECT numarasi FROM secimler WHERE dersin_adi='FIZIK' AND ogretmen='Ayse Kaya' AND grup='-' ORDER BY numarasi)"))
        Assert.Equal("103", Deger("SELECT group_concat(numarasi) FROM secimler WHERE dersin_adi='MATEMATIK'"))
        ' The moved students' timetable rows are dropped, and only 103 keeps its MATEMATIK
        ' lessons.
        Assert.Equal("103", Deger("SELECT group_concat(numarasi) FROM ders_programi_ogrenci"))
        Assert.Equal("1|2", form.Label24.Text & "|" & form.Label27.Text)
        Assert.Equal(1, form.DataGridView2.Rows.Count)
        ' Each transfer leaves a backup copy of the database file under the Geciciyedek folder.
        Assert.True(IO.File.Exists(IO.Path.Combine(Klasor, "Geciciyedek", "veriler_belnodor.mdb")))
        ' A course delete puts the target back on the first course, where the next transfer counts.
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(3).Cells(0)
        ' Row 2 of the source list is KIMYA, which is deleted here with its confirmation and
        ' success message.
        form.DataGridView5.CurrentCell = form.DataGridView5.Rows(2).Cells(0)
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' After the delete, row 1 of the source list is FIZIK, and Button3 is clicked before the
        ' transfer so that both of FIZIK's students move.
        form.DataGridView5.CurrentCell = form.DataGridView5.Rows(1).Cells(0)
        form.Button3.PerformClick()
        Yanitla(Sub() form.Button2.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' The target has returned to MATEMATIK, so it gets 1 + 2 = 3 and FIZIK drops to 0. KIMYA
        ' is no longer listed.
        Assert.Equal("MATEMATIK:3 FIZIK:0 RESIM:0", String.Join(" ", form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value & ":" & r.Cells(3).Value)))
    End Sub

    <Fact>
    Public Sub Cikista_ogrencisiz_ders_varsa_sorulur()
        Dim form = Ac()
        ' Answering No to the exit question keeps the form open.
        Yanitla(Sub() form.Button18.PerformClick(), Cevap(DialogResult.No))
        Assert.False(form.IsDisposed)
        ' Courses with no enrolled students exist (RESIM, for one), so closing raises a warning.
        ' Answering Yes disposes the form.
        Yanitla(Sub() form.Button18.PerformClick(), Cevap(DialogResult.Yes))
        Assert.Contains("Hicbir Ogrencinin Kayitli Olmadigi", Mesajlar.Last())
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub Ayni_ders_veya_baska_sinifin_dersi_hedef_olamaz()
        Dim form = Ac()
        ' With Button3 clicked and the target left on row 0, source and target are both MATEMATIK.
        form.Button3.PerformClick()
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(0).Cells(0)
        ' Neither rejection asks a question, so Yanitla is given no answers.
        Yanitla(Sub() form.Button2.PerformClick())
        Assert.Contains("Hedef Ders Ayni", Mesajlar.Last())
        ' Row 2 is the 10th-grade KIMYA, while the source course is 9th grade.
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(2).Cells(0)
        Yanitla(Sub() form.Button2.PerformClick())
        Assert.Contains("10. Siniflar Icin", Mesajlar.Last())
        ' After both rejections, nothing has been moved in the database or in the grid.
        Assert.Equal(3L, Deger("SELECT COUNT(*) FROM secimler WHERE dersin_adi='MATEMATIK'"))
        Assert.Equal(3, form.DataGridView2.Rows.Count)
    End Sub

    <Fact>
    Public Sub Kaynak_ders_secimleri_ve_programiyla_silinir()
        Dim form = Ac()
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Basariyla Silindi", Mesajlar.Last())
        ' Each term must be zero: D1 is gone and so are all selections and both timetables, since
        ' every one was MATEMATIK. Each student's course count drops from 1 to 0, and the
        ' teacher's count drops from 3 to 0.
        Assert.Equal(0L, Deger("SELECT (SELECT COUNT(*) FROM dersler WHERE ders_kodu='D1') + (SELECT COUNT(*) FROM secimler) + (SELECT COUNT(*) FROM ders_programi) + (SELECT COUNT(*) FROM ders_programi_ogrenci) + (SELECT SUM(sectigi_ders_say) FROM ogrenciler) + (SELECT secen_ogr_say FROM ogretmenler WHERE ogretmen_kodu='T1')"))
        Assert.Equal(3, form.DataGridView5.Rows.Count)
        ' After the delete, the source list shrinks to three courses and selects the next course,
        ' FIZIK.
        Assert.Equal("FIZIK", form.Label13.Text)
    End Sub

    <Fact>
    Public Sub Ogretmensiz_ders_silinince_bos_ogretmen_kaydi_da_gider()
        Dim form = Ac()
        ' Row 3 is RESIM, the course with an empty teacher name.
        form.DataGridView5.CurrentCell = form.DataGridView5.Rows(3).Cells(0)
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' Only the teacher row with the empty name (T4) is removed together with the course.
        Assert.Equal("T1,T2,T3", Deger("SELECT group_concat(ogretmen_kodu) FROM ogretmenler"))
        Assert.Equal(0L, Deger("SELECT COUNT(*) FROM dersler WHERE ders_kodu='D4'"))
    End Sub
End Class
