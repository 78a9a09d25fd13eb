''' <summary>
''' Asks for Yes/No confirmation, then empties each listed table through its adapter's Tumunu_Sil
''' query while ExcelBekle is shown as a busy indicator.
''' </summary>
Public Class Form23

    Private Sub Form23_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        ' Answering No exits before anything is shown or deleted.
        If MsgBox("          BU ISLEM TUM BILGILERINIZI SILECEKTIR. DEVAM EDIP SILME ISLEMINI TAMAMLAMAK ISTIYOR MUSUNUZ?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then Exit Sub
        ExcelBekle.Visible = True
        ' Refresh paints the indicator now, because the deletes below run on the UI thread and
        ' block repainting until they finish.
        ExcelBekle.Refresh()

        AnalizTableAdapter.Tumunu_Sil()
        Ders_programiTableAdapter.Tumunu_Sil()
        Ders_programi_ogrenciTableAdapter.Tumunu_Sil()
        DerslerTableAdapter.Tumunu_Sil()
        OgrencilerTableAdapter.Tumunu_Sil()
        Ogretmen_kapatmaTableAdapter.Tumunu_Sil()
        OgretmenlerTableAdapter.Tumunu_Sil()
        SecimlerTableAdapter.Tumunu_Sil()
        SiniflarTableAdapter.Tumunu_Sil()
        Yerlesmeyen_derslerTableAdapter.Tumunu_Sil()

        ExcelBekle.Visible = False
        MsgBox("          TUM VERILER BASARIYLA SILINDI.", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
    End Sub
End Class
