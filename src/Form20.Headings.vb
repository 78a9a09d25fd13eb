' Reports whether a heading string is among the stored headings, using a linear scan.
Partial Public Class Form20
    Inherits System.Windows.Forms.Form

    Function Baslik_Varmi(ByVal baslik As String) As Boolean
        Baslik_Varmi = False
        ' Only the first basliksayisi entries are checked, so a count of zero returns False.
        For t As Integer = 0 To basliksayisi - 1
            If basliklar(t) = baslik Then Baslik_Varmi = True : Exit For
        Next

    End Function
End Class
