Partial Public Class Form19
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim Sayfa_Adresi As String = "http://kasifdata.example/kontrol_panel.php"
    Dim Program_Adi As String = "Kasif Belnodor"
    Dim kirmizi As Color = Color.FromArgb(237, 28, 36)
    Dim Ders_Adlari(2000, 2) As String
    Dim gunler(0 To 7) As String
    ''' <summary>
    ''' Upper bounds are inclusive, giving 90001 rows: 90001 x 14 = 1,260,014 slots, allocated with
    ''' the form.
    ''' </summary>
    Dim ders_programi_ogrenci(0 To 90000, 0 To 13) As String
    Dim ders_programi_ogrenci_tut(0 To 90000, 0 To 13) As String
    Dim secimler(0 To 90000, 0 To 9) As String
    Dim ders_programi(0 To 90000, 0 To 10) As String
    Dim degerler(0 To 50) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form override dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Mono clears the grids' selections while disposing them: no selection handler may run then.
        kontrol = False : kontrol2 = False : kontrol3 = False
        Try
            ' Components are released only on explicit disposal.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if disposing components throws, so base cleanup always happens.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
