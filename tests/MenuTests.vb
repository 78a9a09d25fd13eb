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
End Class
