' 007_dravevia: the Winner Line editor Form58 on bmp50003 (type 5, made by turbo06: game 1 on
' today, the day a slip without one takes when there is no programme list), the week's programme
' that Form1.Read7wPrograms reads from a server on this machine and Form55 shows, and the profits
' screen Form54.
Imports dravevia
Imports Microsoft.Win32

Public Class WinnerTests
    Implements IDisposable
    Const Bmp As String = "c:\turbo\bmp\"
    Dim Servers As InternetTests

    Public Sub Dispose() Implements IDisposable.Dispose
        Servers?.Dispose()
    End Sub

    ' The main window with bmp50003 the top program in flow, open in Form58; the internet is off.
    Private Shared Function Winner() As Form58
        Dim main As Form1 = DraveviaTests.Programs()
        File.Move(Bmp & "bmp50001.bmp", Bmp & "svd50001.bmp")
        File.Move(Bmp & "bmp50002.bmp", Bmp & "svd50002.bmp")
        InterNet = 0 : TimeWinnerData = ""
        ' The cues of a refused game or mark.
        For Each cue In {"216.wav", "219.wav", "293.wav"}
            File.Copy(Path.Combine(Run.Bin, "data", cue), "C:\turbo007\" & cue)
        Next
        main.Show()
        File.WriteAllText("c:\turbo\NewBmp", "")
        DraveviaTests.Pump(1500)
        Return dravevia.My.MyProject.Forms.Form58
    End Function

    ' Form58's mark of game slot n (1 to 32) at position p (1 to 8 marks, 11 to 17 days 7 to 1).
    Private Shared Function Mark(f As Form58, n As Integer, p As Integer) As CheckBox
        Return f.Controls.Cast(Of Control)().Where(Function(c) c.GetType() Is GetType(checkboxC)).Cast(Of CheckBox)()(40 + (n - 1) * 18 + If(p > 10, p - 3, p - 1))
    End Function

    ' The record's byte of game slot n at position p, as UpdateData writes it.
    Private Shared Function Stored(n As Integer, p As Integer) As Byte
        Dim b As Byte() = File.ReadAllBytes(Bmp & "bmp50003.bmp")
        Return b(BitConverter.ToInt32(b, 2) + 173 + 40 + (n - 1) * 20 + If(p > 17, p - 21, p - 1))
    End Function

    <Fact>
    Public Sub ChangedMarksAreWrittenBackAndDeleteAndClearEmptyTheSlip()
        Dim f As Form58 = Winner()
        Assert.Equal("1 ", f.Label33.Text)
        Assert.Equal("#", f.Label34.Text)
        Assert.True(Mark(f, 1, 17 - Date.Today.DayOfWeek).Checked)
        DraveviaTests.Click(Mark(f, 1, 8))
        DraveviaTests.Press(f.Button2, 4000)
        Assert.Equal(1, Stored(1, 8))
        Assert.Equal(1, Stored(1, 9))
        ' The window opened again on the record holds the mark.
        f = dravevia.My.MyProject.Forms.Form58
        Assert.True(Mark(f, 1, 8).Checked)
        ' Deleting game 1, the one marked, moves the empty slot 2 up with its marks.
        DraveviaTests.Press(f.Button17)
        Assert.Equal("#", f.Label33.Text)
        Assert.False(Mark(f, 1, 8).Checked)
        DraveviaTests.Press(f.Button4, 4000)
        Assert.Equal(0, Stored(1, 8))
        Assert.Equal(0, Stored(1, 9))
        Assert.Equal("#", dravevia.My.MyProject.Forms.Form58.Label33.Text)
    End Sub
    ' Serves the week's programme from this machine: the list names today's Line programme
    ' (template 11, programme 77), whose day file holds games 7 and 8 (8 may not go with 7) and 10.
    Private Sub Serve()
        Servers = New InternetTests()
        Dim served As String = Servers.Served
        Dim today As Integer = Date.Today.DayOfWeek + 1
        File.WriteAllText(Path.Combine(served, "RPMProgrammList_1.json"), "{""array"":[{""gameName"":""Line"",""rpmProgrammeTemplates"":[{""templateId"":11,""templateIndex"":" & today & ",""rpmProgrammes"":[{""rpmProgrammeId"":77,""closeDateTime"":""2099-12-31T20:00:00""}]}]}]}")
        Dim game = Function(n As Integer, name As String, x As String, restricted As String) "{""index"":" & n & ",""eventStartDateTime"":""2099-12-31T20:00:00"",""eventPaths"":[{""eventPathDescription"":""כדורגל""},{""eventPathDescription"":""ישראל""},{""eventPathDescription"":""ליגת העל""}],""eventDescription"":""" & name & """,""market"":{""outcomes"":[{""index"":1,""price"":{""formattedPrice"":""1.85""},""result"":null},{""index"":2,""price"":{""formattedPrice"":""" & x & """},""result"":null},{""index"":3,""price"":{""formattedPrice"":""3.60""},""result"":null}],""allowSingleBets"":true,""allowDoubleBets"":true,""marketStatus"":""OPEN""},""restrictedEntries"":[" & restricted & "]}"
        File.WriteAllText(Path.Combine(served, "RPMWinnerLinePresentData_11_77.json"), "{""gameId"":1,""programmeTemplateId"":11,""programmeId"":77,""exportedProgrammeEntries"":[" & game(7, "מכבי - הפועל", "3.10", 8) & "," & game(8, "בני יהודה - אשדוד", "3.20", 7) & "," & game(10, "חיפה - סכנין", "3.40", "") & "]}")
        Registry.SetValue("HKEY_CURRENT_USER\" & Key, "ProgrammListUrl", Servers.HttpUrl & "RPMProgrammList_1.json")
    End Sub

    ' The programme button turns the internet on and reads the week's programme: Form55 shows
    ' today's games with their prices, and a game button opens Form59 on that game of the day,
    ' which puts its 1, X or 2 on the slip or takes it off.
    <Fact>
    Public Sub WeekProgrammeFromTheServerShowsInForm55AndItsGameOpensForm59()
        Dim f As Form58 = Winner()
        Serve()
        DraveviaTests.Press(f.Button6, 1000)
        Dim day As String = CStr(Date.Today.DayOfWeek + 1)
        Dim grid As DataGridView = dravevia.My.MyProject.Forms.Form55.DataGridView1
        Assert.True(dravevia.My.MyProject.Forms.Form55.Visible)
        Assert.Equal({"31-12-99", "20:00", "7", "ליגת העל", "מכבי - הפועל", "1.85", "3.10", "3.60"}, Enumerable.Range(0, 8).Select(Function(c) CStr(grid.Rows(6).Cells(c).Value)))
        Assert.Equal(day, grid.Rows(6).Cells(15).Value)
        Assert.True(DraveviaTests.Drawn(dravevia.My.MyProject.Forms.Form55, 6, 4))
        Assert.Equal(3.1!, Lines2(CInt(day) - 1, 7, 2))
        ' A click on the game's "1" puts it on the slip with its day, in place of game 1 that the
        ' programme lacks; game 8 may not join it.
        DraveviaTests.CellClick(grid, 6, 5)
        Assert.Equal("7 " & day, f.Label33.Text)
        Assert.True(Mark(f, 1, 8).Checked And Mark(f, 1, 18 - CInt(day)).Checked)
        DraveviaTests.CellClick(grid, 7, 5)
        Assert.Equal("7 צירוף חסום עם משחק ", dravevia.My.MyProject.Forms.Form55.Label4.Text)
        ' Today's box of the day row (positions 21 to 27 of the first row, days 7 to 1) chooses the day.
        DraveviaTests.Click(f.Controls.Cast(Of Control)().Where(Function(c) c.GetType() Is GetType(checkboxC))(28 - CInt(day) - 1))
        Dim colour = Function(n As String) f.Controls.OfType(Of Button)().First(Function(b) b.Text = n).BackColor
        Assert.Equal(Color.LightGreen, colour("7"))
        Assert.NotEqual(Color.LightGreen, colour("9"))
        DraveviaTests.Click(f.Controls.OfType(Of Button)().First(Function(b) b.Text = "7"))
        Dim game As Form59 = dravevia.My.MyProject.Forms.Form59
        Assert.True(game.Visible)
        Assert.Equal("7 " & day, game.Label1.Text)
        Assert.Equal(day, game.Label5.Text)
        ' Game 7 is on the slip with its 1: its X goes on too, and the refresh writes game 7 back.
        Assert.True(game.Button4.Visible And game.CheckBox1.Checked)
        DraveviaTests.Click(game.CheckBox2)
        Assert.True(Mark(f, 1, 7).Checked And Not game.Visible)
        DraveviaTests.Press(f.Button2, 4000)
        Assert.Equal({7, 1, 1}, {Stored(1, 9), Stored(1, 8), Stored(1, 7)})
        ' Button4 takes it off the slip; a game not on it goes on with the mark chosen.
        f = dravevia.My.MyProject.Forms.Form58
        Dim gameButton = Function() As Form59
                             DraveviaTests.Click(f.Controls.OfType(Of Button)().First(Function(b) b.Text = "7"))
                             Return dravevia.My.MyProject.Forms.Form59
                         End Function
        DraveviaTests.Press(gameButton().Button4)
        Assert.Equal("#", f.Label33.Text)
        game = gameButton()
        Assert.False(game.Button4.Visible)
        DraveviaTests.Click(game.CheckBox3)
        Assert.Equal("7 " & day, f.Label33.Text)
        Assert.True(Mark(f, 1, 6).Checked And Mark(f, 1, 18 - CInt(day)).Checked)
        ' Game 10 has no restricted games, so the games restricted before it do not block it.
        DraveviaTests.Press(f.Button6, 1000)
        DraveviaTests.CellClick(dravevia.My.MyProject.Forms.Form55.DataGridView1, 9, 5)
        Assert.Equal("", dravevia.My.MyProject.Forms.Form55.Label4.Text)
        Assert.True(Mark(f, 2, 8).Checked)
        ' The internet button turns the internet off again: the programme goes.
        DraveviaTests.Press(f.Button9, 1500)
        Assert.Equal(0, Registry.GetValue("HKEY_CURRENT_USER\" & Key, "InterNet", Nothing))
        Assert.Equal(0!, Lines2(CInt(day) - 1, 7, 2))
    End Sub
    ' Form54 over the forms of a Winner system of games 7 and 8 (T0Dat: a sign a game, 1, X = 2
    ' or 2 = 3), 10 a form: the odds filter keeps the forms from 3 to below 7, restore all three;
    ' after a form is deleted, the filter judges each form left by its own odds.
    <Fact>
    Public Sub ProfitsOddsFilterKeepsTheFormsInRangeAndRestoreBringsThemBack()
        Winner()
        MaxGame = 2 : LastForm = 3 : T0Dat = "111233"
        ShkalimPerForm = {0, 10, 10, 10}
        For g As Integer = 1 To 2
            WinerGame2(g, 1) = 6 + g : WinerGame2(g, 2) = 3
            Lines2(2, 6 + g, 1) = 1.85 : Lines2(2, 6 + g, 2) = 3.2 : Lines2(2, 6 + g, 3) = 3.6
        Next
        Dim screen As Form54 = dravevia.My.MyProject.Forms.Form54
        screen.Show()
        Dim rows = Function() Enumerable.Range(0, screen.DataGridView1.RowCount).Select(Function(r) CStr(screen.DataGridView1.Rows(r).Cells(2).Value) & " " & CStr(screen.DataGridView1.Rows(r).Cells(3).Value))
        Assert.Equal({"34  3.42", "59  5.92", "129  12.95"}, rows())
        screen.TextBox1.Text = "3" : screen.TextBox2.Text = "6"
        DraveviaTests.Press(screen.Button3)
        Assert.Equal({"34  3.42", "59  5.92"}, rows())
        Assert.Equal("2", screen.Label15.Text)
        DraveviaTests.Press(screen.Button1)
        Assert.Equal(3, screen.DataGridView1.RowCount)
        DraveviaTests.CellClick(screen.DataGridView1, 0, 0)
        screen.TextBox1.Text = "3" : screen.TextBox2.Text = "6"
        DraveviaTests.Press(screen.Button3)
        Assert.Equal({"59  5.92"}, rows())
    End Sub
End Class
