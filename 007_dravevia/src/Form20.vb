' Plain window that a slip editor's Button8 opens and closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form20
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form20"
    End Sub
End Class
