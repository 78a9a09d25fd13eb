' What the tests share: a folder of their own as the current directory (the program makes its empty
' database there), the program's default form instances, answers to its message boxes, and SQL reads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit makes a new instance for each test, so every test gets its own folder and message list,
''' and Dispose undoes both.
''' </summary>
Public MustInherit Class Ortam
    Implements IDisposable

    Protected ReadOnly Klasor As String = IO.Path.Combine(IO.Path.GetTempPath(), "kasif_test_" & Guid.NewGuid().ToString("N"))
    Private ReadOnly eskiKlasor As String = Environment.CurrentDirectory
    ''' <summary>The texts of the message boxes answered so far.</summary>
    Protected ReadOnly Mesajlar As New List(Of String)

    Protected Sub New()
        IO.Directory.CreateDirectory(Klasor)
        ' The program makes its database in the current directory, so each test starts with an
        ' empty one.
        Environment.CurrentDirectory = Klasor
    End Sub

    Friend ReadOnly Property Formlar As Global.Kasif_Belnodor.My.MyProject.MyForms
        Get
            Return Global.Kasif_Belnodor.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs the action; each modal window that opens meanwhile (a message box or a dialog) is
    ''' handed to the next answer in turn, which returns the DialogResult that closes it.</summary>
    Protected Sub Yanitla(ByVal islem As Action, ByVal ParamArray cevaplar() As Func(Of Form, DialogResult))
        Dim sira As New Queue(Of Func(Of Form, DialogResult))(cevaplar)
        ' Windows already open, such as a shown form, are never answered.
        Dim acik As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        ' A Windows Forms timer ticks on the UI thread, so it also runs inside the modal loop of
        ' each dialog it answers.
        Dim zaman As New Timer() With {.Interval = 50}
        AddHandler zaman.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Each window is answered once, and only while it is modal
                                       ' and visible.
                                       If acik.Contains(f) OrElse Not f.Modal OrElse Not f.Visible Then Continue For
                                       acik.Add(f)
                                       If f.GetType().Name = "MessageBoxForm" Then Mesajlar.Add(MesajMetni(f))
                                       ' Once the answers run out, any further window gets OK; an
                                       ' answer that returns None leaves its window open.
                                       f.DialogResult = If(sira.Count > 0, sira.Dequeue()(f), DialogResult.OK)
                                   Next
                               End Sub
        zaman.Start()
        Try
            islem()
        Finally
            ' Stopping in Finally keeps the timer of a failed action from answering windows of the
            ' next step.
            zaman.Stop()
            zaman.Dispose()
        End Try
    End Sub

    Protected Shared Function Cevap(ByVal sonuc As DialogResult) As Func(Of Form, DialogResult)
        Return Function(f) sonuc
    End Function

    Private Shared Function MesajMetni(ByVal f As Form) As String
        Dim alan = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' Message box text comes from a private msgbox_text field when the window has one, and
        ' otherwise from the caption.
        Return If(alan Is Nothing, f.Text, CStr(alan.GetValue(f)))
    End Function

    Protected Function Sorgu(ByVal sql As String) As DataTable
        Using baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Klasor, "veriler_belnodor.mdb"))
            baglanti.Open()
            Dim tablo As New DataTable()
            Using okuyucu = New Mono.Data.Sqlite.SqliteCommand(sql, baglanti).ExecuteReader()
                tablo.Load(okuyucu)
            End Using
            Return tablo
        End Using
    End Function

    Protected Function Deger(ByVal sql As String) As Object
        ' Returns the first column of the first row; a query with no rows fails here.
        Return Sorgu(sql).Rows(0)(0)
    End Function

    Protected Sub Calistir(ByVal sql As String)
        ' The program's own adapter reads first, so the program has made its database before the
        ' raw SQL runs.
        Call New veriler_belnodorDataSetTableAdapters.sabit_bilgilerTableAdapter().Fill(New veriler_belnodorDataSet().sabit_bilgiler)
        Using baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Klasor, "veriler_belnodor.mdb"))
            baglanti.Open()
            Call New Mono.Data.Sqlite.SqliteCommand(sql, baglanti).ExecuteNonQuery()
        End Using
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        ' Every open form is disposed, from a list copied first, so no default instance carries
        ' into the next test.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = eskiKlasor
        Try
            ' The folder may still be in use, so an IOException is ignored.
            IO.Directory.Delete(Klasor, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class
