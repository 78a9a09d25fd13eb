Namespace veriler_belnodorDataSetTableAdapters

    ' What every TableAdapter shares: ClearBeforeFill, and one SQLite connection a call on veriler_belnodor.mdb
    ' in the current directory, made from veriler_belnodor.sql when the file is missing.
    Public MustInherit Class TabloAdaptoru
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' When True, Doldur empties the table before loading; when False, the new rows are
        ''' appended to those already there.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        ''' <summary>
        ''' Opens a new connection for each call and returns a command bound to it. The caller owns
        ''' both and must dispose them, as the Using blocks below do.
        ''' </summary>
        Private Shared Function Komut_Hazirla(ByVal sql As String, ByVal degerler() As Object) As Mono.Data.Sqlite.SqliteCommand
            Dim ayar As New Mono.Data.Sqlite.SqliteConnectionStringBuilder(My.Settings.veriler_belnodorConnectionString)
            ' The file name from the settings is resolved against the current directory, so the
            ' database used follows the working directory, not the executable's folder.
            ayar.DataSource = IO.Path.Combine(My.Computer.FileSystem.CurrentDirectory, ayar.DataSource)
            ' Existence is checked before Open, because opening a missing SQLite file creates it
            ' empty. This flag is the only way to know that the schema still has to be run.
            Dim yeni As Boolean = Not IO.File.Exists(ayar.DataSource)
            Dim baglanti As New Mono.Data.Sqlite.SqliteConnection(ayar.ToString())
            baglanti.Open()
            Dim komut As Mono.Data.Sqlite.SqliteCommand = baglanti.CreateCommand()
            If yeni Then
                ' The embedded schema script runs once, on the new file, through the same command
                ' object before it is reused for the real statement.
                Using sema As New IO.StreamReader(GetType(TabloAdaptoru).Assembly.GetManifestResourceStream("veriler_belnodor.sql"))
                    komut.CommandText = sema.ReadToEnd()
                End Using
                komut.ExecuteNonQuery()
            End If
            komut.CommandText = sql
            For Each deger As Object In degerler
                ' Parameters are positional and unnamed, so the values must come in the order of
                ' the placeholders in the SQL. Nothing is sent as "" rather than NULL.
                komut.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = If(deger, "")})
            Next
            Return komut
        End Function

        ''' <summary>
        ''' Rows are added by position, so the query's column order must match the DataTable's
        ''' column order. Returns the number of rows read.
        ''' </summary>
        Protected Function Doldur(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Dim sayi As Integer = 0
            ' Both the command and its connection are disposed here, so the connection closes even
            ' if reading throws.
            Using komut As Mono.Data.Sqlite.SqliteCommand = Komut_Hazirla(sql, degerler), baglanti As Mono.Data.Sqlite.SqliteConnection = komut.Connection
                Using okuyucu As Mono.Data.Sqlite.SqliteDataReader = komut.ExecuteReader()
                    ' The table is cleared only after the reader has opened, so a query that fails
                    ' to run leaves the old rows in place.
                    If ClearBeforeFill Then dataTable.Clear()
                    While okuyucu.Read()
                        Dim satir(okuyucu.FieldCount - 1) As Object
                        okuyucu.GetValues(satir)
                        dataTable.Rows.Add(satir)
                        sayi += 1
                    End While
                End Using
            End Using
            ' Marks the loaded rows as unchanged, so they do not count as pending inserts.
            dataTable.AcceptChanges()
            Return sayi
        End Function

        Protected Function Calistir(ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Using komut As Mono.Data.Sqlite.SqliteCommand = Komut_Hazirla(sql, degerler), baglanti As Mono.Data.Sqlite.SqliteConnection = komut.Connection
                ' Returns the number of rows the statement changed.
                Return komut.ExecuteNonQuery()
            End Using
        End Function

        Protected Function Say(ByVal sql As String, ByVal ParamArray degerler() As Object) As Global.System.Nullable(Of Integer)
            Using komut As Mono.Data.Sqlite.SqliteCommand = Komut_Hazirla(sql, degerler), baglanti As Mono.Data.Sqlite.SqliteConnection = komut.Connection
                ' If the query returns no row, CInt(Nothing) gives 0, so the result always holds a
                ' value.
                Return CInt(komut.ExecuteScalar())
            End Using
        End Function
    End Class
End Namespace
