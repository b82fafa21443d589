' The systems screens of 007_dravevia: the number of forms of a "guess, get" system
' (Module1.FirstRecNew) and the screens that list the systems and tick the chosen one in its editor.
Imports dravevia

Public Class SystemsTests
    Const Bmp As String = "c:\turbo\bmp\"

    ' The main window with the programs bmp50001 (type 1), bmp50002 (16) and bmp50003 (5); the
    ' ones named in away go to the saved list, so the next one opens in its editor.
    Private Shared Function Editor(name As String, ParamArray away As Integer()) As Form
        Dim main As Form1 = DraveviaTests.Programs()
        If name = "Form9" Then DraveviaTests.Retype(Bmp & "bmp50002.bmp", Bmp & "bmp50004.bmp", 17)
        For Each n In away
            File.Move(Bmp & "bmp" & n & ".bmp", Bmp & "svd" & n & ".bmp")
        Next
        main.Show()
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        Return Screen(name)
    End Function

    Private Shared Function Screen(name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().First(Function(f) f.GetType().Name = name And f.Visible)
    End Function

    Private Shared Function Press(screen As Form, button As String, opens As String) As Form
        DraveviaTests.Press(screen.Controls.Find(button, True).OfType(Of Button)().First())
        Return SystemsTests.Screen(opens)
    End Function

    Private Shared Function Rows(screen As Form) As String()
        Dim grid = screen.Controls.Find("DataGridView1", True).OfType(Of DataGridView)().First()
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToArray()
    End Function

    ' Clicks row r of the screen's list, as the mouse does.
    Private Shared Sub Choose(screen As Form, r As Integer, Optional happens As String = "CellClick")
        Dim grid = screen.Controls.Find("DataGridView1", True).OfType(Of DataGridView)().First()
        DraveviaTests.CellClick(grid, r, 0, happens)
        DraveviaTests.Pump(500)
    End Sub

    Private Shared Function Marks(editor As Form) As checkboxC()
        Return editor.Controls.OfType(Of checkboxC)().ToArray()
    End Function

    <Fact>
    Public Sub FormsOfSystemsWorkedByHand()
        ' Guess and get all the marks of a line: every line of Sign out of g.
        Assert.Equal(56, FirstRecNew(8, 3, 3, 3, 1))
        Assert.Equal(4272048, FirstRecNew(33, 7, 7, 7, 1))
        ' Get 1: the lines must leave out fewer than Gase of the g, so ceiling((10 - 4 + 1) / 3).
        Assert.Equal(3, FirstRecNew(10, 3, 4, 1, 1))
        ' 3 of 4 right, 2 of a pair: {1,2} and {3,4}; any one pair misses a triple.
        Assert.Equal(2, FirstRecNew(4, 2, 3, 2, 1))
        Assert.Equal(2, FirstRecNew(4, 2, 3, 2, 0))
        ' No system: get more than the guess, or the g fit in one line.
        Assert.Equal(0, FirstRecNew(10, 3, 2, 3, 1))
        Assert.Equal(0, FirstRecNew(6, 6, 6, 6, 1))
    End Sub

    <Fact>
    Public Sub MillionaireSystemsOfSevenGamesALine()
        Dim main As Form1 = DraveviaTests.Programs()
        main.Show()
        ' As the next program's opening does: a Lotto slip opened before hid it (Form35.2.vb:152).
        main.Button41.Visible = True
        Dim systems = Press(Press(main, "Button41", "Form40"), "Button1", "Form40")
        Dim shown = Rows(systems)
        ' 8 games, every 7 of them: 8 lines first; the last games are 33.
        Assert.Equal("8,7,7,8", shown(0))
        Assert.True(DraveviaTests.Drawn(systems, 1, 0))
        Assert.StartsWith("33,", shown.Last())
    End Sub

    <Fact>
    Public Sub WinnerTablesOfTwoGamesAForm()
        Dim tables = Press(Press(Editor("Form58", 50001, 50002), "Button15", "Form38"), "Button1", "Form38")
        Dim shown = Rows(tables)
        Assert.Equal("3,2,2,3", shown(0))
        Assert.Equal("4,2,2,6", shown(1))
        Assert.Equal("4,3,2,2", shown(2))
        Assert.True(DraveviaTests.Drawn(tables, 1, 0))
    End Sub

    <Fact>
    Public Sub WinnerOptionTicksForm58()
        Dim winner = Editor("Form58", 50001, 50002)
        ' Result boxes (6th of each game) of games 1 to 4; a game's boxes are 18 after the 40 of
        ' the options column.
        For game = 0 To 3
            Marks(winner)(40 + game * 18 + 5).Checked = True
        Next
        Dim options = Press(winner, "Button16", "Form43")
        Dim shown = Rows(options)
        Dim row = Array.IndexOf(shown, "4,0,3,2,2")
        Assert.True(row >= 0, String.Join(" ", shown))
        Choose(options, row)
        ' The slip is written and opens again with boxes 3 (guess) and 2 (get) of the options.
        winner = Screen("Form58")
        Assert.Equal({2, 3}, Enumerable.Range(1, 20).Where(Function(i) Marks(winner)(i - 1).Checked).ToArray())
    End Sub

    <Fact>
    Public Sub WinnerSystemIsAnalysedFromItsLines()
        Editor("Form58", 50001, 50002)
        Dim systems = Press(dravevia.My.MyProject.Forms.Form1, "Button43", "Form48")
        Dim shown = Rows(systems)
        Assert.Equal("ווינר", systems.Controls("Label1").Text)
        ' 4 games, guess 3, get 2, 2 a line: the lines {1,2} and {3,4}. 2 right are a line in 2 of
        ' their 6 pairs (33%), 3 right hold one line, 4 both; Form50 lists the whole lines.
        Choose(systems, Array.IndexOf(shown, "4,3,2,2,2"), "CellDoubleClick")
        Assert.Equal({"2,2,33, 0 - 1", "3,2,100, 1 - 1", "4,2,100, 2 - 2"}, Rows(Screen("Form50")))
        Assert.True(DraveviaTests.Drawn(Screen("Form50"), 0, 0, "DataGridView2"))
        ' The last system, 33 games, is too much work: Form50 keeps its notice.
        Choose(systems, shown.Length - 1, "CellDoubleClick")
        Assert.True(Screen("Form50").Controls("Label2").Visible)
    End Sub

    <Fact>
    Public Sub LottoOptionTicksForm35()
        Dim lotto = Editor("Form35", 50001)
        LotoPrice = 4
        ' Lotto (row 1, box 27) and 9 numbers of row 2 (boxes 11 to 19), 32 boxes a row.
        Marks(lotto)(26).Checked = True
        For x = 11 To 19
            Marks(lotto)(32 + x - 1).Checked = True
        Next
        Dim options = Press(lotto, "Button10", "Form45")
        Dim shown = Rows(options)
        Dim row = Array.FindIndex(shown, Function(r) r.StartsWith("9,0,6,4,3,"))
        Assert.True(row >= 0, String.Join(" ", shown))
        ' 3 lines (the three 6 out of 9 that leave out 1-3, 4-6, 7-9), raised to an even 4 for
        ' Lotto's 6-number lines, at 4.00 each.
        Assert.Equal("9,0,6,4,3,4,16.00", shown(row))
        Choose(options, row)
        ' Row 9 of the slip, opened again: guess 4, get 3 and 6 numbers a line (box 26).
        lotto = Screen("Form35")
        Assert.Equal({3, 4, 26}, Enumerable.Range(1, 32).Where(Function(x) Marks(lotto)(8 * 32 + x - 1).Checked).ToArray())
    End Sub

    <Fact>
    Public Sub SystemTicksForm9()
        Dim millionaire = Editor("Form9", 50001, 50002, 50003)
        TotoPrice = 2
        ' 9 signs, column 15 of rows 2 to 10, 21 boxes a row, on a slip cleared of its scan's marks.
        For Each box In Marks(millionaire)
            box.Checked = False
        Next
        For y = 2 To 10
            Marks(millionaire)((y - 1) * 21 + 15 - 1).Checked = True
        Next
        Dim boxes = Marks(millionaire)
        Dim systems = Press(millionaire, "Button3", "Form49")
        Dim shown = Rows(systems)
        Dim row = Array.FindIndex(shown, Function(r) r.StartsWith("9,0,7,5,4,"))
        Assert.True(row >= 0, String.Join(" ", shown))
        Choose(systems, row)
        ' Row 1: guess 5 (box 15) and get 4 (box 14); row 13: 7 a line (box 18).
        Assert.Equal({14, 15}, Enumerable.Range(1, 21).Where(Function(x) boxes(x - 1).Checked).ToArray())
        Assert.Equal({18}, Enumerable.Range(1, 21).Where(Function(x) boxes(12 * 21 + x - 1).Checked).ToArray())
    End Sub
End Class
