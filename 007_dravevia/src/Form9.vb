' The slip editor of the 11 games (type 3, turbo06's record of 21 marks a row in 15 rows: the
' games in rows 2 to 12) and of type 17: Form49 ticks the guess and receive boxes of rows 1 and 13.
Public Class Form9
    Inherits MarksEditor

    Public Sub New()
        MyBase.New(21, 15, "מיליונר")
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Form49.Show()
    End Sub
End Class
