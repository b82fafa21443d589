' The guide: TextBox1 shows c:\turbo007\guide.txt.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form31
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Multiline with a vertical scroll bar, so long text scrolls within 600 by 500.
    ''' </summary>
    Friend WithEvents TextBox1 As New TextBox

    Private Sub InitializeComponent()
        TextBox1.Name = "TextBox1"
        TextBox1.Location = New Point(0, 0)
        TextBox1.Size = New Size(600, 500)
        TextBox1.Multiline = True
        TextBox1.ScrollBars = ScrollBars.Vertical
        Controls.Add(TextBox1)
        ClientSize = New Size(610, 540)
        Text = "מדריך"
    End Sub
End Class
