' The scanner setup that the service screen's Button20 opens: the scanner turbo04 scans from,
' kept in the registry value Scaner (the models turbo04 takes, or none).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form53
    Inherits System.Windows.Forms.Form

    Friend WithEvents ListBox1 As New ListBox

    Private Sub InitializeComponent()
        ListBox1.Name = "ListBox1"
        ListBox1.Location = New Point(10, 10)
        ListBox1.Size = New Size(300, 60)
        ListBox1.Items.AddRange(New Object() {"ללא סורק", "CanoScan LiDE 200", "CanoScan LiDE 210"})
        Controls.Add(ListBox1)
        ClientSize = New Size(320, 80)
        Text = "סורק"
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.SelectedIndexChanged
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Scaner", IIf(ListBox1.SelectedIndex = 0, "", ListBox1.SelectedItem))
        Form12.Button20.Text = IIf(ListBox1.SelectedIndex = 0, "סריקה מהתוכנה : לא", "סריקה מהתוכנה : כן")
        Close()
    End Sub
End Class
