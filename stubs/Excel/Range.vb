' Stands in for an Excel range: a rectangle of cells on a sheet. Values move for real;
' layout settings (merge, alignment, borders, sizes, page breaks) are kept on the range
' and have no further effect.
Public Class Range
    Friend ReadOnly Sayfa As Worksheet
    Friend ReadOnly Ust, Sol, Alt, Sag As Integer
    Friend Birlesik As Boolean

    Public Property HorizontalAlignment As Object
    Public Property WrapText As Object
    Public Property RowHeight As Object
    Public Property ColumnWidth As Object
    Public Property PageBreak As Object
    Public ReadOnly Property Borders As New Borders
    Public ReadOnly Property Font As New Font

    Friend Sub New(sayfa As Worksheet, ust As Integer, sol As Integer, alt As Integer, sag As Integer)
        Me.Sayfa = sayfa
        Me.Ust = ust
        Me.Sol = sol
        Me.Alt = alt
        Me.Sag = sag
    End Sub

    Friend Function Icinde(satir As Integer, sutun As Integer) As Boolean
        Return satir >= Ust AndAlso satir <= Alt AndAlso sutun >= Sol AndAlso sutun <= Sag
    End Function

    ' The top left cell's value; setting it fills every cell of the range.
    Public Property Value As Object
        Get
            Return Sayfa.Oku(Ust, Sol)
        End Get
        Set(deger As Object)
            For r As Integer = Ust To Alt
                For c As Integer = Sol To Sag
                    Sayfa.Yaz(r, c, deger)
                Next
            Next
        End Set
    End Property

    Public Sub [Select]()
        Sayfa.Uygulama.Secim = Me
    End Sub

    Public Sub Merge()
        Birlesik = True
    End Sub

    Public Sub Copy()
        Sayfa.Uygulama.Kopya = Me
    End Sub

    Public Sub Clear()
        Sayfa.Temizle(Ust, Sol, Alt, Sag)
    End Sub

    ' The callers delete whole columns (Columns(n).Delete()).
    Public Sub Delete()
        Sayfa.SutunSil(Sol, Sag)
    End Sub
End Class

' Stands in for a range's borders: the colour is kept only.
Public Class Borders
    Public Property Color As Object
End Class

' Stands in for a range's font: the size is kept only.
Public Class Font
    Public Property Size As Object
End Class
