' Window that Form35's Button9 opens and closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form41
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form41"
    End Sub
End Class
