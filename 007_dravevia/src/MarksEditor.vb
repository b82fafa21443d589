' What the slip editors Form7 and Form9 share: the marks in slip order, a given number a row, as
' the systems screens (Form46, Form49) walk them; refresh (Button2), systems (Button3), Label1.
Public Class MarksEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents Button2 As New Button
    Friend WithEvents Button3 As New Button

    Protected Sub New(ByVal Columns As Integer, ByVal Rows As Integer, ByVal Title As String)
        For y As Integer = 0 To Rows - 1
            For x As Integer = 0 To Columns - 1
                Dim Mark As New checkboxC
                Mark.Location = New Point(10 + x * 22, 10 + y * 22)
                Mark.Size = New Size(18, 18)
                Controls.Add(Mark)
            Next
        Next
        Label1.Name = "Label1"
        Label1.Location = New Point(10, Rows * 22 + 20)
        Label1.Size = New Size(200, 25)
        Button2.Name = "Button2"
        Button2.Location = New Point(220, Rows * 22 + 15)
        Button2.Size = New Size(100, 30)
        Button2.Text = "רענן"
        Button3.Name = "Button3"
        Button3.Location = New Point(330, Rows * 22 + 15)
        Button3.Size = New Size(100, 30)
        Button3.Text = "שיטות"
        Controls.AddRange(New Control() {Label1, Button2, Button3})
        ClientSize = New Size(Math.Max(Columns * 22 + 20, 450), Rows * 22 + 60)
        Text = Title
    End Sub

    ''' <summary>Writes the marks back into the slip's record.</summary>
    Public Sub UpdateData()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        UpdateData()
    End Sub

    Private Sub MarksEditor_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.DeleteForm()
    End Sub
End Class
