' The wait notice: Label1 shows the message.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form32
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Same place and size as Form30's Label3: 300 by 30 at (10,10).
    ''' </summary>
    Friend WithEvents Label1 As New Label

    Private Sub InitializeComponent()
        Label1.Name = "Label1"
        Label1.Location = New Point(10, 10)
        Label1.Size = New Size(300, 30)
        Controls.Add(Label1)
        ClientSize = New Size(320, 140)
        Text = "המתן"
    End Sub
End Class
