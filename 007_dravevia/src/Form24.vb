' Plain window that the service screen's Button18 opens and closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form24
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form24"
    End Sub
End Class
