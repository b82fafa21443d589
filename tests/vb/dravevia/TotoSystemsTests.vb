' The Toto slip editor Form7 (type 1, the record of 26 marks a row after the image), its systems
' screen Form46, the reduction tables (Module1.tbl, tblT, tblT4) and the screens that show them.
Imports dravevia

Public Class TotoSystemsTests
    Const Bmp As String = "c:\turbo\bmp\"

    ' The main window with the top program, bmp50001 (turbo06's Toto grid), opened in Form7 by
    ' the main window's refresh.
    Private Shared Function Toto() As Form7
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        Tmr1.Interval = 100
        Tmr1.Start()
        DraveviaTests.Pump(800)
        Return dravevia.My.MyProject.Forms.Form7
    End Function

    ' The box of column x in row y: Form7 has 26 a row.
    Private Shared Function Box(editor As Form, x As Integer, y As Integer) As CheckBox
        Return editor.Controls.OfType(Of checkboxC)().ElementAt((y - 1) * 26 + x - 1)
    End Function

    ' The byte of column x in row y of bmp50001's record: from byte 174 after the image.
    Private Shared Function Mark(x As Integer, y As Integer) As Integer
        Dim b As Byte() = File.ReadAllBytes(Bmp & "bmp50001.bmp")
        Return b(BitConverter.ToInt32(b, 2) + 172 + (y - 1) * 26 + x)
    End Function

    ' The base of 3 triples (rows 5 to 7) and 2 doubles (rows 8 and 9) in the columns 20 to 22.
    Private Shared Sub Base(editor As Form)
        For y As Integer = 5 To 9
            For x As Integer = 20 To If(y < 8, 22, 21)
                Box(editor, x, y).Checked = True
            Next
        Next
    End Sub

    <Fact>
    Public Sub Form7LoadsTheMarksAndRefreshWritesThemBack()
        Dim editor As Form7 = Toto()
        Assert.True(editor.Visible)
        ' The scan's mark, cell (11, 5), is in the record turbo06 wrote.
        Assert.True(Box(editor, 11, 5).Checked)
        Box(editor, 11, 5).Checked = False
        Base(editor)
        DraveviaTests.Press(editor.Button2)
        Assert.Equal(0, Mark(11, 5))
        Assert.Equal(1, Mark(22, 7))
        Assert.Equal(1, Mark(21, 9))
        Assert.Equal(0, Mark(22, 9))
        Assert.Equal(-1, XYmarks(20, 5))
    End Sub

    <Fact>
    Public Sub Form46ShowsTheSystemsOfTheBaseAndARowTicksForm7()
        Dim editor As Form7 = Toto()
        Base(editor)
        DraveviaTests.Press(editor.Button3)
        Dim systems As Form46 = dravevia.My.MyProject.Forms.Form46
        Dim grid As DataGridView = systems.DataGridView1
        ' Full (108 columns), 1:3 (36) and 1 to 4 errors, for 3 triples and 2 doubles.
        Assert.Equal(6, grid.RowCount)
        Assert.Equal({"3", "2", "0", "108"}, Enumerable.Range(0, 4).Select(Function(c) CStr(grid.Rows(0).Cells(c).Value)))
        Assert.Equal(CStr(tbl(0, 3, 2, 1)), CStr(grid.Rows(1).Cells(3).Value))
        Assert.Equal("1", CStr(grid.Rows(2).Cells(2).Value))
        Assert.True(systems.DataGridView2.RowCount > 0)

        ' The row of one error ticks row 1 column 22; its record is written and the editor opens again.
        DraveviaTests.CellClick(grid, 2, 0)
        DraveviaTests.Pump(500)
        Assert.False(systems.Visible)
        Assert.Equal(1, Mark(22, 1))
        Assert.True(Box(dravevia.My.MyProject.Forms.Form7, 22, 1).Checked)
        Assert.True(Box(dravevia.My.MyProject.Forms.Form7, 21, 9).Checked)

        ' Form47 sums the program's plan: 3 triples, 2 doubles, one error.
        Dim main As Form1 = dravevia.My.MyProject.Forms.Form1
        DraveviaTests.Press(main.Button42)
        Dim summary As DataGridView = dravevia.My.MyProject.Forms.Form47.DataGridView1
        Assert.Equal(1, summary.RowCount)
        Assert.Equal({"3", "2", "1", CStr(tbl(1, 3, 2, 1))}, Enumerable.Range(1, 4).Select(Function(c) CStr(summary.Rows(0).Cells(c).Value)))
        Assert.True(DraveviaTests.Drawn(dravevia.My.MyProject.Forms.Form47, 0, 1))
    End Sub

    <Fact>
    Public Sub Form39ShowsEachTable()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        ' As the next program's opening does: a Lotto slip opened before hid it.
        main.Button39.Visible = True
        DraveviaTests.Press(main.Button39)
        Dim tables As Form39 = dravevia.My.MyProject.Forms.Form39
        Dim grid As DataGridView = tables.DataGridView1
        DraveviaTests.Press(tables.Button1)
        Dim two As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = "2" And r.Cells(1).Value = "0")
        Assert.Equal({"9", "3", "3"}, {CStr(two.Cells(2).Value), CStr(two.Cells(3).Value), CStr(two.Cells(4).Value)})
        Assert.True(DraveviaTests.Drawn(tables, 1, 0))
        DraveviaTests.Press(tables.Button2)
        Assert.Equal(4, grid.ColumnCount)
        Assert.True(grid.Rows.Cast(Of DataGridViewRow)().Any(Function(r) r.Cells(0).Value = "0" And r.Cells(1).Value = "3" And r.Cells(2).Value = "1" And r.Cells(3).Value = "2"))
        DraveviaTests.Press(tables.Button3)
        Assert.True(grid.RowCount > 0)
        Assert.True(grid.Rows.Cast(Of DataGridViewRow)().All(Function(r) Val(r.Cells(0).Value) + Val(r.Cells(1).Value) = 11 And Val(r.Cells(4).Value) > 0))
    End Sub

    ' Systems worked out by hand: of 2 triples every column covers its row and column of the 3 by 3
    ' square, and two crosses miss a cell, so one error takes 3 columns; of 3 doubles 000 and 111
    ' cover all; with priority 000, the results with at most 2 changes need 100 and 011.
    <Fact>
    Public Sub TheTablesHoldTheSmallSystems()
        FillTotoTables()
        Assert.Equal(9, tbl(5, 2, 0, 1))
        Assert.Equal(3, tbl(0, 2, 0, 1))
        Assert.Equal(3, tbl(1, 2, 0, 1))
        Assert.Equal(2, tbl(1, 0, 3, 1))
        ' As many errors as games is no system.
        Assert.Equal(0, tbl(2, 2, 0, 1))
        Dim grp As Integer = Array.IndexOf(MaxErrorsT, 2)
        Assert.Equal(2, tblT(0, 3, grp, 1))
        Assert.Equal(0, tblT(0, 2, grp, 1))
        Assert.Equal(1, Groups4)
        Assert.Equal({4, 7}, {MinErrorsT4(1), MaxErrorsT4(1)})
    End Sub
End Class
