Public Class Form9
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Label9 and Label10 hold the lesson name and teacher as loaded, so the duplicate check
        ' runs only when one of them was changed.
        If (Label9.Text <> ComboBox1.Text) Or (Label10.Text <> ComboBox2.Text) Then
            Dim Varmi As Integer = 0
            ' A count above zero means this lesson and teacher pair already exists, so the method
            ' exits before any table is written.
            If Form6.DerslerTableAdapter.Ders_Varmi_Sinifsiz(ComboBox1.Text, ComboBox2.Text) > Varmi Then
                MsgBox("          " & ComboBox2.Text & " Adli Ogretmene Ait " & ComboBox1.Text & " Dersi Daha Once Olusturulmus. Lutfen Daha Once Olusturulmamis Bir Ders Seciniz.", , "UYARI") : Exit Sub
            End If
        End If

        If MsgBox("          Dersiniz ve Ogretmeninizle Ilgili Yapilan Tum Degisiklikler Guncellenecektir. Dersin Adini veya Ogretmeni Degistirdiyseniz, Eski Derse Kayitli Tum Ogrenciler Otomatik Olarak Yeni Derse Aktarilacaktir. Devam Edip Guncelleme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Guncelleme Onayi") = MsgBoxResult.No Then Exit Sub
        ' Refresh paints the wait indicator at once, because the database calls below run on the
        ' UI thread and block painting until they finish.
        ExcelBekle.Visible = True : ExcelBekle.Refresh()
        Dim OgretmenGuncelle As Boolean = True
        Dim EskiDersAdi As String = Label9.Text
        Dim YeniDersAdi As String = ComboBox1.Text

        DerslerTableAdapter.DersAdiBul(Veriler_belnodorDataSet.dersler, YeniDersAdi)
        ' The short name is taken from column 2 of the grid's first row, which relies on the grid
        ' showing the dersler rows that DersAdiBul has just filled.
        Dim YeniKisaAdi As String = DerslerDataGridView.Rows(0).Cells(2).Value
        Dim EskiOgrtmn As String = Label10.Text
        Dim YeniOgrtmn As String = ComboBox2.Text
        Dim DersSinifi As String = Label21.Text
        Dim EskiHDS As Integer = Val(Label11.Text)
        Dim YeniHDS As Integer = NumericUpDown1.Value
        Dim EskiSefeden As Integer = Val(Label12.Text)
        ' The negated count takes the old selections away from the old teacher, e.g. EskiSefeden 5
        ' gives -5.
        Dim YeniSefeden As Integer = (EskiSefeden * -1)
        Dim DersKodu As String = Label17.Text

        ' Parts are zero-padded, so hour 1 and minute 23 give "0123" and hour 12 and minute 3 "1203".
        Dim KayitKoduT As String = Format(Now, "yyyyMMddHHmmssfff")
        ' When neither name nor teacher changed, the selection and teacher counts stay as they are
        ' and only lesson details are written.
        If (EskiOgrtmn = YeniOgrtmn) And (EskiDersAdi = YeniDersAdi) Then OgretmenGuncelle = False

        Form6.DerslerTableAdapter.Bilgi_Guncelle(YeniDersAdi, YeniKisaAdi, YeniHDS, YeniOgrtmn, DersKodu)
        ' The schedule tables are matched by the old teacher, Label28.Text and the class, so rows
        ' still carrying the old teacher get the new values.
        Ders_programiTableAdapter.Ders_Guncelle(YeniDersAdi, YeniOgrtmn, YeniKisaAdi, DersSinifi, EskiOgrtmn, Label28.Text)
        Ders_programi_ogrenciTableAdapter.Ders_Guncelle(YeniOgrtmn, YeniKisaAdi, DersSinifi, EskiOgrtmn, Label28.Text)
        Yerlesmeyen_derslerTableAdapter.Ders_Guncelle(YeniOgrtmn, YeniHDS, YeniKisaAdi, EskiOgrtmn, Label28.Text, DersSinifi)
        If OgretmenGuncelle = True Then
            Form6.SecimlerTableAdapter.Ogretmen_Ders_Sayisi_Guncelle(YeniSefeden, EskiOgrtmn, EskiDersAdi)
            Form6.SecimlerTableAdapter.Ders_Ogretmen_Guncelle(YeniDersAdi, YeniOgrtmn, EskiSefeden, DersSinifi, EskiDersAdi, EskiOgrtmn)
            OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(YeniSefeden, EskiOgrtmn, EskiDersAdi)

            Dim Varmi As Integer = 0
            ' If the new pair already has a row, the moved count is added to it, e.g. 3 plus 5
            ' gives 8, and that row is reloaded so its total is copied into the selections.
            If OgretmenlerTableAdapter.Ogretmen_Varmi(YeniOgrtmn, YeniDersAdi) > Varmi Then
                OgretmenlerTableAdapter.Ogr_Sayisi_Guncelle(EskiSefeden, YeniOgrtmn, YeniDersAdi)
                OgretmenlerTableAdapter.Ogretmen_Bul(Veriler_belnodorDataSet.ogretmenler, YeniOgrtmn, YeniDersAdi)
                Dim SecilenKacKisi As Integer = Val(OgretmenlerDataGridView.Rows(0).Cells(3).Value)
                Form6.SecimlerTableAdapter.Ogretmen_Secen_Sayisi_Belirle(SecilenKacKisi, YeniOgrtmn, YeniDersAdi)
            Else
                ' Otherwise a new teacher row is added, keyed by the timestamp code, holding the
                ' moved count.
                OgretmenlerTableAdapter.Insert(KayitKoduT, YeniOgrtmn, YeniDersAdi, EskiSefeden)
            End If
        End If

        ' Label16 holds this lesson's row index in Form6's grid, whose cells are set directly
        ' instead of reloading the grid.
        Dim i As Integer = Val(Label16.Text)
        Form6.DataGridView5.Rows(i).Cells(2).Value = ComboBox1.Text
        Form6.DataGridView5.Rows(i).Cells(3).Value = ComboBox2.Text
        Form6.DataGridView5.Rows(i).Cells(4).Value = YeniHDS

        ExcelBekle.Visible = False : MsgBox("          Derse Ait Bilgiler Basariyla Guncellendi.", MsgBoxStyle.OkOnly, "Islem Basarili")
        ' Closed, not disposed: under Mono a dialog that disposes itself leaves Form6 disabled.
        Form6.DataGridView5.Rows(i).Selected = True : Me.Close()
    End Sub

    Private Sub Form9_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
    End Sub
End Class
