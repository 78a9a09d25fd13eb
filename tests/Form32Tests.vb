''' <summary>
''' Tests the clash list form, which shows students whose lessons fall in the same slot and lets a
''' maintainer remove a checked course from a student. Hazirla seeds one student with a clash and
''' one without. Ac opens the form and selects the first listed student, which fills DataGridView2
''' with that student's courses and lesson slots. Satirlar renders those rows with a "!" on each red
''' cell.
''' </summary>
Public Class Form32Tests
    Inherits Ortam

    ' Ahmet (101): MATEMATIK Mon 0 + Tue 1, RESIM not placed, FIZIK Mon 0 (clash). Mehmet (102): MATEMATIK only.
    Private Sub Hazirla()
        ' Ahmet has MATEMATIK and FIZIK both on Monday hour 0. RESIM has no lesson rows. Mehmet is
        ' also in the clash table without any clash.
        Calistir("INSERT INTO dersler VALUES ('D1','MATEMATIK','MAT','9',2,2,'Ali Veli',1),('D2','RESIM','RES','9',2,1,'Can Er',1),('D3','FIZIK','FIZ','9',2,1,'Ayse Kaya',1);" &
                 "INSERT INTO ogretmenler VALUES ('T1','Ali Veli','MATEMATIK',2),('T2','Can Er','RESIM',1),('T3','Ayse Kaya','FIZIK',1);" &
                 "INSERT INTO cakisanlar VALUES ('101','Ahmet','9'),('102','Mehmet','9');" &
                 "INSERT INTO secimler VALUES ('S1','9','9-A','101','Ahmet',3,'MATEMATIK','Ali Veli',2,'GRUP 1'),('S2','9','9-A','101','Ahmet',3,'RESIM','Can Er',1,'-'),('S3','9','9-A','101','Ahmet',3,'FIZIK','Ayse Kaya',1,'GRUP 1'),('S4','9','9-A','102','Mehmet',1,'MATEMATIK','Ali Veli',2,'GRUP 1');" &
                 "INSERT INTO ders_programi_ogrenci VALUES ('x','9','101','Ahmet','MAT','Ali Veli',0,0,'Pazartesi','','-','GRUP 1','EVET','9-A'),('x','9','101','Ahmet','MAT','Ali Veli',1,1,'Sali','','-','GRUP 1','EVET','9-A'),('y','9','101','Ahmet','FIZ','Ayse Kaya',0,0,'Pazartesi','','-','GRUP 1','EVET','9-A'),('x','9','102','Mehmet','MAT','Ali Veli',0,0,'Pazartesi','','-','GRUP 1','EVET','9-A')")
    End Sub

    Private Function Ac() As Form32
        Hazirla()
        Dim form = Formlar.Form32
        form.Show()
        Application.DoEvents()
        ' Selecting the first student is what loads DataGridView2.
        form.DataGridView5.CurrentCell = form.DataGridView5.Rows(0).Cells(0)
        Return form
    End Function

    Private Function Satirlar(ByVal form As Form32) As String
        ' Columns 4 to 9, six cells from Range(4, 6), hold the lesson slots. A cell with red
        ' background gains "!".
        Return String.Join(" ", form.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value & ":" & String.Join(",", Enumerable.Range(4, 6).Select(Function(k) r.Cells(k).Value & If(r.Cells(k).Style.BackColor = Drawing.Color.FromArgb(255, 0, 0), "!", "")))))
    End Function

    <Fact>
    Public Sub Form28_den_acilir_ve_cakisan_ogrencileri_listeler()
        Hazirla()
        Dim liste As String = Nothing
        Formlar.Form28.Show()
        ' Button1 on the group editor opens this form as a dialog. The handler reads the listed
        ' count and the second student, then cancels.
        Yanitla(Sub() Formlar.Form28.Button1.PerformClick(), Function(f)
                                                                 liste = CType(f, Form32).Label13.Text & "|" & CType(f, Form32).DataGridView5.Rows(1).Cells(1).Value
                                                                 Return DialogResult.Cancel
                                                             End Function)
        Assert.Equal("2|Mehmet", liste)
    End Sub

    <Fact>
    Public Sub Cakisan_ders_silinince_ogrenci_listeden_cikar()
        Dim form = Ac()
        ' Slots show a day abbreviation and a 1-based hour, so day 0 hour 0 reads Pts(1). The
        ' clashing Monday slot is red in both courses.
        Assert.Equal("MATEMATIK:Pts(1)!,Sal(2),-,-,-,- RESIM:-,-,-,-,-,- FIZIK:Pts(1)!,-,-,-,-,-", Satirlar(form))
        Assert.Equal("1", form.Label24.Text)
        ' Row 2 is FIZIK, the course to remove.
        form.DataGridView2.Rows(2).Cells(0).Value = True
        Yanitla(Sub() form.Button11.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Contains("Giderilmistir", Mesajlar.Last())
        ' The FIZIK selection is deleted, leaving the two other courses.
        Assert.Equal("MATEMATIK,RESIM", Deger("SELECT group_concat(dersin_adi) FROM secimler WHERE numarasi='101'"))
        Assert.Equal("MAT,MAT", Deger("SELECT group_concat(dersin_kisa_adi) FROM ders_programi_ogrenci WHERE numarasi='101'"))
        ' The FIZIK course and teacher counts fall from 1 to 0. With the clash gone, 101 leaves
        ' the clash table.
        Assert.Equal("0|0|0", Deger("SELECT (SELECT secen_ogr_say FROM dersler WHERE ders_kodu='D3') || '|' || (SELECT secen_ogr_say FROM ogretmenler WHERE ogretmen_kodu='T3') || '|' || (SELECT COUNT(*) FROM cakisanlar WHERE numarasi='101')"))
        ' The list reloads, holding only Mehmet.
        Assert.Equal("1|Mehmet", form.Label13.Text & "|" & form.DataGridView5.Rows(0).Cells(1).Value)
    End Sub

    <Fact>
    Public Sub Ders_secilmeden_silme_istenirse_uyarir()
        Dim form = Ac()
        ' With no row checked, a single warning is shown and nothing is asked.
        Yanitla(Sub() form.Button11.PerformClick())
        Assert.Contains("Lutfen Once", Mesajlar.Single())
        Assert.Equal(3L, Deger("SELECT COUNT(*) FROM secimler WHERE numarasi='101'"))
    End Sub
End Class
