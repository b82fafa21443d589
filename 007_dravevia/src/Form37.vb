' Window that the list screens close when it is open.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form37
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form37"
    End Sub
End Class
