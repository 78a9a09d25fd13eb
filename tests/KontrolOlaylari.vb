' Helpers of the student and course tests (Form4 to Form12).
''' <summary>Raises the events a user's click would raise, through the controls' own On... methods, and fills dialogs.</summary>
Friend Module KontrolOlaylari
    Private Sub Tetikle(grid As DataGridView, olay As String, satir As Integer)
        grid.CurrentCell = grid.Rows(satir).Cells(1)
        GetType(DataGridView).GetMethod(olay, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(1, satir)})
    End Sub

    Public Sub HucreTikla(grid As DataGridView, satir As Integer)
        Tetikle(grid, "OnCellContentClick", satir)
    End Sub

    Public Sub CiftTikla(grid As DataGridView, satir As Integer)
        Tetikle(grid, "OnCellDoubleClick", satir)
    End Sub

    ''' <summary>Answer for a dialog whose own button does the work (and may open message boxes): fills the
    ''' dialog, clicks the button once the answer has returned, and closes the dialog if it is still open.</summary>
    Public Function Doldur(Of T As Form)(hazirla As Action(Of T), dugme As Func(Of T, Button)) As Func(Of Form, DialogResult)
        Return Function(f)
                   Dim d As T = CType(f, T)
                   hazirla(d)
                   d.BeginInvoke(New MethodInvoker(Sub()
                                                       dugme(d).PerformClick()
                                                       If Not d.IsDisposed Then d.Close()
                                                   End Sub))
                   Return DialogResult.None
               End Function
    End Function

    ''' <summary>The text box of a dialog (the InputBox).</summary>
    Public Function Kutu(kontrol As Control) As TextBox
        Return If(TryCast(kontrol, TextBox), kontrol.Controls.Cast(Of Control).Select(Function(c) Kutu(c)).FirstOrDefault(Function(k) k IsNot Nothing))
    End Function

    ''' <summary>A drag of row <paramref name="satir"/> of one list onto <paramref name="hedef"/>: sets what the
    ''' source list's MouseDown sets before its DoDragDrop (which waits for a real mouse under Mono), then
    ''' raises DragOver and DragDrop on the target with the row index as the data.</summary>
    Public Sub Surukle(form As Form, kaynak As String, hedef As DataGridView, satir As Integer)
        form.GetType().GetField("kaynak", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, kaynak)
        Dim olay As New DragEventArgs(New DataObject(satir), 1, 0, 0, DragDropEffects.Copy, DragDropEffects.None)
        For Each ad In {"OnDragOver", "OnDragDrop"}
            GetType(Control).GetMethod(ad, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(hedef, {olay})
        Next
    End Sub

    ''' <summary>Before the test disposes a list screen (Form10, Form12): Mono empties its lists while disposing,
    ''' and SelectionChanged would answer that by reloading the empty list. The menu's ShowDialog only hides
    ''' the screen, so this turns the reload off as the screen's Load does.</summary>
    Public Sub Kapanisa_Hazirla(form As Form)
        form.GetType().GetField("kontrol", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(form, False)
    End Sub

    ''' <summary>Clicks a control that has no PerformClick (a label), through its OnClick.</summary>
    Public Sub Tikla(kontrol As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kontrol, {EventArgs.Empty})
    End Sub
End Module
