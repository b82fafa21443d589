' The slip editor of types 1 and 3: the Toto slip, 26 marks a row; Form46 ticks its system rows 1
' to 3.
Public Class Form7
    Inherits MarksEditor

    Public Sub New()
        MyBase.New(26, 3, "טוטו")
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Form46.Show()
    End Sub
End Class
