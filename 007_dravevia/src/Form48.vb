' The system analysis: DataGridView1 lists the systems, Label1 names the game; a row opens Form50.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class Form48
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As New Label
    Friend WithEvents DataGridView1 As New DataGridView

    Private Sub InitializeComponent()
        Label1.Name = "Label1"
        Label1.Location = New Point(10, 5)
        Label1.Size = New Size(200, 25)
        Controls.Add(Label1)
        DataGridView1.Name = "DataGridView1"
        DataGridView1.AllowUserToAddRows = False
        DataGridView1.ReadOnly = True
        DataGridView1.Location = New Point(0, 35)
        DataGridView1.Size = New Size(600, 400)
        Controls.Add(DataGridView1)
        ClientSize = New Size(610, 475)
        Text = "ניתוח שיטה"
    End Sub

    ' The guess/get systems of the game of the program in the editor, a row as Form50 reads it: the
    ' games (numbers) of the system, guess, get, the size of a line and the lines (FirstRecNew).
    ' The sizes are those of the game's systems screens: Winner 2 to 10, getting a whole line
    ' (Form38, Form43), Millionaire 4 (Form50 lists no class under 4 for it) to SignMax (Form49),
    ' Lotto and Double 5 to 12, Keno and 777 7 to 9 (Form45); the games from one more than a line.
    Private Sub Form48_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim g, Sign, Gase, get1, SignFrom, SignTo As Integer
        Label1.Text = ""
        If Form58.Visible Then Label1.Text = "ווינר" : SignFrom = Get1Min : SignTo = 10
        If Form9.Visible Then Label1.Text = "מיליונר" : SignFrom = 4 : SignTo = SignMax
        If Form35.Visible Then
            Form35.UpdateData()
            ' The game that row 1 marks, as Form1 names it; Form50 names the Double "דאבל".
            Label1.Text = Replace(Form1.LotoGame(), "דאבל לוטו", "דאבל")
            If Label1.Text = "קינו" Or Label1.Text = "777" Then SignFrom = 7 : SignTo = 9
            If Label1.Text = "דאבל" Or Label1.Text = "לוטו" Then SignFrom = 5 : SignTo = 12
        End If
        DataGridView1.ColumnCount = 5
        DataGridView1.Columns(0).Name = "בשיטה"
        DataGridView1.Columns(1).Name = "נחש"
        DataGridView1.Columns(2).Name = "קבל"
        DataGridView1.Columns(3).Name = "בטור"
        DataGridView1.Columns(4).Name = "טורים"
        Dim Systems As New List(Of DataGridViewRow)
        For Sign = SignFrom To SignTo
            For g = Sign + 1 To gMax
                For get1 = IIf(Label1.Text = "ווינר", Sign, Get1Min) To Sign
                    For Gase = get1 To GaseMax
                        Dim Lines As Integer = FirstRecNew(g, Sign, Gase, get1, 1)
                        If Lines Then
                            Systems.Add(New DataGridViewRow)
                            Systems.Last().CreateCells(DataGridView1, g, Gase, get1, Sign, Lines)
                        End If
                    Next
                Next
            Next
        Next
        ' All at once: under Mono each row added alone takes longer the more rows there are.
        DataGridView1.Rows.AddRange(Systems.ToArray())
    End Sub

    ' The chosen system's analysis is worked out (Nituh) before Form50 reads it.
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Then Exit Sub
        With DataGridView1.Rows(e.RowIndex)
            Nituh(.Cells(0).Value, .Cells(3).Value, .Cells(1).Value, .Cells(2).Value)
        End With
        If Form50.Visible Then Form50.Close()
        Form50.Show()
    End Sub
End Class
