' The slip editor of type 1: the Toto slip, 26 marks a row in 21 rows (turbo06's record of the
' Toto grid; Form46 reads the base in rows 5 to 21, Form47 the plans of 546 bytes); Form46 ticks
' its system rows 1 to 3.
Public Class Form7
    Inherits MarksEditor

    Public Sub New()
        MyBase.New(26, 21, "טוטו")
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        FillTotoTables()
        Form46.Show()
    End Sub
End Class
