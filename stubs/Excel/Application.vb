' Stands in for the Excel application, which the program makes late bound with
' CreateObject("Excel.Application"). Written from the program's calls only; there is no
' window, so showing it (Visible = True) writes each workbook to a text file.

<ProgId("Excel.Application")>
Public Class Application
    Private gorunur As Boolean
    Friend Secim As Range
    Friend Kopya As Range

    Public ReadOnly Property Workbooks As Workbooks

    Public Sub New()
        Workbooks = New Workbooks(Me)
    End Sub

    Public Property Visible As Boolean
        Get
            Return gorunur
        End Get
        Set(deger As Boolean)
            gorunur = deger
            If Not deger Then Exit Property
            For Each kitap As Workbook In Workbooks.Liste
                Dim yol As String = Path.Combine(Directory.GetCurrentDirectory(), kitap.Ad & ".txt")
                kitap.Worksheets(1).Yazdir(yol)
                Console.WriteLine("Calisma kitabi yazildi: " & yol)
            Next
        End Set
    End Property

    ' Cells, Columns and Range work on the first sheet of the active workbook.
    Private ReadOnly Property Sayfa As Worksheet
        Get
            Return Workbooks.Etkin.Worksheets(1)
        End Get
    End Property

    Public ReadOnly Property Cells(satir As Integer, sutun As Integer) As Range
        Get
            Return New Range(Sayfa, satir, sutun, satir, sutun)
        End Get
    End Property

    ' A column by letters ("A") or by number (17).
    Public ReadOnly Property Columns(sutun As Object) As Range
        Get
            Dim no As Integer = If(TypeOf sutun Is String, Adres.SutunNo(sutun), CInt(sutun))
            Return New Range(Sayfa, 1, no, Adres.SonSatir, no)
        End Get
    End Property

    ' Range("K1:O12") or Range(Cells(1, 1), Cells(2, 3)).
    Public ReadOnly Property Range(ilk As Object, Optional son As Object = Nothing) As Range
        Get
            If TypeOf ilk Is String Then
                Dim parca() As String = CStr(ilk).Split(":"c)
                Dim a = Adres.Hucre(parca(0)), b = Adres.Hucre(parca(parca.Length - 1))
                Return New Range(Sayfa, a.Satir, a.Sutun, b.Satir, b.Sutun)
            End If
            Dim a1 As Range = ilk, b1 As Range = If(son, ilk)
            Return New Range(a1.Sayfa, Math.Min(a1.Ust, b1.Ust), Math.Min(a1.Sol, b1.Sol), Math.Max(a1.Alt, b1.Alt), Math.Max(a1.Sag, b1.Sag))
        End Get
    End Property

    Public ReadOnly Property Selection As Range
        Get
            Return Secim
        End Get
    End Property

    Public Sub Quit()
        Workbooks.Liste.Clear()
    End Sub
End Class

' A1-style addresses: "K1" is row 1, column 11.
Friend Module Adres
    Public Const SonSatir As Integer = 1048576
    Public Const SonSutun As Integer = 16384

    Public Function SutunNo(harfler As String) As Integer
        Dim no As Integer = 0
        For Each h As Char In harfler.ToUpperInvariant()
            no = no * 26 + AscW(h) - AscW("A"c) + 1
        Next
        Return no
    End Function

    Public Function Hucre(metin As String) As (Satir As Integer, Sutun As Integer)
        Dim i As Integer = 0
        While Char.IsLetter(metin(i))
            i += 1
        End While
        Return (CInt(metin.Substring(i)), SutunNo(metin.Substring(0, i)))
    End Function
End Module
