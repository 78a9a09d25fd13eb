' Stands in for an Excel worksheet: cell values by (row, column), page settings that are
' only kept, and Paste of the application's copied range at its selection.

Public Class Worksheet
    Friend ReadOnly Uygulama As Application
    Private hucreler As New Dictionary(Of (Integer, Integer), Object)

    Public ReadOnly Property PageSetup As New PageSetup

    Friend Sub New(uygulama As Application)
        Me.Uygulama = uygulama
    End Sub

    Public ReadOnly Property Rows(satir As Integer) As Range
        Get
            Return New Range(Me, satir, 1, satir, Adres.SonSutun)
        End Get
    End Property

    ' Pastes the copied range cell for cell, blanks included, from the selection's top left.
    Public Sub Paste()
        Dim kaynak As Range = Uygulama.Kopya, hedef As Range = Uygulama.Secim
        Dim degerler As New List(Of (Integer, Integer, Object))
        For Each h In kaynak.Sayfa.hucreler
            If kaynak.Icinde(h.Key.Item1, h.Key.Item2) Then degerler.Add((h.Key.Item1 - kaynak.Ust, h.Key.Item2 - kaynak.Sol, h.Value))
        Next
        Temizle(hedef.Ust, hedef.Sol, hedef.Ust + kaynak.Alt - kaynak.Ust, hedef.Sol + kaynak.Sag - kaynak.Sol)
        For Each d In degerler
            Yaz(hedef.Ust + d.Item1, hedef.Sol + d.Item2, d.Item3)
        Next
    End Sub

    Friend Function Oku(satir As Integer, sutun As Integer) As Object
        Dim deger As Object = Nothing
        hucreler.TryGetValue((satir, sutun), deger)
        Return deger
    End Function

    ' Nothing and "" leave the cell empty; whole numbers are kept as Double, as Excel does.
    Friend Sub Yaz(satir As Integer, sutun As Integer, deger As Object)
        If deger Is Nothing OrElse TypeOf deger Is DBNull OrElse (TypeOf deger Is String AndAlso deger = "") Then
            hucreler.Remove((satir, sutun))
        Else
            If TypeOf deger Is Integer OrElse TypeOf deger Is Long OrElse TypeOf deger Is Short Then deger = CDbl(deger)
            hucreler((satir, sutun)) = deger
        End If
    End Sub

    Friend Sub Temizle(ust As Integer, sol As Integer, alt As Integer, sag As Integer)
        For Each k In hucreler.Keys.ToList()
            If k.Item1 >= ust AndAlso k.Item1 <= alt AndAlso k.Item2 >= sol AndAlso k.Item2 <= sag Then hucreler.Remove(k)
        Next
    End Sub

    ' Deletes columns sol to sag; the columns to their right move left.
    Friend Sub SutunSil(sol As Integer, sag As Integer)
        Dim yeni As New Dictionary(Of (Integer, Integer), Object)
        For Each h In hucreler
            If h.Key.Item2 < sol Then
                yeni(h.Key) = h.Value
            ElseIf h.Key.Item2 > sag Then
                yeni((h.Key.Item1, h.Key.Item2 - (sag - sol + 1))) = h.Value
            End If
        Next
        hucreler = yeni
    End Sub

    ' One line a row, a tab between columns, from A1 to the last filled row and column; a line
    ' break inside a cell becomes a space.
    Friend Sub Yazdir(yol As String)
        Dim sonSatir As Integer = 0, sonSutun As Integer = 0
        For Each k In hucreler.Keys
            sonSatir = Math.Max(sonSatir, k.Item1)
            sonSutun = Math.Max(sonSutun, k.Item2)
        Next
        Dim satirlar As New List(Of String)
        For r As Integer = 1 To sonSatir
            Dim alanlar As New List(Of String)
            For c As Integer = 1 To sonSutun
                alanlar.Add(Replace(Replace(CStr(Oku(r, c)), vbCr, " "), vbLf, " "))
            Next
            satirlar.Add(String.Join(vbTab, alanlar))
        Next
        File.WriteAllLines(yol, satirlar)
    End Sub
End Class

' Stands in for a sheet's page settings: kept, with no further effect.
Public Class PageSetup
    Public Property TopMargin As Object
    Public Property BottomMargin As Object
    Public Property LeftMargin As Object
    Public Property RightMargin As Object
    Public Property Orientation As Object
    Public Property Zoom As Object
    Public Property FitToPagesWide As Object
    Public Property FitToPagesTall As Object
End Class
