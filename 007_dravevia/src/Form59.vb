' The game window of Form58: Label1 the game, Label5 the day, the game's 1, X and 2, and Button4,
' shown when the game is already on the slip, which takes it off.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form59
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents Label5 As New Label
    Friend WithEvents Button4 As New Button
    Friend WithEvents CheckBox1 As New CheckBox, CheckBox2 As New CheckBox, CheckBox3 As New CheckBox

    Private Sub InitializeComponent()
        Label1.Name = "Label1"
        Label1.Location = New Point(5, 5)
        Label1.Size = New Size(200, 25)
        Controls.Add(Label1)
        Label5.Name = "Label5"
        Label5.Location = New Point(5, 35)
        Label5.Size = New Size(200, 25)
        Controls.Add(Label5)
        Button4.Name = "Button4"
        Button4.Text = "מחק משחק"
        Button4.Location = New Point(5, 65)
        Button4.Size = New Size(100, 30)
        Controls.Add(Button4)
        Dim I As Integer = 0
        For Each Box As CheckBox In {CheckBox1, CheckBox2, CheckBox3}
            I = I + 1
            Box.Name = "CheckBox" & I
            Box.Text = Mid("1X2", I, 1)
            Box.Location = New Point(60 + I * 60, 70)
            Box.Size = New Size(50, 25)
            Controls.Add(Box)
        Next
        ClientSize = New Size(320, 140)
        Text = "משחק"
    End Sub

    ' The game's 1, X and 2 as the slip holds them (Form58's game button leaves them in Tmp1X2).
    Private Sub Form59_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        CheckBox1.Checked = Tmp1X2(1) : CheckBox2.Checked = Tmp1X2(2) : CheckBox3.Checked = Tmp1X2(3)
    End Sub

    ''' <summary>
    ''' A 1, X or 2 puts the game on the slip as Form55's grid puts a chosen game: in slot GameNo
    ''' (its own, or the next free one) its label reads game and day, its day box (11 to 17, days 7
    ''' to 1) and its marks 8, 7 and 6 (1, X and 2) are ticked, and Form58 takes the change as a
    ''' click of its own, which checks the draw and closes this window.
    ''' </summary>
    Private Sub CheckBox_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CheckBox1.MouseClick, CheckBox2.MouseClick, CheckBox3.MouseClick
        Dim Boxes As List(Of Control) = Form58.Controls.Cast(Of Control)().Where(Function(c) c.GetType Is GetType(checkboxC)).ToList()
        Dim Slot As Integer = 40 + (GameNo - 1) * 18
        CType(Boxes(Slot + 7), CheckBox).Checked = CheckBox1.Checked
        CType(Boxes(Slot + 6), CheckBox).Checked = CheckBox2.Checked
        CType(Boxes(Slot + 5), CheckBox).Checked = CheckBox3.Checked
        CType(Boxes(Slot + 15 - WinnerDay), CheckBox).Checked = True
        Form58.Controls.Cast(Of Control)().Where(Function(c) c.GetType Is GetType(Label))(WlabelBeforeGame1 + GameNo - 1).Text = Label1.Text
        Form58.MouseClicked(Form58, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Form58.DeleteGame()
        Close()
    End Sub
End Class
