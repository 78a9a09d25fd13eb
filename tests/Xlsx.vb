' Writes a small .xlsx file for the import tests: one sheet, the given rows from row 1 and
' column A; a numeric text becomes a number cell, any other text an inline string, "" an empty cell.

Friend Module Xlsx
    ''' <summary>
    ''' SpreadsheetML main namespace, used as the default namespace of both the worksheet part and
    ''' the workbook part.
    ''' </summary>
    Private Const Ana As String = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
    Private Const Iliski As String = "http://schemas.openxmlformats.org/package/2006/relationships"
    ''' <summary>
    ''' Prefix for relationship types; the two relationship parts append "officeDocument" or
    ''' "worksheet" to it.
    ''' </summary>
    Private Const Tur As String = "http://schemas.openxmlformats.org/officeDocument/2006/relationships/"

    ''' <summary>
    ''' Each inner array is one row. ad is resolved against the current directory, and the full path
    ''' is returned.
    ''' </summary>
    Friend Function Yaz(ByVal ad As String, ByVal ParamArray satirlar()() As String) As String
        Dim sayfa As New Text.StringBuilder("<worksheet xmlns=""" & Ana & """><sheetData>")
        For r As Integer = 0 To satirlar.Length - 1
            sayfa.Append("<row r=""" & (r + 1) & """>")
            For c As Integer = 0 To satirlar(r).Length - 1
                ' The column letter comes from ChrW(65 + c), so satirlar(1)(2) gets address "C2".
                Dim deger As String = satirlar(r)(c), adres As String = ChrW(65 + c) & (r + 1)
                ' No cell element is written for an empty value, but its row element still is.
                If deger = "" Then Continue For
                If IsNumeric(deger) Then
                    sayfa.Append("<c r=""" & adres & """><v>" & deger & "</v></c>")
                Else
                    ' Escape turns characters such as & and < into entities, so the text keeps the
                    ' sheet XML well formed.
                    sayfa.Append("<c r=""" & adres & """ t=""inlineStr""><is><t>" & Security.SecurityElement.Escape(deger) & "</t></is></c>")
                End If
            Next
            sayfa.Append("</row>")
        Next
        sayfa.Append("</sheetData></worksheet>")
        ' File.Create overwrites any file already at this path.
        Dim yol As String = IO.Path.Combine(Environment.CurrentDirectory, ad)
        ' Disposing the archive writes the zip directory and closes the file stream, so the file
        ' is complete only after End Using.
        Using zip As New ZipArchive(IO.File.Create(yol), ZipArchiveMode.Create)
            ' Default entries cover the .rels and .xml extensions; Override entries mark the
            ' workbook and sheet parts by their content types.
            Parca(zip, "[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>")
            Parca(zip, "_rels/.rels", "<Relationships xmlns=""" & Iliski & """><Relationship Id=""rId1"" Type=""" & Tur & "officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
            ' r:id "rId1" must match the Id in xl/_rels/workbook.xml.rels, which targets
            ' sheet1.xml.
            Parca(zip, "xl/workbook.xml", "<workbook xmlns=""" & Ana & """ xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships""><sheets><sheet name=""Sayfa1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>")
            Parca(zip, "xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & Iliski & """><Relationship Id=""rId1"" Type=""" & Tur & "worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>")
            Parca(zip, "xl/worksheets/sheet1.xml", sayfa.ToString())
        End Using
        Return yol
    End Function

    ' Answers an open-file dialog as a user does: types the file's folder into the file name box and
    ' presses Open (the dialog goes there), then types the file's name and presses Open.
    Friend Function DosyaAc(ByVal yol As String) As Func(Of Form, DialogResult)
        Return Function(f)
                   ' Walks the form's whole control tree depth first with a stack; a later match
                   ' overwrites an earlier one.
                   Dim yigin As New Stack(Of Control)({f}), kutu As ComboBox = Nothing, ac As Button = Nothing
                   While yigin.Count > 0
                       Dim c As Control = yigin.Pop()
                       ' The exact type test skips ComboBox subclasses; the DropDown style marks
                       ' the editable box.
                       If c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then kutu = c
                       If TypeOf c Is Button AndAlso c.Text = "Open" Then ac = c
                       For Each alt As Control In c.Controls
                           yigin.Push(alt)
                       Next
                   End While
                   For Each metin In {IO.Path.GetDirectoryName(yol), IO.Path.GetFileName(yol)}
                       kutu.Text = metin
                       ac.PerformClick()
                   Next
                   ' OK is returned no matter what the clicks did.
                   Return DialogResult.OK
               End Function
    End Function

    Private Sub Parca(ByVal zip As ZipArchive, ByVal ad As String, ByVal xml As String)
        ' Disposing the writer closes the entry stream, which must happen before the next
        ' CreateEntry, because Create mode allows only one open entry.
        Using yazici As New IO.StreamWriter(zip.CreateEntry(ad).Open())
            yazici.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & xml)
        End Using
    End Sub
End Module
