''' <summary>
''' Tests the classroom assignment form, which fills the room column of timetable rows either
''' automatically or one lesson at a time for a chosen scope. Ac seeds three rooms, five timetable
''' rows and three student lesson rows. Odalar reads the room of every grid row, sorted by timetable
''' code. Ata selects a lesson, so that DataGridView1 lists its rooms, then picks a room and a scope
''' radio button and clicks.
''' </summary>
Public Class Form27Tests
    Inherits Ortam

    ' Three rooms; Ali Veli teaches 9th MAT on Monday hours 0 and 1, Ayse Kaya FIZ on Monday 0 and 2, Can Er's KIM on Tuesday already has A102.
    Private Function Ac() As Form27
        ' P4 already holds A102 on day 1. P5 has an empty room rather than "-", and it is still
        ' treated as unassigned.
        Calistir("INSERT INTO derslikler VALUES ('K1','A101',30),('K2','A102',30),('K3','A103',30);" &
                 "INSERT INTO ders_programi VALUES ('P1','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 1',0,0,'-'),('P2','9','MATEMATIK','MAT','T1','Ali Veli','GRUP 1',0,1,'-'),('P3','9','FIZIK','FIZ','T2','Ayse Kaya','GRUP 1',0,0,'-'),('P4','10','KIMYA','KIM','T3','Can Er','GRUP 1',1,0,'A102'),('P5','9','FIZIK','FIZ','T2','Ayse Kaya','GRUP 1',0,2,'');" &
                 "INSERT INTO ders_programi_ogrenci VALUES ('x','9','101','Ahmet','MAT','Ali Veli',0,0,'Pazartesi','','-','GRUP 1','EVET','9-A'),('x','9','101','Ahmet','MAT','Ali Veli',0,1,'Pazartesi','','-','GRUP 1','EVET','9-A'),('y','9','103','Zeynep','FIZ','Ayse Kaya',0,0,'Pazartesi','','-','GRUP 1','EVET','9-B')")
        Dim form = Formlar.Form27
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Private Function Odalar(ByVal form As Form27) As String
        ' Column 0 holds the timetable code and column 7 the room, joined as "code=room" and
        ' sorted so the result does not depend on grid order.
        Return String.Join(" ", form.PROGRAM.Rows.Cast(Of DataGridViewRow)().OrderBy(Function(r) CStr(r.Cells(0).Value)).Select(Function(r) r.Cells(0).Value & "=" & r.Cells(7).Value))
    End Function

    ' Picks a lesson (its free rooms fill DataGridView1), then a room, a scope and clicks the button.
    Private Sub Ata(ByVal form As Form27, ByVal kod As String, ByVal oda As String, ByVal kapsam As RadioButton, ByVal dugme As Button)
        ' Setting CurrentCell on the lesson's row is what fills DataGridView1 with candidate
        ' rooms.
        form.PROGRAM.CurrentCell = form.PROGRAM.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = kod).Cells(1)
        ' A Nothing room is used for the removal buttons, which need no room.
        If oda IsNot Nothing Then form.DataGridView1.CurrentCell = form.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = oda).Cells(0)
        kapsam.Checked = True
        Yanitla(Sub() dugme.PerformClick())
    End Sub

    <Fact>
    Public Sub Otomatik_atama_bos_derslikleri_gun_ve_saate_gore_dagitir_ve_kaydedilir()
        Dim form = Ac()
        Assert.Equal(5, form.PROGRAM.Rows.Count)
        Yanitla(Sub() form.Button2.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' P1 and P2 get A101. P3 shares day 0 hour 0 with P1, so it cannot take A101 and gets
        ' A102. P4 keeps its stored A102, and P5 also ends with A102, the room its teacher already
        ' holds.
        Assert.Equal("P1=A101 P2=A101 P3=A102 P4=A102 P5=A102", Odalar(form))
        Yanitla(Sub() form.Button4.PerformClick())
        ' Button4 writes the grid's rooms back to the timetable table.
        Assert.Equal("P1=A101 P2=A101 P3=A102 P4=A102 P5=A102", Deger("SELECT group_concat(program_kodu || '=' || derslik, ' ') FROM (SELECT * FROM ders_programi ORDER BY program_kodu)"))
        ' Student lesson rows get the room of the lesson at the same day and hour.
        Assert.Equal("0/0=A101 0/1=A101 0/0=A102", Deger("SELECT group_concat(gun || '/' || saat || '=' || derslik, ' ') FROM ders_programi_ogrenci"))
        ' The save closes the form, so a fresh instance is taken below.
        Assert.True(form.IsDisposed)
        ' Can Er's new Monday lessons at hours 1 and 2: the saved rooms stay taken, so hour 1 gets
        ' A102, and hour 2, where A102 is Ayse Kaya's, gets a room of its own.
        Calistir("INSERT INTO ders_programi VALUES ('P6','10','KIMYA','KIM','T3','Can Er','GRUP 1',0,1,'-'),('P7','10','KIMYA','KIM','T3','Can Er','GRUP 1',0,2,'-')")
        form = Formlar.Form27
        form.Show()
        Yanitla(Sub() form.Button2.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' Hour 1 on Monday already has A101 from P2, so P6 gets A102. At hour 2, A102 is P5's, so
        ' P7 gets A101.
        Assert.Equal("P1=A101 P2=A101 P3=A102 P4=A102 P5=A102 P6=A102 P7=A101", Odalar(form))
    End Sub

    <Fact>
    Public Sub Secili_derslik_uc_kapsamda_atanir_cakisma_reddedilir_ve_atamalar_silinir()
        Dim form = Ac()
        ' RadioButton1 assigns only the chosen lesson, so P5 keeps its empty room.
        Ata(form, "P3", "A101", form.RadioButton1, form.Button1)
        Assert.Equal("P1=- P2=- P3=A101 P4=A102 P5=", Odalar(form))
        ' This scope also reaches P1, which sits on Monday hour 0 (shown as hour 1) where P3 now
        ' holds A101. The whole assignment is refused.
        Ata(form, "P2", "A101", form.RadioButton2, form.Button1)
        Assert.Contains("A101 Adli Derslik, Pazartesi Gunu 1. Saatte Doludur", Mesajlar.Last())
        ' With A102 the same scope succeeds and sets both P1 and P2. P4's A102 is on another day,
        ' so it does not clash.
        Ata(form, "P2", "A102", form.RadioButton2, form.Button1)
        ' RadioButton3 on P5 also reaches P3, so both lessons of that course move to A103.
        Ata(form, "P5", "A103", form.RadioButton3, form.Button1)
        Assert.Equal("P1=A102 P2=A102 P3=A103 P4=A102 P5=A103", Odalar(form))
        Assert.Equal("A101", form.DataGridView1.Rows(0).Cells(0).Value)
        ' Removal writes "-" back. RadioButton6 clears only P5, while RadioButton5 on P1 clears P1
        ' and P2 together.
        Ata(form, "P5", Nothing, form.RadioButton6, form.Button5)
        Ata(form, "P1", Nothing, form.RadioButton5, form.Button5)
        Assert.Equal("P1=- P2=- P3=A103 P4=A102 P5=-", Odalar(form))
        Ata(form, "P3", Nothing, form.RadioButton4, form.Button5)
        Assert.Equal("P1=- P2=- P3=- P4=A102 P5=-", Odalar(form))
        Mesajlar.Clear()
        ' Button3 clears every room, including P4's seeded A102. It asks once and confirms once,
        ' which gives the two messages.
        Yanitla(Sub() form.Button3.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        Assert.Equal(2, Mesajlar.Count)
        Assert.Equal("P1=- P2=- P3=- P4=- P5=-", Odalar(form))
    End Sub
End Class
