' The samples: DataGridView1 lists c:\turbo\exp\exp*.bmp.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents and added in InitializeComponent; it leaves a 40-pixel strip below it.
    ''' </summary>
    Friend WithEvents DataGridView1 As New DataGridView

    Private Sub InitializeComponent()
        DataGridView1.Name = "DataGridView1"
        DataGridView1.Location = New Point(0, 0)
        DataGridView1.Size = New Size(800, 400)
        Controls.Add(DataGridView1)
        ClientSize = New Size(810, 440)
        Text = "דוגמאות"
    End Sub
End Class
