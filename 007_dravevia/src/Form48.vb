' The system analysis: DataGridView1 lists the systems, Label1 names the game; a row opens Form50.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form48
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents DataGridView1 As New DataGridView

    Private Sub InitializeComponent()
        Label1.Name = "Label1"
        Label1.Location = New Point(10, 5)
        Label1.Size = New Size(200, 25)
        Controls.Add(Label1)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.Location = New Point(0, 35)
        DataGridView1.Size = New Size(600, 400)
        Controls.Add(DataGridView1)
        ClientSize = New Size(610, 475)
        Text = "ניתוח שיטה"
    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Form50.Show()
    End Sub
End Class
