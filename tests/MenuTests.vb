Public Class MenuTests
    Inherits Ortam

    <Fact>
    Public Sub Program_ana_menuyle_acilir_ve_Hakkinda_ekrani_menuden_acilir()
        Dim uygulama = Global.Kasif_Belnodor.My.MyProject.Application
        Dim gizli = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        uygulama.GetType().GetMethod("OnCreateMainForm", gizli).Invoke(uygulama, Nothing)
        Dim menu As Form1 = uygulama.GetType().GetProperty("MainForm", gizli).GetValue(uygulama)
        menu.Show()
        Dim metin As String = Nothing
        Yanitla(Sub() menu.Button29.PerformClick(), Function(f)
                                                      metin = f.Text & "|" & CType(f, Form29).Label1.Text
                                                      Return DialogResult.Cancel
                                                  End Function)
        Assert.StartsWith("Hakkinda|Kasif Belnodor", metin)
    End Sub

    <Fact>
    Public Sub Her_dugme_kendi_ekranini_acar_bos_veritabaninda_kapanan_ekranlar_menuyu_bozmaz()
        Dim kendini_kapatan = {"Form10", "Form12", "Form19", "Form26", "Form27"}
        Dim menu = Formlar.Form1
        menu.Show()
        For Each dugme As Button In menu.Controls.OfType(Of Button)()
            Dim acilan As New List(Of String)
            Dim kaydet As Func(Of Form, DialogResult) = Function(f)
                                                             acilan.Add(f.Name)
                                                             Return If(kendini_kapatan.Contains(f.Name), DialogResult.None, DialogResult.Cancel)
                                                         End Function
            Dim mesaj = Mesajlar.Count
            Yanitla(Sub() dugme.PerformClick(), kaydet, kaydet)
            Dim ekran = "Form" & dugme.Name.Substring(6)
            If kendini_kapatan.Contains(ekran) Then
                Assert.Matches("Hicbir (Ders|Ogrenci) Bulunamadi|Ders Programini Yapmamissiniz", Mesajlar(mesaj))
            Else
                Assert.Equal(ekran, acilan(0))
            End If
            Assert.True(menu.Enabled)
        Next
        Calistir("INSERT INTO ders_programi (program_kodu, sinif, kisa_adi, ogretmen, grup_adi) VALUES ('p1', '9', 'MAT', 'Ali', 'GRUP 1')")
        Dim satir = -1
        Yanitla(Sub() menu.Button27.PerformClick(), Function(f)
                                                      satir = CType(f, Form27).PROGRAM.Rows.Count
                                                      Return DialogResult.Cancel
                                                  End Function)
        Assert.Equal(1, satir)
    End Sub
End Class
