' Manages a weekly grid of hour rows by seven day columns in DataGridView2, where each cell is
' marked "Bos" or "Dolu" through its ToolTipText and a matching image. Label4 holds a running
' count that is raised or lowered as cells change. On load, the label arrays are built, 16 rows
' are added, and stored (day, hour) pairs from the musait_saatler table mark cells as "Dolu".
' Mouse movement over the grid highlights the matching hour and day labels. Saving clears the
' table and inserts one row per "Dolu" cell, each carrying Label4's value.
Imports System.Data.OleDb
Public Class Form13
    Dim Gunlabel(6) As Label
    ''' <summary>
    ''' Both hour arrays have room for 20 entries, but only indexes 0 to 15 are filled. The
    ''' remaining slots stay Nothing, and DataGridView2_MouseMove checks for that before using a
    ''' slot.
    ''' </summary>
    Dim HficiLabelOgr(19) As Label 'hafta ici labeller diziye aktarilacak
    Dim HfsonuLabelOgr(19) As Label 'hafta sonu labellerde diziye aktarilacak
    Dim GunlabelOgr(6) As Label
    ''' <summary>
    ''' These hold the last highlighted row and column, so the next move or leave can restore that
    ''' cell's labels to white and black. Both start at 0 after LabelleriArrayYapOgr.
    ''' </summary>
    Dim OncekiSatOgr, OncekiSutOgr As Integer

    ''' <summary>
    ''' Binds the designer labels to array slots by grid row or column index. Form13_Load calls it
    ''' before the grid can raise mouse events, because the highlight code indexes these arrays
    ''' directly. The return value is a constant 1.
    ''' </summary>
    Public Function LabelleriArrayYapOgr()
        HficiLabelOgr(0) = Label203
        HficiLabelOgr(1) = Label202
        HficiLabelOgr(2) = Label201
        HficiLabelOgr(3) = Label200
        HficiLabelOgr(4) = Label199
        HficiLabelOgr(5) = Label198
        HficiLabelOgr(6) = Label197
        HficiLabelOgr(7) = Label196
        HficiLabelOgr(8) = Label195
        HficiLabelOgr(9) = Label194
        HficiLabelOgr(10) = Label193
        HficiLabelOgr(11) = Label192
        HficiLabelOgr(12) = Label191
        HficiLabelOgr(13) = Label190
        HficiLabelOgr(14) = Label5
        HficiLabelOgr(15) = Label6
        HfsonuLabelOgr(0) = Label182
        HfsonuLabelOgr(1) = Label181
        HfsonuLabelOgr(2) = Label180
        HfsonuLabelOgr(3) = Label179
        HfsonuLabelOgr(4) = Label178
        HfsonuLabelOgr(5) = Label177
        HfsonuLabelOgr(6) = Label176
        HfsonuLabelOgr(7) = Label175
        HfsonuLabelOgr(8) = Label174
        HfsonuLabelOgr(9) = Label173
        HfsonuLabelOgr(10) = Label172
        HfsonuLabelOgr(11) = Label171
        HfsonuLabelOgr(12) = Label170
        HfsonuLabelOgr(13) = Label169
        HfsonuLabelOgr(14) = Label7
        HfsonuLabelOgr(15) = Label8
        GunlabelOgr(0) = Label161
        GunlabelOgr(1) = Label160
        GunlabelOgr(2) = Label159
        GunlabelOgr(3) = Label158
        GunlabelOgr(4) = Label157
        GunlabelOgr(5) = Label156
        GunlabelOgr(6) = Label155
        OncekiSatOgr = 0
        OncekiSutOgr = 0
        Return 1
    End Function
    ''' <summary>
    ''' Toggles the clicked cell between "Bos" and "Dolu" and adjusts Label4 by one in the matching
    ''' direction, so Label4 tracks the number of "Bos" cells. Label4.Text is converted implicitly
    ''' to Integer, so it must hold a number. Cells with any other tooltip are left unchanged.
    ''' </summary>
    Private Sub DataGridView2_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        Dim s As Integer
        If DataGridView2.CurrentCell.ToolTipText = "Bos" Then
            DataGridView2.CurrentCell.ToolTipText = "Dolu"
            DataGridView2.CurrentCell.Value = My.Resources.Dolu20
            s = Label4.Text
            s = s - 1
            Label4.Text = s
        ElseIf DataGridView2.CurrentCell.ToolTipText = "Dolu" Then
            DataGridView2.CurrentCell.ToolTipText = "Bos"
            DataGridView2.CurrentCell.Value = My.Resources.Bos20
            s = Label4.Text
            s = s + 1
            Label4.Text = s
        End If
    End Sub

    Private Sub DataGridView2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseMove
        Dim pt As Point = DataGridView2.PointToScreen(DataGridView2.Location)
        Dim satir, sutun As Integer
        Dim hti As DataGridView.HitTestInfo
        ' pt is the grid's Location pushed through PointToScreen. Subtracting it and adding Left
        ' and Top back cancels the Location offset, which leaves the mouse position relative to
        ' the grid's client area, as HitTest expects.
        hti = DataGridView2.HitTest(MousePosition.X - pt.X + DataGridView2.Left, MousePosition.Y - pt.Y + DataGridView2.Top)
        satir = hti.RowIndex
        sutun = hti.ColumnIndex
        If satir < 0 Then Exit Sub
        If sutun < 0 Then Exit Sub
        ' Rows whose label slot is Nothing, such as index 16 and above, are skipped without any
        ' highlighting.
        If HficiLabelOgr(satir) Is Nothing OrElse HfsonuLabelOgr(satir) Is Nothing Then Exit Sub
        '----------Satir ve Sutun Renklendirmesi yapiliyor----------
        If OncekiSutOgr < 5 Then
            HficiLabelOgr(OncekiSatOgr).BackColor = Color.White
            HficiLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If
        If OncekiSutOgr > 4 Then
            HfsonuLabelOgr(OncekiSatOgr).BackColor = Color.White
            HfsonuLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If
        GunlabelOgr(OncekiSutOgr).BackColor = Color.White
        GunlabelOgr(OncekiSutOgr).ForeColor = Color.Black
        If sutun < 5 Then
            HficiLabelOgr(satir).BackColor = Color.Maroon
            HficiLabelOgr(satir).ForeColor = Color.White
        End If
        If sutun > 4 Then
            HfsonuLabelOgr(satir).BackColor = Color.Maroon
            HfsonuLabelOgr(satir).ForeColor = Color.White
        End If
        GunlabelOgr(sutun).BackColor = Color.Maroon
        GunlabelOgr(sutun).ForeColor = Color.White
        OncekiSatOgr = satir
        OncekiSutOgr = sutun
    End Sub

    ''' <summary>
    ''' Restores the last highlighted labels when the pointer leaves the grid. The stored indexes
    ''' are kept, so the next move resets the same labels again.
    ''' </summary>
    Private Sub DataGridView2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.MouseLeave
        If OncekiSutOgr < 5 Then
            HficiLabelOgr(OncekiSatOgr).BackColor = Color.White
            HficiLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If
        If OncekiSutOgr > 4 Then
            HfsonuLabelOgr(OncekiSatOgr).BackColor = Color.White
            HfsonuLabelOgr(OncekiSatOgr).ForeColor = Color.Black
        End If
        GunlabelOgr(OncekiSutOgr).BackColor = Color.White
        GunlabelOgr(OncekiSutOgr).ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Marks every cell in columns 0 to 6 as "Bos". r gains 7 per row, and one row's worth is then
    ''' removed, matching the save loop that stops at Rows.Count - 2. For example, 17 rows give 119
    ''' - 7 = 112.
    ''' </summary>
    Public Function Tumu_Bos()
        Dim r As Integer = 0
        For i = 0 To DataGridView2.Rows.Count - 1 Step 1
            DataGridView2.Rows.Item(i).Cells(0).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(0).ToolTipText = "Bos"
            DataGridView2.Rows.Item(i).Cells(1).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(1).ToolTipText = "Bos"
            DataGridView2.Rows.Item(i).Cells(2).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(2).ToolTipText = "Bos"
            DataGridView2.Rows.Item(i).Cells(3).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(3).ToolTipText = "Bos"
            DataGridView2.Rows.Item(i).Cells(4).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(4).ToolTipText = "Bos"
            DataGridView2.Rows.Item(i).Cells(5).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(5).ToolTipText = "Bos"
            DataGridView2.Rows.Item(i).Cells(6).Value = My.Resources.Bos20
            DataGridView2.Rows.Item(i).Cells(6).ToolTipText = "Bos"
            r = r + 7
        Next
        r = r - 7
        Label4.Text = r
        Return 1
    End Function
    ''' <summary>
    ''' Marks every cell as "Dolu", so the empty-cell count in Label4 becomes 0.
    ''' </summary>
    Public Function Tumu_Dolu()
        Dim r As Integer = 0
        For i = 0 To DataGridView2.Rows.Count - 1 Step 1
            DataGridView2.Rows.Item(i).Cells(0).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(0).ToolTipText = "Dolu"
            DataGridView2.Rows.Item(i).Cells(1).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(1).ToolTipText = "Dolu"
            DataGridView2.Rows.Item(i).Cells(2).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(2).ToolTipText = "Dolu"
            DataGridView2.Rows.Item(i).Cells(3).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(3).ToolTipText = "Dolu"
            DataGridView2.Rows.Item(i).Cells(4).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(4).ToolTipText = "Dolu"
            DataGridView2.Rows.Item(i).Cells(5).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(5).ToolTipText = "Dolu"
            DataGridView2.Rows.Item(i).Cells(6).Value = My.Resources.Dolu20
            DataGridView2.Rows.Item(i).Cells(6).ToolTipText = "Dolu"
        Next
        Label4.Text = "0"
        Return 1
    End Function
    ''' <summary>
    ''' The order matters here: the arrays must exist before mouse events, and the rows must exist
    ''' before tablo_doldur writes to cells by index.
    ''' </summary>
    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelleriArrayYapOgr()
        DataGridView2.Rows.Clear()
        DataGridView2.Rows.Add(16)
        tablo_doldur()
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click 'Tumunu bos secimi
        Tumu_Bos()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click 'Tumunu dolu secimi
        Tumu_Dolu()
    End Sub
    Public Function tablo_doldur()
        ' Refresh paints the wait indicator immediately, before the blocking fill and loop run.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Musait_saatlerTableAdapter.Fill(Veriler_belnodorDataSet.musait_saatler)
        ' Resets the grid before the stored cells are applied. With no stored rows, Label4 keeps
        ' the count computed by Tumu_Bos.
        Tumu_Bos()
        If Musait_saatlerDataGridView.Rows.Count > 0 Then
            ' Replaces the computed count with the third column of the first stored row, which is
            ' the Label4 value written at the last save.
            Label4.Text = Musait_saatlerDataGridView.Rows(0).Cells(2).Value
            Dim gun, saat As Integer
            For satir As Integer = 0 To Musait_saatlerDataGridView.Rows.Count - 1
                ' Column 0 holds the day, used as the grid column, and column 1 holds the hour,
                ' used as the grid row. Both must fall inside the grid's ranges.
                gun = Musait_saatlerDataGridView.Rows(satir).Cells(0).Value
                saat = Musait_saatlerDataGridView.Rows(satir).Cells(1).Value
                DataGridView2.Rows(saat).Cells(gun).Value = My.Resources.Dolu20
                DataGridView2.Rows(saat).Cells(gun).ToolTipText = "Dolu"
            Next
        End If
        ExcelBekle.Visible = False
        Return 1
    End Function

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Only the No answer stops the save. Any other result continues.
        Dim navn As DialogResult = MsgBox("          Girmis Oldugunuz Dolu-Bos Saat Bilgileri Sisteme Kaydedilecektir. Devam Edip Kayit Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Kayit Onayi")
        If navn = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' The whole table is emptied before the inserts, so the stored set always mirrors the
        ' current grid.
        Musait_saatlerTableAdapter.Tumunu_Sil()
        Dim gun, saat As Integer
        Dim ogr_no As Integer
        ogr_no = Label4.Text
        ' Stops at Rows.Count - 2, so the last grid row is never saved.
        For satir As Integer = 0 To DataGridView2.Rows.Count - 2
            For sutun As Integer = 0 To DataGridView2.Columns.Count - 1
                If DataGridView2.Rows(satir).Cells(sutun).ToolTipText = "Dolu" Then
                    ' Inserts the column as the day, the row as the hour, and Label4's value, in
                    ' the same order tablo_doldur reads them back.
                    Musait_saatlerTableAdapter.Insert(sutun, satir, ogr_no)
                End If
            Next
        Next
        ExcelBekle.Visible = False
        MsgBox("          Saatler Basariyla Kaydedildi.", , "Islem Basarili")
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim YardimDosyasi As String = "https://www.helpvideos.example/videolar/belnodor/03_Kurs_Gun_ve_Saatleri.mp4"
        Try
            ' If the help video fails to open, the exception is caught and nothing is shown to the
            ' user.
            Process.Start(YardimDosyasi)
        Catch ex As Exception
        End Try
    End Sub
End Class
