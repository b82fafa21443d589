' The slip editor of types 1 and 3: the Toto slip, 26 marks a row; Form46 ticks its system rows 1 to 3.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form7
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents Button2 As New Button
    Friend WithEvents Button3 As New Button

    ' The marks come in slip order, 26 a row, as the systems screens walk them.
    Private Sub InitializeComponent()
        For y As Integer = 0 To 2
            For x As Integer = 0 To 25
                Dim Mark As New checkboxC
                Mark.Location = New Point(10 + x * 22, 10 + y * 22)
                Mark.Size = New Size(18, 18)
                Controls.Add(Mark)
            Next
        Next
        Label1.Name = "Label1"
        Label1.Location = New Point(10, 86)
        Label1.Size = New Size(200, 25)
        Button2.Name = "Button2"
        Button2.Location = New Point(220, 81)
        Button2.Size = New Size(100, 30)
        Button2.Text = "רענן"
        Button3.Name = "Button3"
        Button3.Location = New Point(330, 81)
        Button3.Size = New Size(100, 30)
        Button3.Text = "שיטות"
        Controls.AddRange(New Control() {Label1, Button2, Button3})
        ClientSize = New Size(592, 126)
        Text = "טוטו"
    End Sub

    ''' <summary>Writes the marks back into the slip's record.</summary>
    Public Sub UpdateData()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        UpdateData()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Form46.Show()
    End Sub

    Private Sub Form7_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Form1.DeleteForm()
    End Sub
End Class
