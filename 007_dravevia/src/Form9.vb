' The slip editor of type 17: 21 marks a row; Form49 ticks the guess and receive boxes of rows 1
' and 13.
Public Class Form9
    Inherits MarksEditor

    Public Sub New()
        MyBase.New(21, 13, "מיליונר")
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Form49.Show()
    End Sub
End Class
