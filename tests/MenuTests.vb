''' <summary>
''' Drives the main menu, Form1, through its buttons. The first test builds the menu the way the
''' application starts, the second clicks every button on an empty database, and the third closes
''' screens through their own buttons with seeded data. Each screen opens modally, so every click
''' goes through Yanitla, whose answers fill or close the screen and then any message box it opens.
''' After each screen the menu must still be enabled.
''' </summary>
Public Class MenuTests
    Inherits Ortam

    <Fact>
    Public Sub Program_ana_menuyle_acilir_ve_Hakkinda_ekrani_menuden_acilir()
        ' The menu comes from the application's non-public OnCreateMainForm and MainForm, not from
        ' the default Form1 instance.
        Dim uygulama = Global.Kasif_Belnodor.My.MyProject.Application
        Dim gizli = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        uygulama.GetType().GetMethod("OnCreateMainForm", gizli).Invoke(uygulama, Nothing)
        Dim menu As Form1 = uygulama.GetType().GetProperty("MainForm", gizli).GetValue(uygulama)
        menu.Show()
        Dim metin As String = Nothing
        ' Reads the About screen's caption and Label1, then cancels it.
        Yanitla(Sub() menu.Button29.PerformClick(), Function(f)
                                                      metin = f.Text & "|" & CType(f, Form29).Label1.Text
                                                      Return DialogResult.Cancel
                                                  End Function)
        Assert.StartsWith("Hakkinda|Kasif Belnodor", metin)
    End Sub

    <Fact>
    Public Sub Her_dugme_kendi_ekranini_acar_bos_veritabaninda_kapanan_ekranlar_menuyu_bozmaz()
        ' These screens close themselves after a message when their data is missing, so their
        ' answer is None and the answer does not close them.
        Dim kendini_kapatan = {"Form10", "Form12", "Form19", "Form26", "Form27"}
        Dim menu = Formlar.Form1
        menu.Show()
        For Each dugme As Button In menu.Controls.OfType(Of Button)()
            Dim acilan As New List(Of String)
            Dim kaydet As Func(Of Form, DialogResult) = Function(f)
                                                             acilan.Add(f.Name)
                                                             Return If(kendini_kapatan.Contains(f.Name), DialogResult.None, DialogResult.Cancel)
                                                         End Function
            ' The message count before the click is the index where this button's message will
            ' land.
            Dim mesaj = Mesajlar.Count
            Yanitla(Sub() dugme.PerformClick(), kaydet, kaydet)
            ' The text after Button, as in Button12, is the screen's number, giving Form12.
            Dim ekran = "Form" & dugme.Name.Substring(6)
            If kendini_kapatan.Contains(ekran) Then
                Assert.Matches("Hicbir (Ders|Ogrenci) Bulunamadi|Ders Programini Yapmamissiniz", Mesajlar(mesaj))
            Else
                Assert.Equal(ekran, acilan(0))
            End If
            Assert.True(menu.Enabled)
        Next
        ' With one timetable row, Form27 stays open and lists it.
        Calistir("INSERT INTO ders_programi (program_kodu, sinif, kisa_adi, ogretmen, grup_adi) VALUES ('p1', '9', 'MAT', 'Ali', 'GRUP 1')")
        Dim satir = -1
        Yanitla(Sub() menu.Button27.PerformClick(), Function(f)
                                                      satir = CType(f, Form27).PROGRAM.Rows.Count
                                                      Return DialogResult.Cancel
                                                  End Function)
        Assert.Equal(1, satir)
    End Sub

    <Fact>
    Public Sub Ekranlar_kendi_cikislariyla_kapaninca_menu_acik_kalir_ve_derslikler_kaydedilir()
        ' Seeds one course, teacher, student, selection and timetable row with no room yet, plus
        ' one room, A101.
        Calistir("INSERT INTO dersler VALUES ('1','Satranc','SATRANC','9',1,1,'Ali Kaya',1); INSERT INTO ogretmenler VALUES ('T1','Ali Kaya','Satranc',1);" &
                 "INSERT INTO ogrenciler VALUES ('O1','9','A','9-A','101','Ada Bal',1); INSERT INTO secimler VALUES ('S1','9','9-A','101','Ada Bal',1,'Satranc','Ali Kaya',1,'-');" &
                 "INSERT INTO ders_programi VALUES ('p1','9','Satranc','SATRANC','T1','Ali Kaya','GRUP 1',0,1,'-'); INSERT INTO derslikler VALUES ('K1','A101',30)")
        Dim menu = Formlar.Form1
        menu.Show()
        Dim acilan As New List(Of String)
        ' Form19 is closed once by Button5 and once by Button4, each confirmed with Yes; Form26
        ' closes by Button18 with no question.
        Yanitla(Sub() menu.Button19.PerformClick(), Doldur(Of Form19)(Sub(f) acilan.Add(f.Name), Function(f) f.Button5), Cevap(DialogResult.Yes))
        Assert.True(menu.Enabled)
        Yanitla(Sub() menu.Button19.PerformClick(), Doldur(Of Form19)(Sub(f) acilan.Add(f.Name), Function(f) f.Button4), Cevap(DialogResult.Yes))
        Assert.True(menu.Enabled)
        Yanitla(Sub() menu.Button26.PerformClick(), Doldur(Of Form26)(Sub(f) acilan.Add(f.Name), Function(f) f.Button18))
        Assert.True(menu.Enabled)
        ' Picks the lesson and the room, then assigns (its message is answered) and saves.
        Yanitla(Sub() menu.Button27.PerformClick(), Function(f)
                                                      Dim ekran = CType(f, Form27)
                                                      acilan.Add(f.Name)
                                                      ekran.PROGRAM.CurrentCell = ekran.PROGRAM.Rows(0).Cells(1)
                                                      ekran.DataGridView1.CurrentCell = ekran.DataGridView1.Rows(0).Cells(0)
                                                      ekran.RadioButton1.Checked = True
                                                      ' The clicks wait until the dialog is up. Button1
                                                      ' assigns the room, its message taking Yanitla's
                                                      ' default OK, and then Button4 saves.
                                                      f.BeginInvoke(New MethodInvoker(Sub()
                                                                                          ekran.Button1.PerformClick()
                                                                                          ekran.Button4.PerformClick()
                                                                                      End Sub))
                                                      ' None leaves the screen open for the queued clicks.
                                                      Return DialogResult.None
                                                  End Function)
        Assert.True(menu.Enabled)
        Assert.Equal({"Form19", "Form19", "Form26", "Form27"}, acilan)
        ' The assigned room is stored in the timetable row.
        Assert.Equal("A101", Deger("SELECT derslik FROM ders_programi"))
        Assert.Contains("Basariyla Programlara Islenmistir", Mesajlar.Last())
    End Sub
End Class
