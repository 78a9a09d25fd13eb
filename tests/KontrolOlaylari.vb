' Helpers of the form tests: they raise the events a user's click or drag would raise, through the
' controls' own protected On... methods, and fill dialogs.
Friend Module KontrolOlaylari
    Private Const Gizli = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    Public Sub Olay(kontrol As Control, ad As String, e As EventArgs)
        kontrol.GetType().GetMethod(ad, Gizli, Nothing, {e.GetType()}, Nothing).Invoke(kontrol, {e})
    End Sub

    Private Sub Alan(form As Form, ad As String, deger As Object)
        form.GetType().GetField(ad, Gizli).SetValue(form, deger)
    End Sub

    Public Function Satir(grid As DataGridView, sutun As Integer, deger As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(sutun).Value = deger).Index
    End Function

    Public Function Hucreler(satir As DataGridViewRow, ilk As Integer, kac As Integer) As String
        Return String.Join("|", satir.Cells.Cast(Of DataGridViewCell).Skip(ilk).Take(kac).Select(Function(c) c.Value))
    End Function

    Public Function Liste(grid As DataGridView) As String
        Return String.Join(";", grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) Hucreler(r, 0, 4)))
    End Function

    Public Sub HucreTikla(grid As DataGridView, satir As Integer)
        grid.CurrentCell = grid.Rows(satir).Cells(1)
        Olay(grid, "OnCellContentClick", New DataGridViewCellEventArgs(1, satir))
    End Sub

    Public Sub CiftTikla(grid As DataGridView, satir As Integer)
        grid.CurrentCell = grid.Rows(satir).Cells(1)
        Olay(grid, "OnCellDoubleClick", New DataGridViewCellEventArgs(1, satir))
    End Sub

    ''' <summary>Clicks a label.</summary>
    Public Sub Tikla(kontrol As Control)
        Olay(kontrol, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Answer for a dialog whose own button does the work (and may open message boxes): fills the
    ''' dialog, clicks the button once the answer has returned, and closes the dialog if it is still open.</summary>
    Public Function Doldur(Of T As Form)(hazirla As Action(Of T), dugme As Func(Of T, Button)) As Func(Of Form, DialogResult)
        Return Function(f)
                   hazirla(f)
                   f.BeginInvoke(New MethodInvoker(Sub()
                                                       dugme(f).PerformClick()
                                                       If Not f.IsDisposed Then f.Close()
                                                   End Sub))
                   Return DialogResult.None
               End Function
    End Function

    ''' <summary>The text box of a dialog (the InputBox).</summary>
    Public Function Kutu(kontrol As Control) As TextBox
        Return If(TryCast(kontrol, TextBox), kontrol.Controls.Cast(Of Control).Select(Function(c) Kutu(c)).FirstOrDefault(Function(k) k IsNot Nothing))
    End Function

    ''' <summary>Drags row <paramref name="satir"/> of one list onto <paramref name="hedef"/>: sets what the source
    ''' list's MouseDown sets before its DoDragDrop (which waits for a real mouse under Mono), then raises
    ''' DragOver and DragDrop on the target with the row index as the data.</summary>
    Public Sub Surukle(form As Form, kaynak As String, hedef As DataGridView, satir As Integer)
        Alan(form, "kaynak", kaynak)
        Dim e As New DragEventArgs(New DataObject(satir), 1, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        Olay(hedef, "OnDragOver", e)
        Olay(hedef, "OnDragDrop", e)
    End Sub
End Module
