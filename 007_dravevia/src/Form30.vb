' The error notice: Label3 shows the error number.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form30
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A 300 by 30 label at (10,10), inside the 320-pixel-wide window.
    ''' </summary>
    Friend WithEvents Label3 As New Label

    Private Sub InitializeComponent()
        Label3.Name = "Label3"
        Label3.Location = New Point(10, 10)
        Label3.Size = New Size(300, 30)
        Controls.Add(Label3)
        ClientSize = New Size(320, 140)
        Text = "שגיאה"
    End Sub
End Class
