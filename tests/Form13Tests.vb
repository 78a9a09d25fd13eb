''' <summary>
''' Checks the weekly open-hours grid on Form13: cell clicks toggle hours, Label4 counts the open
''' ones, and Button4 writes the closed ones to musait_saatler after two dialog answers. Tikla makes
''' a cell current and then raises the grid's click handler through Olay, so the form's own handler
''' does the toggling. The second test opens the form from Form1's menu and moves the mouse over
''' every visible row. It catches any exception inside the dialog callback and asserts it once the
''' dialog has returned.
''' </summary>
Public Class Form13Tests
    Inherits Ortam

    ''' <summary>
    ''' CurrentCell is set before the click is raised, as a real click would leave it; the event
    ''' args take the column before the row, the reverse of this helper's parameters.
    ''' </summary>
    Private Shared Sub Tikla(ByVal form As Form13, ByVal satir As Integer, ByVal sutun As Integer)
        form.DataGridView2.CurrentCell = form.DataGridView2.Rows(satir).Cells(sutun)
        Olay(form.DataGridView2, "OnCellClick", New DataGridViewCellEventArgs(sutun, satir))
    End Sub

    <Fact>
    Public Sub Kapatilan_saatler_kaydedilir_ve_yeniden_acilista_gelir()
        Dim form = Formlar.Form13
        form.Show()
        ' 16 rows times 7 columns gives 112 open hours at start.
        Assert.Equal("112", form.Label4.Text)
        Tikla(form, 3, 1)
        Tikla(form, 15, 6)
        ' Two clicks on the same cell close it and open it again, so only the first two clicks
        ' count: 112 - 2 = 110.
        Tikla(form, 0, 0)
        Tikla(form, 0, 0)
        Assert.Equal("110", form.Label4.Text)
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.Yes), Cevap(DialogResult.OK))
        ' Each closed cell is saved as its column (gun_no), its row (saat_no) and the open total,
        ' so cell row 3, column 1 becomes "1 3 110".
        Assert.Equal({"1 3 110", "6 15 110"}, Sorgu("SELECT gun_no || ' ' || saat_no || ' ' || toplam FROM musait_saatler ORDER BY gun_no").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        form.Close()

        form = Formlar.Form13
        form.Show()
        Assert.Equal("110", form.Label4.Text)
        Assert.Equal("Dolu", form.DataGridView2.Rows(3).Cells(1).ToolTipText)
        Assert.Equal("Dolu", form.DataGridView2.Rows(15).Cells(6).ToolTipText)
        Assert.Equal("Bos", form.DataGridView2.Rows(0).Cells(0).ToolTipText)
        ' Button3 closes every cell, so the count falls to 0 and an untouched cell such as row 7,
        ' column 4 reads Dolu; Button2 then opens all of them again.
        form.Button3.PerformClick()
        Assert.Equal("0", form.Label4.Text)
        Assert.Equal("Dolu", form.DataGridView2.Rows(7).Cells(4).ToolTipText)
        form.Button2.PerformClick()
        Assert.Equal("112", form.Label4.Text)
        ' Answering No leaves the two rows saved earlier in place.
        Yanitla(Sub() form.Button4.PerformClick(), Cevap(DialogResult.No))
        Assert.Equal(2L, Deger("SELECT COUNT(*) FROM musait_saatler"))
    End Sub

    <Fact>
    Public Sub Menuden_acilan_tablo_her_gorunen_satirinda_fare_hareketini_kaldirir()
        Dim menu = Formlar.Form1
        menu.Show()
        Dim hata As Exception = Nothing
        Dim satirlar = 0
        Yanitla(Sub() menu.Button13.PerformClick(), Function(f)
                                                      Dim grid = CType(f, Form13).DataGridView2
                                                      Try
                                                          For sira = 0 To grid.RowCount - 1
                                                              Dim hucre = grid.GetCellDisplayRectangle(0, sira, False)
                                                              Dim orta As New Drawing.Point(hucre.X + hucre.Width \ 2, hucre.Y + hucre.Height \ 2)
                                                              ' Rows whose cell centre lies outside the grid's
                                                              ' client area are skipped, so only rows the mouse
                                                              ' can actually reach are counted; 16 are expected.
                                                              If Not grid.ClientRectangle.Contains(orta) Then Continue For
                                                              Cursor.Position = grid.PointToScreen(orta)
                                                              Olay(grid, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                                                              satirlar += 1
                                                          Next
                                                          ' The bottom pixel row of the grid shows the top of its new-entry row.
                                                          Cursor.Position = grid.PointToScreen(New Drawing.Point(20, grid.ClientSize.Height - 1))
                                                          Olay(grid, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
                                                      Catch ex As Exception
                                                          hata = ex
                                                      End Try
                                                      Return DialogResult.Cancel
                                                  End Function)
        Assert.Null(hata)
        Assert.Equal(16, satirlar)
    End Sub
End Class
