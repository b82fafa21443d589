<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' The main window: the program lists and screens on the right, the current program's
    ' details on the left, the print preview below them.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SuspendLayout()
        PlaceButton(Button8, "Button8", "(0) תוכניות בזרימה", 0)
        PlaceButton(Button15, "Button15", "(0) תוכניות שבוצעו", 1)
        PlaceButton(Button17, "Button17", "(0) תוכניות שמורות", 2)
        PlaceButton(Button3, "Button3", "(0) תוכניות לטוטו", 3)
        PlaceButton(Button29, "Button29", "(0) אינטרנט-שלח/קבל", 4)
        PlaceButton(Button33, "Button33", "הודעות", 5)
        PlaceButton(Button9, "Button9", "פרטי לקוח", 6)
        PlaceButton(Button1, "Button1", "שירות", 7)
        PlaceButton(Button2, "Button2", "משוב", 8)
        PlaceButton(Button4, "Button4", "הערות", 9)
        PlaceButton(Button39, "Button39", "טבלאות צמצום טוטו", 10)
        PlaceButton(Button41, "Button41", "שיטות מיליונר", 11)
        PlaceButton(Button42, "Button42", "סיכום שיטות", 12)
        PlaceButton(Button43, "Button43", "ניתוח שיטה", 13)
        PlaceButton(Button10, "Button10", "ביטול שליחה", 14)
        Me.Button10.Visible = False
        PlaceLabel(Label33, "Label33", 10)
        PlaceLabel(Label22, "Label22", 40)
        PlaceLabel(Label31, "Label31", 70)
        PlaceLabel(Label34, "Label34", 100)
        PlaceLabel(Label25, "Label25", 130)
        PlaceLabel(Label27, "Label27", 160)
        PlaceLabel(Label28, "Label28", 190)
        PlaceLabel(Label29, "Label29", 220)
        PlaceLabel(Label36, "Label36", 250)
        PlaceLabel(Label41, "Label41", 280)
        Me.Label28.Text = "OFF-LINE"
        Me.Label36.Text = "ללא אינטרנט"
        Me.Label36.Visible = False
        Me.Label41.Text = "המתן - אינטרנט"
        Me.Label41.Visible = False
        Me.Label29.Visible = False
        Me.VScrollBar1.Location = New System.Drawing.Point(580, 10)
        Me.VScrollBar1.Size = New System.Drawing.Size(17, 300)
        Me.VScrollBar1.Minimum = 1
        Me.PictureBox1.Location = New System.Drawing.Point(10, 320)
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox1.Visible = False
        Me.PictureBox2.Location = New System.Drawing.Point(210, 22)
        Me.PictureBox2.Size = New System.Drawing.Size(500, 676)
        Me.PictureBox2.Visible = False
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 720)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "dravevia"
        Me.ResumeLayout(False)
    End Sub

    Private Sub PlaceButton(ByVal Button As Button, ByVal Name As String, ByVal Text As String, ByVal Row As Integer)
        Button.Location = New System.Drawing.Point(610, 10 + Row * 40)
        Button.Size = New System.Drawing.Size(180, 34)
        Button.Name = Name
        Button.Text = Text
        Button.BackColor = System.Drawing.Color.FromArgb(210, 210, 240)
        Me.Controls.Add(Button)
    End Sub

    Private Sub PlaceLabel(ByVal Label As Label, ByVal Name As String, ByVal Top As Integer)
        Label.Name = Name
        Label.Location = New System.Drawing.Point(10, Top)
        Label.Size = New System.Drawing.Size(560, 26)
        Label.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Controls.Add(Label)
    End Sub

    Friend WithEvents Button1 As New Button, Button2 As New Button, Button3 As New Button, Button4 As New Button
    Friend WithEvents Button8 As New Button, Button9 As New Button, Button10 As New Button, Button15 As New Button
    Friend WithEvents Button17 As New Button, Button29 As New Button, Button33 As New Button, Button39 As New Button
    Friend WithEvents Button41 As New Button, Button42 As New Button, Button43 As New Button
    Friend WithEvents Label22 As New Label, Label25 As New Label, Label27 As New Label, Label28 As New Label
    Friend WithEvents Label29 As New Label, Label31 As New Label, Label33 As New Label, Label34 As New Label
    Friend WithEvents Label36 As New Label, Label41 As New Label
    Friend WithEvents VScrollBar1 As New VScrollBar
    Friend WithEvents PictureBox1 As New PictureBox, PictureBox2 As New PictureBox
End Class
