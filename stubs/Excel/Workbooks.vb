' Stands in for the Excel application's workbooks: Add makes an empty book, Open reads the
' first sheet of an .xls or .xlsx file (through ExcelDataReader). The newest book is the
' active one.

Public Class Workbooks
    Private Shared sayac As Integer
    Private ReadOnly uygulama As Application
    Friend ReadOnly Liste As New List(Of Workbook)

    Friend Sub New(uygulama As Application)
        Me.uygulama = uygulama
    End Sub

    Friend ReadOnly Property Etkin As Workbook
        Get
            Return Liste(Liste.Count - 1)
        End Get
    End Property

    Public Function Add() As Workbook
        sayac += 1
        Liste.Add(New Workbook(uygulama, "Kitap" & sayac))
        Return Etkin
    End Function

    Public Function Open(yol As String) As Workbook
        Dim kitap As New Workbook(uygulama, Path.GetFileName(yol))
        Using akis = File.Open(yol, FileMode.Open, FileAccess.Read, FileShare.ReadWrite),
              okuyucu = ExcelDataReader.ExcelReaderFactory.CreateReader(akis)
            Dim satir As Integer = 0
            While okuyucu.Read()
                satir += 1
                For i As Integer = 0 To okuyucu.FieldCount - 1
                    kitap.Worksheets(1).Yaz(satir, i + 1, okuyucu.GetValue(i))
                Next
            End While
        End Using
        Liste.Add(kitap)
        Return kitap
    End Function

    Public Sub Close()
        Liste.Clear()
    End Sub
End Class

' Stands in for an Excel workbook: a name and one sheet.
Public Class Workbook
    Friend ReadOnly Ad As String
    Private ReadOnly sayfalar As New List(Of Worksheet)

    Friend Sub New(uygulama As Application, ad As String)
        Me.Ad = ad
        sayfalar.Add(New Worksheet(uygulama))
    End Sub

    Public ReadOnly Property Worksheets(sira As Integer) As Worksheet
        Get
            Return sayfalar(sira - 1)
        End Get
    End Property
End Class
