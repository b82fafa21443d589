' Lets the user pick games from one day's programme of up to 360 games and gather up to 32 of
' them, with chosen outcome columns, into a second grid. The selection is mirrored into shared
' arrays and into Form58's labels and check boxes. RefreshFiles reads a local programme list,
' downloads the line file of each Line template, and ReadLineFileByDay parses it into TochniaW2
' and the restriction tables NoTogetherTbl and NoTogether2. ShowFile then renders the day chosen
' by DayOfWeekNum into DataGridView1 and closes games whose start has passed. Clicks in either
' grid toggle marks in XYmarks, keep both grids' colors in step and sync Form58's boxes, while
' GameNumDay records which game and day fill each of the 32 slots.
Imports System.Web.Script.Serialization
Imports System.IO
Imports System.Media
Public Class Form55
    ''' <summary>
    ''' Shared by RefreshFiles and ReadLineFileByDay; Deserialize(Of Object) yields nested
    ''' dictionaries and arrays, which both readers walk by key and by index.
    ''' </summary>
    Dim serializer As New JavaScriptSerializer()
    Dim DayAndTime As String
    ''' <summary>
    ''' Scratch string reused by ShowFile for the clock time and each game's start stamp, and by
    ''' ReadLineFileByDay for the event start text.
    ''' </summary>
    Dim tmp As String
    ''' <summary>
    ''' Adds the clicked programme game to the selected list, or finds it there, then toggles the
    ''' clicked outcome column (5 to 12) in both grids and in XYmarks and copies the result to
    ''' Form58. It handles CellClick despite its name, so it fires for a click anywhere in a cell,
    ''' not only on its content.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for a click on a column header.
        If e.RowIndex < 0 Then Exit Sub
        Label4.Text = ""
        Dim SAB As Integer
        Dim r = DataGridView1.CurrentCell.RowIndex
        Dim c = DataGridView1.CurrentCell.ColumnIndex
        ' A blank cell, such as an unfilled price or result, is ignored; comparing Nothing with an
        ' empty string is True in Visual Basic, so cells never filled count as blank too.
        If DataGridView1.Rows(r).Cells(c).Value = "" Then Exit Sub

        Dim e1 As Control, L As Label, ctl As Control, CBox As checkboxC
        SAB = -1
        Dim i As Integer, ng2 As Integer, kx As Integer, ik1 As Integer
        Dim NoPossibleWhileDeleted As Integer, NoGame As Integer
        ng2 = 0 : kx = 0 : i = 0

        ' Walks the selected list from the top until the first row whose date cell is blank, so
        ' filled rows are assumed packed from row 0, which Button10 keeps by shifting rows up. ng2
        ' ends as the number of filled rows, which is also the index of the next free row, and SAB
        ' as the row already holding the same game number and day, or -1.
        For m = 0 To 31
            If DataGridView2.Rows(m).Cells(0).Value <> "" Then
                kx = kx + 1
                ' kx reaches 32 only when all 32 rows are filled; the click is then dropped, even
                ' for a game already in the list.
                If kx = 32 Then Exit Sub
                If (DataGridView2.Rows(m).Cells(2).Value = DataGridView1.Rows(r).Cells(2).Value And DataGridView2.Rows(m).Cells(15).Value = DataGridView1.Rows(r).Cells(15).Value) Then
                    SAB = m
                End If
                ng2 = ng2 + 1
            Else
                Exit For
            End If
        Next
        ' The restriction and closure checks run only while InterNet lies strictly between 0 and
        ' InterNetMax.
        If InterNet > 0 And InterNet < InterNetMax Then
            For m = 0 To 31
                ' For each selected game of the same day with a different number, the clicked
                ' game's range in NoTogether2 is scanned for that game's number. Example: clicked
                ' game 12 of day 3 with NoTogetherTbl(2, 12, 0) = 5, NoTogetherTbl(2, 12, 1) = 6,
                ' NoTogether2(5) = 7 and NoTogether2(6) = 9; if game 9 of day 3 is already
                ' selected, the click is refused.
                If (DataGridView2.Rows(m).Cells(15).Value = DataGridView1.Rows(r).Cells(15).Value And
                    DataGridView2.Rows(m).Cells(2).Value <> DataGridView1.Rows(r).Cells(2).Value) Then

                    ' Start and end pointers of the clicked game's list as ReadLineFileByDay
                    ' filled them; a game with no list keeps the range 0 to 0.
                    ik1 = NoTogetherTbl((DataGridView1.Rows(r).Cells(15).Value) - 1, Val(DataGridView1.Rows(r).Cells(2).Value), 0)
                    NoPossibleWhileDeleted = NoTogetherTbl((DataGridView1.Rows(r).Cells(15).Value) - 1, Val(DataGridView1.Rows(r).Cells(2).Value), 1)
                    PointerNoTogether2 = ik1
                    While PointerNoTogether2 <= NoPossibleWhileDeleted
                        If Val(DataGridView2.Rows(m).Cells(2).Value) = NoTogether2(PointerNoTogether2) Then
                            ' Slot 0 is never written, since ReadLineFileByDay pre-increments the
                            ' pointer from 0, and the ReDim leaves it 0, so this test keeps the
                            ' empty 0-to-0 range from matching anything.
                            If NoTogether2(PointerNoTogether2) > 0 Then
                                Label4.Text = DataGridView2.Rows(m).Cells(2).Value + " צירוף חסום עם משחק "
                                ' Shows the game number with a message, plays audio message 219
                                ' through Form1 and lets the label repaint before leaving, so
                                ' nothing is added or toggled.
                                Form1.AudioMessage(219)
                                Application.DoEvents()
                                Exit Sub
                            End If
                        End If
                        PointerNoTogether2 = PointerNoTogether2 + 1
                    End While
                End If
            Next
            ' Field 16 equal to "100" marks a closed game; ShowFile sets it for past starts and
            ' for unused slots. Such a game is neither added nor toggled, and audio message 216
            ' plays.
            If TochniaW2(Val(DataGridView1.Rows(r).Cells(15).Value) - 1, Val(DataGridView1.Rows(r).Cells(2).Value), 16) = "100" Then
                Label4.Text = "משחק סגור כעת"
                Form1.AudioMessage(216)
                Application.DoEvents()
                Exit Sub
            End If
        End If
        ' Only columns 5 to 12 are outcome columns. A click toggles the cell between Lime and its
        ' row's alternating background, SkyBlue for an odd row index and White for an even one,
        ' the convention used throughout this form.
        If (c >= 5 And c <= 12) Then
            ' Deselecting keeps the selection highlight from hiding the new back color.
            DataGridView1.Rows(r).Cells(c).Selected = False
            If DataGridView1.Rows(r).Cells(c).Style.BackColor = Color.Lime Then
                If (r Mod 2) <> 0 Then DataGridView1.Rows(r).Cells(c).Style.BackColor = Color.SkyBlue Else DataGridView1.Rows(r).Cells(c).Style.BackColor = Color.White
            Else
                DataGridView1.Rows(r).Cells(c).Style.BackColor = Color.Lime
            End If
        End If

        ' A game not yet listed is copied, all 16 cells, into the first free row and counted; a
        ' listed game reuses its own row, so the toggle below lands on it.
        If SAB = -1 Then

            If (ng2 Mod 2) <> 0 Then DataGridView2.Rows(ng2).DefaultCellStyle.BackColor = Color.SkyBlue Else DataGridView2.Rows(ng2).DefaultCellStyle.BackColor = Color.White
            For p = 0 To 15
                DataGridView2.Rows(ng2).Cells(p).Value = DataGridView1.Rows(r).Cells(p).Value
            Next p
            kx = kx + 1
        Else
            ng2 = SAB
        End If

        ' The selected-list cell takes the new color of the programme cell just toggled, or the
        ' list row's own alternating background when unmarked.
        If (c >= 5 And c <= 12) Then
            If DataGridView1.Rows(r).Cells(c).Style.BackColor = Color.Lime Then
                DataGridView2.Rows(ng2).Cells(c).Style.BackColor = Color.Lime
            Else
                If (ng2 Mod 2) <> 0 Then DataGridView2.Rows(ng2).Cells(c).Style.BackColor = Color.SkyBlue Else DataGridView2.Rows(ng2).Cells(c).Style.BackColor = Color.White
            End If
        End If


        ' Str puts a leading space before the count, and both labels show it as is.
        Form58.Label246.Text = Str(kx)
        Label6.Text = Str(kx)
        ' GameNumDay is 1-based: selected row ng2 is slot ng2 + 1, holding the game number in
        ' index 0 and the day in index 1. Form55_Load rebuilds DataGridView2 from these slots.
        GameNumDay(ng2 + 1, 0) = DataGridView2.Rows(ng2).Cells(2).Value
        GameNumDay(ng2 + 1, 1) = DataGridView2.Rows(ng2).Cells(15).Value

        Dim h As Integer, kx2 As Integer
        i = 0 : h = 0
        ' Form58's Labels are counted in the order Form58.Controls returns them; those numbered
        ' WlabelBeforeGame1 + 1 through WlabelBeforeGame1 + 32 serve the 32 slots, and the (ng2 +
        ' 1)th of them gets the game number without Str's leading space, a space and cell 14.
        For Each e1 In Form58.Controls
            If e1.GetType Is GetType(Label) Then
                L = CType(e1, Label)
                h = h + 1
                If h - WlabelBeforeGame1 >= 1 And h - WlabelBeforeGame1 <= 32 Then
                    i = i + 1
                    If i = ng2 + 1 Then
                        L.Text = Mid(Str(GameNumDay(ng2 + 1, 0)), 2) + " " + DataGridView2.Rows(ng2).Cells(14).Value
                        Exit For
                    End If
                End If
            End If
        Next

        r = ng2
        ' Selected row ng2 maps to XYmarks column ng2 + 2, so row 0 uses column 2; Form55_Load
        ' reads XYmarks(lt, ik + 1) for slot ik, which is the same column.
        NoGame = ng2 + 2
        ' Outcome column c maps to mark row 13 - c: column 5 gives 8 and column 12 gives 1, while
        ' any other column falls outside 1 to 8 and toggles nothing. The toggle flips the stored
        ' mark, nonzero to 0 and 0 to -1, independently of the grid color.
        ik1 = 13 - c
        If ik1 >= 1 And ik1 <= 8 Then
            If XYmarks(ik1, NoGame) <> 0 Then
                XYmarks(ik1, NoGame) = 0
            Else
                XYmarks(ik1, NoGame) = -1
            End If
        End If

        ' Also sets the day mark in row 18 minus the day number, so day 1 sets row 17 and day 7
        ' sets row 11.
        XYmarks(18 - GameNumDay(ng2 + 1, 1), NoGame) = -1

        ' Maps Form58's checkboxC controls, in enumeration order, to XYmarks(h, i). Game row 1
        ' numbers 40 boxes as 1 to 40; for rows 2 to 33 the counter jumps from 9 to 11 and from 18
        ' to 38, so each of those rows numbers 18 boxes as 1 to 8, 11 to 17 and 38 to 40. Passing
        ' 40 starts the next row at 1. Only boxes 1 to 17 of the clicked game's row are set from
        ' the marks.
        i = 1 : h = 0 : kx2 = 40
        For Each ctl In Form58.Controls
            If ctl.GetType Is GetType(checkboxC) Then
                h = h + 1
                If (i >= 2 And i <= 33) Then
                    If h = 9 Then
                        h = 11
                    Else
                        If h = 18 Then h = 38
                    End If
                End If
                If h > kx2 Then
                    i = i + 1
                    h = 1
                End If
                CBox = CType(ctl, CheckBox)
                If (i = NoGame And h >= 1 And h <= 17) Then
                    If XYmarks(h, i) = -1 Then CBox.Checked = True Else CBox.Checked = False
                End If
            End If
        Next
        ' GameNo tells Form58.MarkerGame which game row to mark, using the same ng2 + 2 numbering
        ' as XYmarks.
        GameNo = ng2 + 2
        Form58.MarkerGame()
        ' The first change made while Form58's Button2 is hidden shows it again and resets
        ' Form58's labels 113 to 116 and Form1's display; FirstTime and send are zeroed only while
        ' Form1's Button10 is visible.
        If Form58.Button2.Visible = False Then
            Form58.Button2.Visible = True
            If Form1.Button10.Visible = True Then
                FirstTime = 0 : send = 0
            End If
            Form58.Label113.Text = "" : Form58.Label114.Text = "" : Form58.Label115.Text = "" : Form58.Label116.Text = ""
            Form1.clear()
            Form1.Label29.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Toggles an outcome mark of a game already in the selected list. XYmarks, the matching Form58
    ''' check box and the cell color change together, and the programme grid follows when that game
    ''' belongs to the day on show.
    ''' </summary>
    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim r = DataGridView2.CurrentCell.RowIndex
        Dim c = DataGridView2.CurrentCell.ColumnIndex

        If (c >= 5 And c <= 12) Then
            DataGridView2.Rows(r).Cells(c).Selected = False
            ' Same reset of Form58 and Form1 as after a click in the programme grid.
            If Form58.Button2.Visible = False Then
                Form58.Button2.Visible = True
                If Form1.Button10.Visible = True Then
                    FirstTime = 0 : send = 0
                End If
                Form58.Label113.Text = "" : Form58.Label114.Text = "" : Form58.Label115.Text = "" : Form58.Label116.Text = ""
                Form1.clear()
                Form1.Label29.Visible = False
            End If

            ' Row r is XYmarks column r + 2 and column c is mark row 13 - c, as in the programme
            ' grid handler; the box walk below uses the same numbering to reach the matching check
            ' box.
            Dim NoGame = r + 2
            Dim ik1 = 13 - c
            Dim h As Integer = 1, kx3 As Integer = 0, kx2 As Integer = 40

            For Each ctl As Control In Form58.Controls
                If ctl.GetType Is GetType(checkboxC) Then
                    kx3 = kx3 + 1
                    If (h >= 2 And h <= 33) Then
                        If kx3 = 9 Then
                            kx3 = 11
                        Else
                            If kx3 = 18 Then kx3 = 38
                        End If
                    End If
                    If kx3 > kx2 Then
                        h = h + 1
                        kx3 = 1
                    End If
                    Dim CBox As checkboxC = CType(ctl, CheckBox)
                    ' The mark changes only when the matching box is found, so the stored mark,
                    ' the box and the cell color move together.
                    If (h = NoGame And kx3 = ik1) Then
                        If XYmarks(kx3, h) <> 0 Then
                            XYmarks(kx3, h) = 0
                            CBox.Checked = False
                            If (r Mod 2) <> 0 Then DataGridView2.Rows(r).Cells(c).Style.BackColor = Color.SkyBlue Else DataGridView2.Rows(r).Cells(c).Style.BackColor = Color.White
                        Else
                            XYmarks(kx3, h) = -1
                            CBox.Checked = True
                            DataGridView2.Rows(r).Cells(c).Style.BackColor = Color.Lime
                        End If
                    End If
                End If
            Next
            ' Cell 2 holds the game number and programme row number - 1 shows that game, so that
            ' programme cell is set to match when the shown day equals this row's day.
            If DayOfWeekNum = DataGridView2.Rows(r).Cells(15).Value Then
                Dim a7 As Integer = DataGridView2.Rows(r).Cells(2).Value
                If DataGridView2.Rows(r).Cells(c).Style.BackColor = Color.Lime Then
                    DataGridView1.Rows(a7 - 1).Cells(c).Style.BackColor = Color.Lime
                Else
                    If (a7 - 1) Mod 2 <> 0 Then DataGridView1.Rows(a7 - 1).Cells(c).Style.BackColor = Color.SkyBlue Else DataGridView1.Rows(a7 - 1).Cells(c).Style.BackColor = Color.White
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds both grids with the same 16 columns: DataGridView1 with 360 rows for one day's
    ''' programme and DataGridView2 with 32 rows for the selected list. It then shows the current
    ''' day if its file was read and refills the selected list from GameNumDay, TochniaW2 and
    ''' XYmarks, so selections kept in those arrays reappear each time the form loads.
    ''' </summary>
    Private Sub Form55_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer, lt As Integer, ik As Integer
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Label3.Text = TimeWinnerData
        Label4.Text = "בחר תוכנייה רצויה ובחר משחקים לשיטה"
        Label6.Text = ""
        ' ButtonColors runs before any file is shown, so the day buttons reflect ExistFile as left
        ' by the last refresh.
        ButtonColors()
        Dim kx = 360
        DataGridView1.RowCount = kx
        DataGridView1.ColumnCount = 16
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "תאריך"
        DataGridView1.Columns(1).Name = "שעה"
        DataGridView1.Columns(2).Name = "מס'"
        DataGridView1.Columns(3).Name = "תיאור"
        DataGridView1.Columns(4).Name = "משחק"
        DataGridView1.Columns(5).Name = "1"
        DataGridView1.Columns(6).Name = "X"
        DataGridView1.Columns(7).Name = "2"
        DataGridView1.Columns(8).Name = "הע'"
        DataGridView1.Columns(9).Name = "עד'"
        DataGridView1.Columns(10).Name = "1"
        DataGridView1.Columns(11).Name = "X-ב'"
        DataGridView1.Columns(12).Name = "2-ג'"
        DataGridView1.Columns(13).Name = "תוצאה"
        DataGridView1.Columns(14).Name = "הערות"
        DataGridView1.Columns(15).Name = "יום"
        DataGridView1.Columns(0).Width = 50
        DataGridView1.Columns(1).Width = 35
        DataGridView1.Columns(2).Width = 28
        DataGridView1.Columns(3).Width = 150
        DataGridView1.Columns(4).Width = 305
        DataGridView1.Columns(5).Width = 35
        DataGridView1.Columns(6).Width = 35
        DataGridView1.Columns(7).Width = 35
        DataGridView1.Columns(8).Width = 25
        DataGridView1.Columns(9).Width = 25
        DataGridView1.Columns(10).Width = 25
        DataGridView1.Columns(11).Width = 30
        DataGridView1.Columns(12).Width = 28
        DataGridView1.Columns(13).Width = 53
        DataGridView1.Columns(14).Width = 72
        DataGridView1.Columns(15).Width = 26
        For i = 0 To 359
            DataGridView1.Rows(i).Height = 17
        Next
        ' Sorting is turned off because row position carries meaning: programme row n - 1 holds
        ' game n, and selected-list row r pairs with XYmarks column r + 2.
        For i = 0 To 15
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        kx = 32
        DataGridView2.RowCount = kx
        DataGridView2.ColumnCount = 16
        DataGridView2.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView2.Columns(0).Name = "תאריך"
        DataGridView2.Columns(1).Name = "שעה"
        DataGridView2.Columns(2).Name = "מס'"
        DataGridView2.Columns(3).Name = "תיאור"
        DataGridView2.Columns(4).Name = "משחק"
        DataGridView2.Columns(5).Name = "1"
        DataGridView2.Columns(6).Name = "X"
        DataGridView2.Columns(7).Name = "2"
        DataGridView2.Columns(8).Name = "הע'"
        DataGridView2.Columns(9).Name = "עד'"
        DataGridView2.Columns(10).Name = "1"
        DataGridView2.Columns(11).Name = "X-ב"
        DataGridView2.Columns(12).Name = "2-ג'"
        DataGridView2.Columns(13).Name = "תוצאה"
        DataGridView2.Columns(14).Name = "הערות"
        DataGridView2.Columns(15).Name = "יום"
        DataGridView2.Columns(0).Width = 50
        DataGridView2.Columns(1).Width = 35
        DataGridView2.Columns(2).Width = 28
        DataGridView2.Columns(3).Width = 150
        DataGridView2.Columns(4).Width = 305
        DataGridView2.Columns(5).Width = 35
        DataGridView2.Columns(6).Width = 35
        DataGridView2.Columns(7).Width = 35
        DataGridView2.Columns(8).Width = 25
        DataGridView2.Columns(9).Width = 25
        DataGridView2.Columns(10).Width = 25
        DataGridView2.Columns(11).Width = 30
        DataGridView2.Columns(12).Width = 28
        DataGridView2.Columns(13).Width = 53
        DataGridView2.Columns(14).Width = 72
        DataGridView2.Columns(15).Width = 26
        For i = 0 To 31
            DataGridView2.Rows(i).Height = 17
        Next
        For i = 0 To 15
            DataGridView2.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
        Next

        ' The day shown on opening is whatever DayOfWeekNum last held; when that day's file wasn't
        ' read, nothing is rendered and the 360 rows stay blank.
        If ExistFile(DayOfWeekNum) Then
            ShowFile()
        End If
        ' sab counts the restored games for Label6.
        Dim sab As Integer = 0
        With Me.DataGridView2
            ' ReadOnly stops cell editing, while clicks still reach the CellClick handler.
            .ReadOnly = True
            .MultiSelect = False
            .Rows(0).Cells(0).Selected = False

            For ik = 1 To 32
                If (ik Mod 2) = 0 Then
                    DataGridView2.Rows(ik - 1).DefaultCellStyle.BackColor = Color.SkyBlue
                Else
                    DataGridView2.Rows(ik - 1).DefaultCellStyle.BackColor = Color.White
                End If

                ' A slot is restored only when both its game number and its day are positive, so
                ' empty slots stay blank. Cells 0 to 7 and 13 to 15 come from TochniaW2 for that
                ' day and game, and cells 8 to 12 hold "+".
                If (GameNumDay(ik, 0) > 0 And GameNumDay(ik, 1) > 0) Then
                    sab = sab + 1
                    .Rows(ik - 1).Cells(0).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 0)
                    .Rows(ik - 1).Cells(1).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 1)
                    .Rows(ik - 1).Cells(2).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 2)
                    .Rows(ik - 1).Cells(3).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 3)
                    .Rows(ik - 1).Cells(4).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 4)
                    ' A closed game, field 16 equal to "100", gets a Silver description cell.
                    If TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 16) = "100" Then
                        .Rows(ik - 1).Cells(4).Style.BackColor = Color.Silver
                    Else
                        If (ik - 1) Mod 2 <> 0 Then
                            .Rows(ik - 1).Cells(4).Style.BackColor = Color.SkyBlue
                        Else
                            .Rows(ik - 1).Cells(4).Style.BackColor = Color.White
                        End If
                    End If
                    .Rows(ik - 1).Cells(5).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 5)
                    .Rows(ik - 1).Cells(6).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 6)
                    .Rows(ik - 1).Cells(7).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 7)
                    .Rows(ik - 1).Cells(8).Value = "+"
                    .Rows(ik - 1).Cells(9).Value = "+"
                    .Rows(ik - 1).Cells(10).Value = "+"
                    .Rows(ik - 1).Cells(11).Value = "+"
                    .Rows(ik - 1).Cells(12).Value = "+"
                    ' Mark row lt drives column 13 - lt, read from XYmarks column ik + 1, which
                    ' for slot ik is selected row ik - 1 plus 2.
                    For lt = 1 To 8
                        If XYmarks(lt, ik + 1) <> 0 Then
                            .Rows(ik - 1).Cells(13 - lt).Style.BackColor = Color.Lime
                        Else
                            If (ik Mod 2) = 0 Then
                                .Rows(ik - 1).Cells(13 - lt).Style.BackColor = Color.SkyBlue
                            Else
                                .Rows(ik - 1).Cells(13 - lt).Style.BackColor = Color.White
                            End If
                        End If
                    Next
                    ' Selected games of the shown day also mark their programme row, game number -
                    ' 1.
                    If DayOfWeekNum = GameNumDay(ik, 1) Then
                        For lt = 1 To 8
                            If XYmarks(lt, ik + 1) <> 0 Then
                                DataGridView1.Rows(GameNumDay(ik, 0) - 1).Cells(13 - lt).Style.BackColor = Color.Lime
                            Else
                                If (GameNumDay(ik, 0) Mod 2) = 0 Then
                                    DataGridView1.Rows(GameNumDay(ik, 0) - 1).Cells(13 - lt).Style.BackColor = Color.SkyBlue
                                Else
                                    DataGridView1.Rows(GameNumDay(ik, 0) - 1).Cells(13 - lt).Style.BackColor = Color.White
                                End If
                            End If
                        Next
                    End If
                    .Rows(ik - 1).Cells(13).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 13)
                    .Rows(ik - 1).Cells(14).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 14)
                    .Rows(ik - 1).Cells(15).Value = TochniaW2(GameNumDay(ik, 1) - 1, GameNumDay(ik, 0), 15)
                End If
            Next ik
            ' Label6 keeps the empty text set earlier when no slot was restored.
            If sab > 0 Then Label6.Text = Str(sab)
        End With
        DataGridView1.Select()
    End Sub
    ''' <summary>
    ''' Renders day DayOfWeekNum from TochniaW2 into all 360 rows of DataGridView1 and scrolls to
    ''' the earliest game still open. It first closes slots: a slot with no game number gets its
    ''' number and day and is marked "100", and a game whose start is not after the current clock is
    ''' marked "100" too.
    ''' </summary>
    Private Sub ShowFile()
        tmp = DateString
        Dim tmp7 As String
        ' DateString is MM-dd-yyyy and TimeString HH:mm:ss, so tmp7 becomes yyyy-MM-ddTHH:mm:ss;
        ' start stamps below are built in the same fixed-width form, so their string order matches
        ' time order.
        tmp7 = Mid(tmp, 7, 4) & "-" & Mid(tmp, 1, 2) & "-" & Mid(tmp, 4, 2) & "T"
        tmp = TimeString
        tmp7 = tmp7 + tmp
        Dim mn, lp, kg As Integer, gx4 As Integer
        ' mn tracks the lowest open slot and starts at 345, so it never exceeds 345 and mn + 15
        ' stays within the 360 rows.
        mn = 345
        For lp = 1 To 360

            If TochniaW2(DayOfWeekNum - 1, lp, 2) = "" Then
                TochniaW2(DayOfWeekNum - 1, lp, 2) = lp
                TochniaW2(DayOfWeekNum - 1, lp, 15) = Mid(Str(DayOfWeekNum), 2)
                TochniaW2(DayOfWeekNum - 1, lp, 16) = "100"
            Else
                ' Field 0 holds dd-MM-yy and field 1 HH:mm, as ReadLineFileByDay writes them, so a
                ' start stamp becomes 20yy-MM-ddTHH:mm:00.
                tmp = "20" & Mid(TochniaW2(DayOfWeekNum - 1, lp, 0), 7, 2) & "-" & Mid(TochniaW2(DayOfWeekNum - 1, lp, 0), 4, 2) & "-" & Mid(TochniaW2(DayOfWeekNum - 1, lp, 0), 1, 2) & "T" & TochniaW2(DayOfWeekNum - 1, lp, 1) & ":00"
                If tmp <= tmp7 Then
                    TochniaW2(DayOfWeekNum - 1, lp, 16) = "100"
                Else
                    ' Games already closed aren't candidates for the scroll target.
                    If TochniaW2(DayOfWeekNum - 1, lp, 16) <> "100" Then
                        If lp < mn Then mn = lp
                    End If
                End If
            End If
        Next lp
        ' Each row is first reset to its alternating background, outcome columns 5 to 12 included,
        ' and then filled from TochniaW2.
        For lp = 1 To 360
            If (lp - 1) Mod 2 <> 0 Then
                DataGridView1.Rows(lp - 1).DefaultCellStyle.BackColor = Color.SkyBlue
            Else
                DataGridView1.Rows(lp - 1).DefaultCellStyle.BackColor = Color.White
            End If
            kg = 1
            While kg <= 8
                If (lp - 1) Mod 2 <> 0 Then
                    DataGridView1.Rows(lp - 1).Cells(13 - kg).Style.BackColor = Color.SkyBlue
                Else
                    DataGridView1.Rows(lp - 1).Cells(13 - kg).Style.BackColor = Color.White
                End If
                kg = kg + 1
            End While
            DataGridView1.Rows(lp - 1).Cells(0).Value = TochniaW2(DayOfWeekNum - 1, lp, 0)
            DataGridView1.Rows(lp - 1).Cells(1).Value = TochniaW2(DayOfWeekNum - 1, lp, 1)
            DataGridView1.Rows(lp - 1).Cells(2).Value = TochniaW2(DayOfWeekNum - 1, lp, 2)
            DataGridView1.Rows(lp - 1).Cells(3).Value = TochniaW2(DayOfWeekNum - 1, lp, 3)
            DataGridView1.Rows(lp - 1).Cells(4).Value = TochniaW2(DayOfWeekNum - 1, lp, 4)
            ' Field 16 codes "1" to "7" give the description cell a color each, "100" gives
            ' Silver, and any other value the row's alternating background.
            If TochniaW2(DayOfWeekNum - 1, lp, 16) = "1" Then
                DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.Red
            Else
                If TochniaW2(DayOfWeekNum - 1, lp, 16) = "2" Then
                    DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.Yellow
                Else
                    If TochniaW2(DayOfWeekNum - 1, lp, 16) = "3" Then
                        DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.MediumTurquoise
                    Else
                        If TochniaW2(DayOfWeekNum - 1, lp, 16) = "4" Then
                            DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.GreenYellow
                        Else
                            If TochniaW2(DayOfWeekNum - 1, lp, 16) = "5" Then
                                DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.MediumPurple
                            Else
                                If TochniaW2(DayOfWeekNum - 1, lp, 16) = "6" Then
                                    DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.Aqua
                                Else
                                    If TochniaW2(DayOfWeekNum - 1, lp, 16) = "7" Then
                                        DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.Violet
                                    Else
                                        If TochniaW2(DayOfWeekNum - 1, lp, 16) = "100" Then
                                            DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.Silver
                                        Else
                                            If (lp - 1) Mod 2 <> 0 Then
                                                DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.SkyBlue
                                            Else
                                                DataGridView1.Rows(lp - 1).Cells(4).Style.BackColor = Color.White
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            DataGridView1.Rows(lp - 1).Cells(5).Value = TochniaW2(DayOfWeekNum - 1, lp, 5)
            DataGridView1.Rows(lp - 1).Cells(6).Value = TochniaW2(DayOfWeekNum - 1, lp, 6)
            DataGridView1.Rows(lp - 1).Cells(7).Value = TochniaW2(DayOfWeekNum - 1, lp, 7)
            DataGridView1.Rows(lp - 1).Cells(8).Value = "+"
            DataGridView1.Rows(lp - 1).Cells(9).Value = "+"
            DataGridView1.Rows(lp - 1).Cells(10).Value = "+"
            DataGridView1.Rows(lp - 1).Cells(11).Value = "+"
            DataGridView1.Rows(lp - 1).Cells(12).Value = "+"

            DataGridView1.Rows(lp - 1).Cells(13).Value = TochniaW2(DayOfWeekNum - 1, lp, 13)
            DataGridView1.Rows(lp - 1).Cells(14).Value = TochniaW2(DayOfWeekNum - 1, lp, 14)
            DataGridView1.Rows(lp - 1).Cells(15).Value = TochniaW2(DayOfWeekNum - 1, lp, 15)
            ' Marks of every selected game of this day are reapplied after each row, so a selected
            ' game's row gets its Lime cells back in the same iteration that reset it and keeps
            ' them to the end of the pass.
            For gx4 = 1 To 32
                If GameNumDay(gx4, 0) > 0 And GameNumDay(gx4, 1) = DayOfWeekNum Then
                    For kg = 1 To 8
                        If XYmarks(kg, gx4 + 1) <> 0 Then
                            DataGridView1.Rows(GameNumDay(gx4, 0) - 1).Cells(13 - kg).Style.BackColor = Color.Lime
                        Else
                            If (GameNumDay(gx4, 0) - 1) Mod 2 <> 0 Then
                                DataGridView1.Rows(GameNumDay(gx4, 0) - 1).Cells(13 - kg).Style.BackColor = Color.SkyBlue
                            Else
                                DataGridView1.Rows(GameNumDay(gx4, 0) - 1).Cells(13 - kg).Style.BackColor = Color.White
                            End If
                        End If
                    Next
                End If
            Next
        Next lp

        ' Jumping 15 rows past mn and back scrolls the grid so row mn sits near the top with the
        ' later games below it. Example: mn = 20 moves first to row index 34, then to row index
        ' 19, column 1.
        Dim lp8 As Integer = mn + 15
        DataGridView1.CurrentCell = DataGridView1.Rows(lp8 - 1).Cells(0)
        DataGridView1.CurrentCell = DataGridView1.Rows(mn - 1).Cells(1)
    End Sub
    ''' <summary>
    ''' Reads c:\turbo007\RPMProgrammList_1.json and, for each day it names, downloads the day's
    ''' line file FileToDownLaod from Folder (Form1.Read7wPrograms) to LineFileByDay and reads it.
    ''' </summary>
    Friend Sub RefreshFiles(ByVal Folder As String)
        ' The day flags and restriction tables are recreated empty and the pointer restarts at 0
        ' before reading; when the list file can't be read they stay empty.
        ReDim ExistFile(8)
        ReDim NoTogetherTbl(6, 360, 1)
        ReDim NoTogether2(10000)
        PointerNoTogether2 = 0
        Dim I As Integer, Level As Integer
        Dim arrayLevel1, arrayLevel2 As ArrayList
        Dim dict1 As New Dictionary(Of String, Object)
        Dim obj = Nothing, jsonString, Data As String
        Dim dt As DataTable
        Dim templateId, templateIndex, rpmProgrammeId As String
        Try
            Application.DoEvents()
            Data = ""
            ' The list file is read from a fixed local folder; any read failure shows a message
            ' box and ends the refresh here.
            Using reader As New System.IO.StreamReader("c:\turbo007\" + "RPMProgrammList_1.json")
                Data = reader.ReadToEnd()
            End Using
        Catch ex As Exception
            MsgBox("משיכת הקובץ נכשלה")
            Exit Sub
        End Try
        ' Only the top-level "array" entry is used: each of its elements is a dictionary, and the
        ' DataTable's columns come from the first element's keys, one Object column per key.
        obj = serializer.Deserialize(Of Object)(Data)
        jsonString = serializer.Serialize(obj)
        dict1 = New Dictionary(Of String, Object)
        arrayLevel1 = New ArrayList()
        arrayLevel2 = New ArrayList()
        dt = New DataTable
        For Each item1 As KeyValuePair(Of String, Object) In obj
            If item1.Key = "array" Then
                dt = New DataTable(item1.Key)
                For Each item2 As Dictionary(Of String, Object) In item1.Value
                    If dt.Rows.Count = 0 Then
                        For Each key As String In item2.Keys
                            dt.Columns.Add(key, GetType([Object]))
                        Next
                    End If
                    Dim dr As DataRow = dt.NewRow()
                    For Each item3 As KeyValuePair(Of String, Object) In item2
                        dr(item3.Key) = item3.Value
                        If item3.Key = "rpmProgrammeTemplates" Then
                        End If
                    Next
                    dt.Rows.Add(dr)
                Next
            End If
        Next
        ' For each programme entry, Level walks its rpmProgrammeTemplates list; indexing past the
        ' end throws and the Catch ends the Do loop, so the walk stops at the first missing
        ' template or key.
        For I = 0 To dt.Rows.Count - 1
            Level = 0
            Do
                Try
                    arrayLevel1 = New ArrayList()
                    arrayLevel1.Add(dt.Rows(I).Item("rpmProgrammeTemplates")(Level))
                    ' Str puts a leading space before a non-negative number, and Mid(..., 2)
                    ' removes it.
                    templateId = Mid(Str(arrayLevel1(0)("templateId")), 2)
                    templateIndex = Mid(Str(arrayLevel1(0)("templateIndex")), 2)
                    arrayLevel2 = New ArrayList()
                    ' Only the first rpmProgrammes element of each template is used.
                    arrayLevel2.Add(arrayLevel1(0)("rpmProgrammes")(0))
                    rpmProgrammeId = Mid(Str(arrayLevel2(0)("rpmProgrammeId")), 2)
                    If dt.Rows(I).Item("gameName") = "Line" Then
                        ' Only Line templates with index 1 to 7 are taken, and that index becomes
                        ' the day number.
                        If Val(templateIndex) > 0 And (Val(templateIndex) < 8) Then
                            ' Example: templateId 41, rpmProgrammeId 7 and templateIndex 3
                            ' download RPMWinnerLinePresentData_41_7.json and store it as
                            ' LineFile-3.json.
                            FileToDownLaod = "RPMWinnerLinePresentData_" + templateId + "_" + rpmProgrammeId + ".json"
                            LineFileByDay = "LineFile-" + templateIndex + ".json"
                            Try
                                ' DayOfWeekNum is set before reading because ReadLineFileByDay
                                ' writes into day slice DayOfWeekNum - 1 of TochniaW2 and
                                ' NoTogetherTbl. Failures of the download or the read are
                                ' swallowed, so the next template is still tried.
                                ExistFile(Val(templateIndex)) = True
                                DayOfWeekNum = Val(templateIndex)
                                ' Downloads with no user interface and a 100000 ms timeout,
                                ' overwriting any earlier copy of the day's file.
                                My.Computer.Network.DownloadFile(Folder + FileToDownLaod, "c:\turbo007\" + LineFileByDay, "", "", False, 100000, True)
                                ReadLineFileByDay()
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                    Level = Level + 1
                Catch ex As Exception
                    Exit Do
                End Try
            Loop
        Next I
    End Sub
    ''' <summary>
    ''' Parses the line file of day DayOfWeekNum: while the exportedProgrammeEntries are read, their
    ''' restriction lists fill NoTogether2 and NoTogetherTbl, and afterwards each entry's fields are
    ''' written into TochniaW2(DayOfWeekNum - 1, index, ...).
    ''' </summary>
    Private Sub ReadLineFileByDay()
        Dim dt As DataTable, obj As [Object] = Nothing, Data As String = ""
        Dim Lp6 As Integer, newrestrictedEntries As Integer, N1 As Integer, LinefileIndex As Integer
        Dim gameId As Integer, programmeTemplateId As Integer, programmeId As Integer

        Using reader As New System.IO.StreamReader("c:\turbo007\" + LineFileByDay)
            Data = reader.ReadToEnd()
        End Using
        obj = serializer.Deserialize(Of Object)(Data)
        dt = New DataTable
        For Each item1 As KeyValuePair(Of String, Object) In obj
            If item1.Key = "gameId" Then
                gameId = item1.Value
            ElseIf item1.Key = "programmeTemplateId" Then
                programmeTemplateId = item1.Value
            ElseIf item1.Key = "programmeId" Then
                programmeId = item1.Value
            ElseIf item1.Key = "exportedProgrammeEntries" Then
                dt = New DataTable(item1.Key)
                For Each item2 As Dictionary(Of String, Object) In item1.Value
                    If dt.Rows.Count = 0 Then
                        For Each key As String In item2.Keys
                            dt.Columns.Add(key, GetType([Object]))
                        Next
                    End If
                    Dim dr As DataRow = dt.NewRow()
                    For Each item3 As KeyValuePair(Of String, Object) In item2
                        dr(item3.Key) = item3.Value
                        ' LinefileIndex must already hold this entry's index when its
                        ' restrictedEntries key is reached, so the stored ranges depend on index
                        ' coming first among each entry's keys.
                        If item3.Key = "index" Then
                            LinefileIndex = item3.Value
                        End If
                        If item3.Key = "restrictedEntries" Then
                            Try
                                ' The pointer is pre-incremented, so entries start at slot 1.
                                ' Example: with the pointer at 4 and a list of two games, they
                                ' land in slots 5 and 6, and the table stores 5 and 6. An empty list
                                ' stores nothing, so its game keeps the range 0 to 0.
                                newrestrictedEntries = 0
                                For Each o1 As Integer In item3.Value
                                    PointerNoTogether2 = PointerNoTogether2 + 1
                                    If newrestrictedEntries = 0 Then NoTogetherTbl(DayOfWeekNum - 1, LinefileIndex, 0) = PointerNoTogether2
                                    NoTogether2(PointerNoTogether2) = o1
                                    newrestrictedEntries = 1
                                Next
                                If newrestrictedEntries = 1 Then NoTogetherTbl(DayOfWeekNum - 1, LinefileIndex, 1) = PointerNoTogether2
                            Catch ex As Exception
                            End Try
                        End If
                    Next
                    dt.Rows.Add(dr)
                Next
            End If
        Next
        ' Each entry's own index is its game number and its row in TochniaW2, so entries may
        ' arrive in any order.
        For Lp6 = 0 To dt.Rows.Count - 1
            LinefileIndex = Val(dt.Rows(Lp6).Item("index"))
            tmp = dt.Rows(Lp6).Item("eventStartDateTime")
            ' eventStartDateTime is read as yyyy-MM-ddTHH:mm..., so characters 9-10, 6-7 and 3-4
            ' give dd-MM-yy, and characters 12 to 16 give HH:mm.
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 0) = Mid(tmp, 9, 2) + "-" + Mid(tmp, 6, 2) + "-" + Mid(tmp, 3, 2)
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 1) = Mid(tmp, 12, 5)
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 2) = LinefileIndex
            ' Field 3 takes the description of the third eventPaths element.
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 3) = dt.Rows(Lp6).Item("eventPaths")(2)("eventPathDescription")
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 4) = dt.Rows(Lp6).Item("eventDescription")
            ' The price and result fields are cleared first, so outcomes missing from the file
            ' leave them blank.
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 5) = ""
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 6) = ""
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 7) = ""
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 13) = ""
            ' Up to three outcomes are checked: outcome index 1, 2 and 3 fill price fields 5, 6
            ' and 7, and a WIN result sets field 13 to "1", "X" or "2". Errors are caught per
            ' outcome, so one missing outcome doesn't stop the others.
            For N1 = 0 To 2
                Try
                    If dt.Rows(Lp6).Item("market")("outcomes")(N1)("index") = 1 Then
                        TochniaW2(DayOfWeekNum - 1, LinefileIndex, 5) =
                        dt.Rows(Lp6).Item("market")("outcomes")(N1)("price")("formattedPrice")
                        If dt.Rows(Lp6).Item("market")("outcomes")(N1)("result") = "WIN" Then
                            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 13) = "1"
                        End If
                    Else
                        If dt.Rows(Lp6).Item("market")("outcomes")(N1)("index") = 2 Then
                            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 6) =
                            dt.Rows(Lp6).Item("market")("outcomes")(N1)("price")("formattedPrice")
                            If dt.Rows(Lp6).Item("market")("outcomes")(N1)("result") = "WIN" Then
                                TochniaW2(DayOfWeekNum - 1, LinefileIndex, 13) = "X"
                            End If
                        Else
                            If dt.Rows(Lp6).Item("market")("outcomes")(N1)("index") = 3 Then
                                TochniaW2(DayOfWeekNum - 1, LinefileIndex, 7) = dt.Rows(Lp6).Item("market")("outcomes")(N1)("price")("formattedPrice")
                                If dt.Rows(Lp6).Item("market")("outcomes")(N1)("result") = "WIN" Then
                                    TochniaW2(DayOfWeekNum - 1, LinefileIndex, 13) = "2"
                                End If
                            End If
                        End If
                    End If
                Catch ex As Exception
                End Try
            Next N1
            ' Field 9 becomes "S", "D", "SD" or empty from the single and double bet flags, and is
            ' replaced by a fixed text whenever marketStatus isn't OPEN.
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 9) = ""
            If dt.Rows(Lp6).Item("market")("allowSingleBets") = True Then
                TochniaW2(DayOfWeekNum - 1, LinefileIndex, 9) = "S"
            End If
            If dt.Rows(Lp6).Item("market")("allowDoubleBets") = True Then
                TochniaW2(DayOfWeekNum - 1, LinefileIndex, 9) = TochniaW2(DayOfWeekNum - 1, LinefileIndex, 9) + "D"
            End If
            If dt.Rows(Lp6).Item("market")("marketStatus") <> "OPEN" Then
                TochniaW2(DayOfWeekNum - 1, LinefileIndex, 9) = "סגור"
            End If
            ' Fields 14 and 15 hold the day number as text, without the leading space Str adds:
            ' 14 follows the game number on Form58's game labels and Form59, 15 is the day column
            ' that a click in the grid takes the day from.
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 14) = Mid(Str(DayOfWeekNum), 2)
            TochniaW2(DayOfWeekNum - 1, LinefileIndex, 15) = Mid(Str(DayOfWeekNum), 2)
        Next Lp6
    End Sub
    ''' <summary>
    ''' Colors the eight day buttons: all return to the visual style color first, so days no longer
    ''' flagged lose their color, then days with a read file turn LightSalmon and the shown day, if
    ''' its file exists, turns LightGreen. Each green branch exits, so at most one button turns
    ''' green.
    ''' </summary>
    Private Sub ButtonColors()
        Button1.UseVisualStyleBackColor = True
        Button2.UseVisualStyleBackColor = True
        Button3.UseVisualStyleBackColor = True
        Button4.UseVisualStyleBackColor = True
        Button5.UseVisualStyleBackColor = True
        Button6.UseVisualStyleBackColor = True
        Button7.UseVisualStyleBackColor = True
        Button8.UseVisualStyleBackColor = True
        If ExistFile(1) Then Button1.BackColor = Color.LightSalmon
        If ExistFile(2) Then Button2.BackColor = Color.LightSalmon
        If ExistFile(3) Then Button3.BackColor = Color.LightSalmon
        If ExistFile(4) Then Button4.BackColor = Color.LightSalmon
        If ExistFile(5) Then Button5.BackColor = Color.LightSalmon
        If ExistFile(6) Then Button6.BackColor = Color.LightSalmon
        If ExistFile(7) Then Button7.BackColor = Color.LightSalmon
        If ExistFile(8) Then Button8.BackColor = Color.LightSalmon
        If (DayOfWeekNum = 1) And ExistFile(1) Then
            Button1.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 2) And ExistFile(2) Then
            Button2.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 3) And ExistFile(3) Then
            Button3.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 4) And ExistFile(4) Then
            Button4.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 5) And ExistFile(5) Then
            Button5.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 6) And ExistFile(6) Then
            Button6.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 7) And ExistFile(7) Then
            Button7.BackColor = Color.LightGreen : Exit Sub
        End If
        If (DayOfWeekNum = 8) And ExistFile(8) Then
            Button8.BackColor = Color.LightGreen : Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Shows day 1 only if its file was read; DoEvents lets the new button colors paint before the
    ''' 360-row fill, and focus then returns to the programme grid.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If ExistFile(1) = False Then Exit Sub
        DayOfWeekNum = 1 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If ExistFile(2) = False Then Exit Sub
        DayOfWeekNum = 2 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If ExistFile(3) = False Then Exit Sub
        DayOfWeekNum = 3 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If ExistFile(4) = False Then Exit Sub
        DayOfWeekNum = 4 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If ExistFile(5) = False Then Exit Sub
        DayOfWeekNum = 5 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If ExistFile(6) = False Then Exit Sub
        DayOfWeekNum = 6 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        If ExistFile(7) = False Then Exit Sub
        DayOfWeekNum = 7 : ButtonColors()
        Application.DoEvents()
        ShowFile()
        DataGridView1.Select()
    End Sub
    ''' <summary>
    ''' Reloads all days through Form1.Read7wPrograms, stamps the load time in Label3 and shows
    ''' today's day: DayOfWeek is 0 for Sunday, so Sunday is day 1 and Saturday day 7. If anything
    ''' throws, TochniaW2 and ExistFile are recreated empty so no partly read data stays.
    ''' Form1.PaintTotoW2Buttons runs in both cases.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        DayWinnerData = 0 : TimeWinnerData = ""
        Try
            Label4.Text = "המתן"
            Form1.Label41.Visible = True
            Application.DoEvents()
            Form1.Read7wPrograms()
            Form1.Label41.Visible = False
            TimeWinnerData = TimeString
            Label3.Text = TimeWinnerData
            DayOfWeekNum = DateTime.Today.DayOfWeek + 1
            ButtonColors()
            If ExistFile(DayOfWeekNum) Then
                ShowFile()
            End If
            Label4.Text = ""
        Catch ex As Exception
            Form1.Label41.Visible = False
            Label4.Text = "בעייה במשיכת נתונים מהאינטרנט"
            ReDim TochniaW2(7, 360, 16)
            ReDim ExistFile(8)
        End Try
        Form1.PaintTotoW2Buttons()
    End Sub
    ''' <summary>
    ''' Removes the selected-list row under the current cell, but only when the current cell is in
    ''' column 0; any other column only leaves a message in Label4.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Dim r = DataGridView2.CurrentCell.RowIndex
        Dim c = DataGridView2.CurrentCell.ColumnIndex
        Label4.Text = ""
        If c > 0 Then
            Label4.Text = "סמן את המשחק למחיקה בשוליים הימניים"
            DataGridView2.Rows(r).Cells(0).Selected = True
            DataGridView2.Rows(r).Cells(0).Selected = False
            Exit Sub
        End If
        ' If the game belongs to the shown day, its programme row loses the colors of all outcome
        ' columns 5 to 12.
        If DayOfWeekNum = DataGridView2.Rows(r).Cells(15).Value Then
            Dim a7 As Integer = DataGridView2.Rows(r).Cells(2).Value
            For d As Integer = 5 To 12
                If (a7 - 1) Mod 2 <> 0 Then DataGridView1.Rows(a7 - 1).Cells(d).Style.BackColor = Color.SkyBlue Else DataGridView1.Rows(a7 - 1).Cells(d).Style.BackColor = Color.White
            Next d
        End If
        GameNo = r + 1
        Form58.MarkerGame()
        Form58.DeleteGame()
        Dim I As Integer, ik1 As Integer

        For I = GameNo - 1 To 30
            For ik1 = 0 To 15
                DataGridView2.Rows(I).Cells(ik1).Value = DataGridView2.Rows(I + 1).Cells(ik1).Value
            Next
            If (I Mod 2) <> 0 Then DataGridView2.Rows(I).Cells(4).Style.BackColor = Color.SkyBlue Else DataGridView2.Rows(I).Cells(4).Style.BackColor = Color.White
            ' Val of a blank game number is 0, so empty rows skip the TochniaW2 lookup.
            If Val(DataGridView2.Rows(I).Cells(2).Value) <> 0 Then
                If TochniaW2((DataGridView2.Rows(I).Cells(15).Value - 1), (DataGridView2.Rows(I).Cells(2).Value), 16) = "100" Then
                    DataGridView2.Rows(I).Cells(4).Style.BackColor = Color.Silver
                End If
            End If

            For ik1 = 1 To 8
                If XYmarks(ik1, I + 2) <> 0 Then
                    DataGridView2.Rows(I).Cells(13 - ik1).Style.BackColor = Color.Lime
                Else
                    If (I Mod 2) <> 0 Then
                        DataGridView2.Rows(I).Cells(13 - ik1).Style.BackColor = Color.SkyBlue
                    Else
                        DataGridView2.Rows(I).Cells(13 - ik1).Style.BackColor = Color.White
                    End If
                End If
            Next
        Next
        ' The last row is emptied; 31 Mod 2 is 1, so its outcome cells become White.
        For ik1 = 0 To 15
            DataGridView2.Rows(31).Cells(ik1).Value = ""
        Next
        For ik1 = 1 To 8
            If (31 Mod 2) = 0 Then
                DataGridView2.Rows(31).Cells(13 - ik1).Style.BackColor = Color.SkyBlue
            Else
                DataGridView2.Rows(31).Cells(13 - ik1).Style.BackColor = Color.White
            End If
        Next
        DataGridView2.Rows(r).Cells(c).Selected = False
    End Sub
    ''' <summary>
    ''' Clears the selections on Form58 through ClearForm58, removes every outcome color from the
    ''' 360 programme rows and empties the message and count labels.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Form58.ClearForm58()
        Dim I As Integer, p As Integer
        For I = 0 To 359
            For p = 5 To 12
                If I Mod 2 <> 0 Then
                    DataGridView1.Rows(I).Cells(p).Style.BackColor = Color.SkyBlue
                Else
                    DataGridView1.Rows(I).Cells(p).Style.BackColor = Color.White
                End If
            Next p
        Next I
        Label4.Text = ""
        Label6.Text = ""
        DataGridView1.Select()
    End Sub
End Class
