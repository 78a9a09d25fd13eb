' Stands in for DAO, the Access data objects COM library: only the members the forms call
' (Form2, Form3, Form19.SaveAndManual). Each record added through a Recordset is written at once
' into the named table of the SQLite file given to OpenDatabase, through Mono.Data.Sqlite.
' The root namespace of this project is DAO, so these classes are DAO.DBEngine, DAO.Database ...

Public Class DBEngine

    ' The forms give CurrentDirectory & "\veriler_belnodor.MDB": the backslash becomes "/", and
    ' when no file has that exact name, the file of that folder whose name differs only in case
    ' is used (SQLite itself does not see MONO_IOMAP).
    Public Function OpenDatabase(ByVal Name As String) As Database
        Dim yol As String = Name.Replace("\"c, "/"c)
        If Not File.Exists(yol) Then
            Dim klasor As String = Path.GetDirectoryName(yol)
            If klasor = "" Then klasor = "."
            For Each dosya As String In Directory.GetFiles(klasor)
                If String.Equals(Path.GetFileName(dosya), Path.GetFileName(yol), StringComparison.OrdinalIgnoreCase) Then yol = dosya
            Next
            If Not File.Exists(yol) Then Throw New FileNotFoundException("Veritabani bulunamadi: " & Name, Name)
        End If
        Return New Database("Data Source=" & yol)
    End Function

End Class

Public Class Database

    Private ReadOnly baglanti As String

    Friend Sub New(ByVal baglanti As String)
        Me.baglanti = baglanti
    End Sub

    ' The table is found case-insensitively; its real name and columns come from the file.
    Public Function OpenRecordset(ByVal Name As String) As Recordset
        Using con As New SqliteConnection(baglanti)
            con.Open()
            Dim cmd As SqliteCommand = con.CreateCommand()
            cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND name = ? COLLATE NOCASE"
            cmd.Parameters.Add(New SqliteParameter With {.Value = Name})
            Dim tablo As Object = cmd.ExecuteScalar()
            If tablo Is Nothing Then Throw New ArgumentException("Tablo bulunamadi: " & Name)
            Dim rs As New Recordset(baglanti, CStr(tablo))
            cmd.CommandText = "SELECT name, type FROM pragma_table_info(?)"
            cmd.Parameters(0).Value = tablo
            Using oku As SqliteDataReader = cmd.ExecuteReader()
                While oku.Read()
                    rs.alanlar.Add(oku.GetString(0), New Field(oku.GetString(0), oku.GetString(1)))
                End While
            End Using
            Return rs
        End Using
    End Function

    ' Every Update has already been written and its connection closed.
    Public Sub Close()
    End Sub

End Class

Public Class Recordset

    Private ReadOnly baglanti, tablo As String
    Friend ReadOnly alanlar As New Dictionary(Of String, Field)(StringComparer.OrdinalIgnoreCase)

    Friend Sub New(ByVal baglanti As String, ByVal tablo As String)
        Me.baglanti = baglanti
        Me.tablo = tablo
    End Sub

    Public ReadOnly Property Fields(ByVal Name As String) As Field
        Get
            Return alanlar(Name)
        End Get
    End Property

    Public Sub AddNew()
        For Each alan As Field In alanlar.Values
            alan.Value = Nothing
        Next
    End Sub

    ' Inserts the fields given a value since AddNew, in one statement committed at once. The
    ' others (and Nothing) keep the column's DEFAULT ('' or 0). A number going to an INTEGER
    ' column is stored as an integer (Form3 writes a Double).
    Public Sub Update(Optional ByVal UpdateType As Integer = 1, Optional ByVal Force As Boolean = False)
        Using con As New SqliteConnection(baglanti)
            con.Open()
            Dim cmd As SqliteCommand = con.CreateCommand()
            Dim kolonlar As New List(Of String)
            For Each alan As Field In alanlar.Values
                Dim deger As Object = alan.Value
                If deger Is Nothing OrElse IsDBNull(deger) Then Continue For
                If alan.turu.ToUpperInvariant().Contains("INT") AndAlso IsNumeric(deger) Then deger = CLng(deger)
                kolonlar.Add("""" & alan.adi & """")
                cmd.Parameters.Add(New SqliteParameter With {.Value = deger})
            Next
            If kolonlar.Count = 0 Then
                cmd.CommandText = "INSERT INTO """ & tablo & """ DEFAULT VALUES"
            Else
                cmd.CommandText = "INSERT INTO """ & tablo & """ (" & String.Join(", ", kolonlar) &
                    ") VALUES (" & String.Join(", ", Enumerable.Repeat("?", kolonlar.Count)) & ")"
            End If
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class

Public Class Field

    Friend ReadOnly adi, turu As String

    Friend Sub New(ByVal adi As String, ByVal turu As String)
        Me.adi = adi
        Me.turu = turu
    End Sub

    Public Property Value As Object

End Class
