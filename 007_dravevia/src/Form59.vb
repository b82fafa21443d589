' The game window of Form58: Label1 the game, Label5 the day.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form59
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents Label5 As New Label
    Friend WithEvents Button4 As New Button

    Private Sub InitializeComponent()
        Label1.Name = "Label1"
        Label1.Location = New Point(5, 5)
        Label1.Size = New Size(200, 25)
        Controls.Add(Label1)
        Label5.Name = "Label5"
        Label5.Location = New Point(5, 35)
        Label5.Size = New Size(200, 25)
        Controls.Add(Label5)
        Button4.Name = "Button4"
        Button4.Location = New Point(5, 65)
        Button4.Size = New Size(100, 30)
        Controls.Add(Button4)
        ClientSize = New Size(320, 140)
        Text = "משחק"
    End Sub
End Class
