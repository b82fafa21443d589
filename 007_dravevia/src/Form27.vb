' Window that the list screens close when it is open.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form27
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form27"
    End Sub
End Class
