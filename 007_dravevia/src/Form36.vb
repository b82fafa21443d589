' The printing adjustment window that Form35's Button7 opens beside the print preview.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form36
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form36"
    End Sub
End Class
