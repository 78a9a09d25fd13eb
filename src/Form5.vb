''' <summary>
''' Edits one student picked on Form4. Form5_Load hides the ExcelBekle notice. Button3 checks the
''' class list, number and name, and rejects a number already counted for another student. It then
''' writes the edit through three table adapters, copies it into row Label12 of Form4.DataGridView5
''' and closes. Label4, Label5, Label12 and Label13 carry the old keys and the row index, so they
''' must be set before the button is pressed.
''' </summary>
Public Class Form5
    Private Sub Form5_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Dim Ad_Soyad, Numara As String
        Dim Yazi As String
        Dim Satir_No As Integer
        Dim Gelen_Sinif(2) As String
        ' Val turns the label text into the grid row index, and text that isn't a number gives 0.
        Satir_No = Val(Label12.Text)
        'SINIFLAR COMBONUN ICINI KONTROL EDELIM
        If Sinif_adiComboBox.Items.Count = 0 Then
            MsgBox("          Sisteme Kayitli Hicbir Sinif Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
        Else
            Yazi = Sinif_adiComboBox.Text
            ' Gelen_Sinif(0) and Gelen_Sinif(1) receive the first two hyphen-separated parts of
            ' the class text, for example "10" and "A" from "10-A".
            Gelen_Sinif = Split(Yazi, "-")
            Numara = Trim(TextBox1.Text)
            Ad_Soyad = Trim(TextBox2.Text)
            If Len(Numara) = 0 Then
                MsgBox("          Numara Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "UYARI")
            Else
                'BASTA NUMARA VE AD-SOYAD BILGILERINI KONTROL EDELIM
                If Len(Ad_Soyad) = 0 Then
                    MsgBox("          Ad Soyad Bilgisi Bos Birakilamaz.", MsgBoxStyle.OkOnly, "UYARI")
                Else
                    Dim kont As Integer = 0
                    ' A count above zero blocks a number other than the student's own (Label4); a
                    ' Nothing result lets it through.
                    Dim sonuc As Nullable(Of Integer) = Form4.OgrencilerTableAdapter.Numara_Say(Numara)
                    If Not (sonuc Is Nothing) Then
                        ' With kont at 0, a count of 1 for "125" stops the save unless Label4
                        ' already holds "125".
                        If (sonuc > kont) And Numara <> Label4.Text Then
                            MsgBox("          " & Numara & " Numarasiyla Daha Once Sisteme Kaydedilmis Baska Bir Ogrenci Vardir. Lutfen Farkli Bir Numara Giriniz.", MsgBoxStyle.OkOnly, "UYARI")
                            Exit Sub
                        End If
                    End If
                    ExcelBekle.Visible = True
                    ' Refresh paints the notice at once, before the synchronous updates below hold
                    ' the form.
                    ExcelBekle.Refresh()
                    ' New values go in alongside old keys from the labels, and the grid below
                    ' changes only once all three calls return.
                    Form4.OgrencilerTableAdapter.Ogrenci_Guncelle(Gelen_Sinif(0), Gelen_Sinif(1), Yazi, Numara, Ad_Soyad, Label13.Text)
                    Form4.SecimlerTableAdapter.Ogrenci_Bilgi_Guncelle(Gelen_Sinif(0), Yazi, Numara, Ad_Soyad, Label4.Text, Label5.Text)
                    CakisanlarTableAdapter.Ogrenci_Guncelle(Numara, Ad_Soyad, Gelen_Sinif(0), Label4.Text, Label5.Text)
                    Form4.DataGridView5.Rows(Satir_No).Cells(1).Value = Yazi
                    Form4.DataGridView5.Rows(Satir_No).Cells(2).Value = Numara
                    Form4.DataGridView5.Rows(Satir_No).Cells(3).Value = Ad_Soyad
                    Form4.DataGridView5.Rows(Satir_No).Selected = True
                    ExcelBekle.Visible = False
                    ' Closed, not disposed: under Mono a dialog that disposes itself leaves Form4 disabled.
                    Me.Close()
                End If
            End If
        End If
    End Sub
End Class
