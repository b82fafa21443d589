' The scanner setup window that the service screen's Button20 opens and closes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form53
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        ClientSize = New Size(320, 140)
        Text = "Form53"
    End Sub
End Class
