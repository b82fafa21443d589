' Reads the marks in the shared XYmarks grid to count single and paired game rows, derives the
' size range to test, and asks FirstRecNew how many combinations each (Sign, Gase, get1) triple
' yields. Non-zero results are priced, sorted from the highest price down and shown in
' DataGridView1; Form49_Load and Button1_Click run the same build. Clicking a row writes its Gase,
' get1 and total size back onto Form9's checkboxC controls, refreshes Form9, starts Tmr1 and pumps
' messages for about three seconds with Busy set before closing. The class-level counters and loop
' variables are shared by all handlers, so each handler reassigns them before use.
Option Explicit On
Imports System.ComponentModel

Public Class Form49
    ''' <summary>
    ''' Row count with three uses: first the number of non-zero FirstRecNew results, then the write
    ''' index while filling and sorting, and finally the number of grid rows.
    ''' </summary>
    Dim Combinations As Integer
    ''' <summary>
    ''' Shared between handlers. g counts single game rows and k counts paired ones until the sort
    ''' reuses k as a row index. x, y, Sign, Gase and get1 serve both as loop variables and as the
    ''' values read back from a clicked row.
    ''' </summary>
    Dim g As Integer, Sign As Integer, Gase As Integer, get1 As Integer, i As Integer, j As Integer, k As Integer, x As Integer, y As Integer, TmpTurim As Double, LastTurim As Integer, LastGame As Integer
    ''' <summary>
    ''' Result table ordered by price, one row per combination with seven text columns: g, k, Sign,
    ''' Gase, get1, FirstRecNew count and price. It is shrunk back to 2x2 when the form closes.
    ''' </summary>
    Dim TblToShow(1, 1) As String
    ''' <summary>
    ''' Staging table in generation order; each row's price column is set to 0 once that row is
    ''' moved into TblToShow.
    ''' </summary>
    Dim TmpTblToShow(1, 1) As String
    ''' <summary>
    ''' Runs when the form opens. Its body is the same build as Button1_Click, so a change to one
    ''' must be copied to the other.
    ''' </summary>
    Private Sub Form49_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SignFrom As Integer, SignTo As Integer, TotalPrice As Long, c As Long
        Form9.UpdateData()


        g = 0   ' Game Counter
        k = 0   ' Easy Games Counter
        ' Scans rows 2 to 12 and columns 15 to 17, pairing each column with x+4. When the bitwise
        ' And of both marks is nonzero, k goes up; otherwise a nonzero mark at x alone adds to g.
        ' For example, a row with columns 15 and 19 marked and only column 16 marked gives k=1,
        ' g=1.
        For y = 2 To 12
            For x = 15 To 17
                If (XYmarks(x, y) And XYmarks(x + 4, y)) Then
                    k = k + 1
                ElseIf XYmarks(x, y) <> 0 Then
                    g = g + 1
                End If
            Next
        Next
        ' Only the first marked cell of row 13, columns 12 to 18, counts. Those columns map to
        ' bases 5, 6, 11, 10, 9, 8 and 7, and k is subtracted, so Sign is the size left after the
        ' paired games. For example, column 16 with k=2 gives Sign=7.
        If XYmarks(12, 13) Then
            SignFrom = 5 - k
            SignTo = 5 - k
        ElseIf XYmarks(13, 13) Then
            SignFrom = 6 - k
            SignTo = 6 - k
        ElseIf XYmarks(14, 13) Then
            SignFrom = 11 - k
            SignTo = 11 - k
        ElseIf XYmarks(15, 13) Then
            SignFrom = 10 - k
            SignTo = 10 - k
        ElseIf XYmarks(16, 13) Then
            SignFrom = 9 - k
            SignTo = 9 - k
        ElseIf XYmarks(17, 13) Then
            SignFrom = 8 - k
            SignTo = 8 - k
        ElseIf XYmarks(18, 13) Then
            SignFrom = 7 - k
            SignTo = 7 - k
        End If

        ' Both bounds are capped at SignMax. If no row-13 cell was marked, both stay 0 and become
        ' the full SignMin..SignMax range. A base smaller than k leaves a negative value, which is
        ' not raised.
        If SignFrom > SignMax Then SignFrom = SignMax
        If SignTo > SignMax Then SignTo = SignMax
        If SignFrom = 0 Then SignFrom = SignMin
        If SignTo = 0 Then SignTo = SignMax

        ' SignFrom can still be 0 here only when SignMin is 0; the grid is then hidden and an
        ' error text is shown.
        If SignFrom = 0 Then
            Label2.Text = "חוסר התאמה בין סוג הטופס לקבועים"
            DataGridView1.Visible = False
            Exit Sub
        End If

        ' The price is kept in hundredths so TotalPriceStr can place the decimal point before the
        ' last two digits; for example, TotoPrice 3 gives 300.
        c = TotoPrice * 100



        ' The first pass only counts, to size the arrays. get1 runs from Get1Min up to Sign and
        ' Gase from get1 up to 11, so Gase >= get1 in every tried triple. FirstRecNew is called
        ' again with the same arguments below and must give the same answers there.
        Combinations = 0   ' Combinations Counter
        For Sign = SignFrom To SignTo
            For get1 = Get1Min To Sign
                For Gase = get1 To 11
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then Combinations = Combinations + 1
                Next
            Next
        Next

        If Combinations = 0 Then
            Label2.Text = "סמן בטופס משחקים לשיטות נחש/קבל"
            DataGridView1.Visible = False
            Exit Sub
        End If

        Label2.Text = "בחר מהרשימה שיטה לביצוע"
        DataGridView1.Visible = True
        ' ReDim sets the upper bound to Combinations, so one spare row exists beyond those filled;
        ' columns are 0 to 6.
        ReDim TmpTblToShow(Combinations, 6)
        ReDim TblToShow(Combinations, 6)
        Combinations = 0

        For Sign = SignFrom To SignTo
            For get1 = Get1Min To Sign
                For Gase = get1 To 11
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then
                        TmpTblToShow(Combinations, 0) = g
                        TmpTblToShow(Combinations, 1) = k
                        TmpTblToShow(Combinations, 2) = Sign
                        TmpTblToShow(Combinations, 3) = Gase
                        TmpTblToShow(Combinations, 4) = get1
                        TmpTblToShow(Combinations, 5) = FirstRecNew(g, Sign, Gase, get1, 1)
                        ' The price multiplier depends on the total size k+Sign: 5→378, 6→27, 7→1,
                        ' 8→8, 9→36, 10→120, 11→330. Any other total leaves column 6 empty, and
                        ' the sort below then drops that row. Example: c=300, FirstRecNew 12 and
                        ' total 8 give 300*12*8=28800, shown as 288.00.
                        If k + Sign = 7 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1)
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 8 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 8
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 9 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 36
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 10 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 120
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 11 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 330
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 6 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 27
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 5 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 378
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        End If
                        Combinations = Combinations + 1
                    End If
                Next
            Next
        Next
        ' Selection sort by price, highest first. Each pass finds the largest Val of column 6
        ' above 0, and the strict > keeps the earliest row on ties. That row is copied across and
        ' its price zeroed so it is not picked again. Rows whose price text is empty never pass
        ' the test and drop out. k ends at -1.
        i = Combinations
        Combinations = 0
        Do
            TmpTurim = 0
            k = -1
            For j = 0 To i - 1
                If Val(TmpTblToShow(j, 6)) > TmpTurim Then
                    TmpTurim = Val(TmpTblToShow(j, 6))
                    k = j
                End If
            Next
            ' No positive price is left, so every row that can be moved already has been.
            If k <= -1 Then Exit Do
            TblToShow(Combinations, 0) = TmpTblToShow(k, 0)
            TblToShow(Combinations, 1) = TmpTblToShow(k, 1)
            TblToShow(Combinations, 2) = TmpTblToShow(k, 2)
            TblToShow(Combinations, 3) = TmpTblToShow(k, 3)
            TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
            TblToShow(Combinations, 5) = TmpTblToShow(k, 5)
            TblToShow(Combinations, 6) = TmpTblToShow(k, 6)
            ' This stores the text "0", which Val reads as 0, so the row fails the > test from now
            ' on.
            TmpTblToShow(k, 6) = 0
            Combinations = Combinations + 1
        Loop

        ' Every generated row had an empty price, for example every total outside 5 to 11 or every
        ' price under 100 hundredths.
        If Combinations = 0 Then
            Label2.Text = "סמן בטופס משחקים לשיטות נחש/קבל"
            DataGridView1.Visible = False
            Exit Sub
        End If

        ' Row and column counts, names and widths are set in code on each build, not taken from
        ' the designer.
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 7

        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משחקים בשיטה"
        DataGridView1.Columns(1).Name = "עומדים בנוסף"
        DataGridView1.Columns(2).Name = "מספרים לצירוף"
        DataGridView1.Columns(3).Name = "נחש"
        DataGridView1.Columns(4).Name = "קבל"
        DataGridView1.Columns(5).Name = "צירופים"
        DataGridView1.Columns(6).Name = "מחיר"

        DataGridView1.Columns(0).Width = 52
        DataGridView1.Columns(1).Width = 46
        DataGridView1.Columns(2).Width = 48
        DataGridView1.Columns(3).Width = 32
        DataGridView1.Columns(4).Width = 32
        DataGridView1.Columns(5).Width = 50
        DataGridView1.Columns(6).Width = 86

        For i = 0 To Combinations - 1
            DataGridView1.Rows(i).Height = 17
        Next
        DataGridView1.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)

        For i = 0 To Combinations - 1
            ' i Mod 2 is treated as a Boolean, so odd rows are SkyBlue and even rows White.
            If i Mod 2 Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.SkyBlue
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
            End If
            ' Column 1 holds k as text and is compared to 0 numerically, so red marks the rows
            ' that include paired games.
            If TblToShow(i, 1) > 0 Then
                DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Red
            Else
                DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Black
            End If
            DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(4).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(6).Style.ForeColor = Color.Red

            DataGridView1.Rows(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView1.Rows(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView1.Rows(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView1.Rows(i).Cells(3).Value = TblToShow(i, 3)
            DataGridView1.Rows(i).Cells(4).Value = TblToShow(i, 4)
            DataGridView1.Rows(i).Cells(5).Value = TblToShow(i, 5)
            DataGridView1.Rows(i).Cells(6).Value = TblToShow(i, 6)
        Next

        DataGridView1.Select()

    End Sub
    ''' <summary>
    ''' Formats hundredths as units.hundredths text. Str puts a leading space before a non-negative
    ''' number, hence Mid from position 2 with length minus 3 for the whole part; the last two
    ''' characters are the fraction. Example: 28800 becomes " 28800" (length 6), then "288" + "." +
    ''' "00". Values of 99 or less return empty text, which the sort treats as no price.
    ''' </summary>
    Private Function TotalPriceStr(ByVal TotalPrice As Long) As String
        If TotalPrice > 99 Then
            TotalPriceStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) + "." + Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
        Else
            TotalPriceStr = ""
        End If
    End Function

    ''' <summary>
    ''' Handles CellClick. It copies the chosen row's Gase, get1 and total size onto Form9's
    ''' checkboxes, asks Form9 to recompute, then closes this form.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the column header row gives RowIndex -1.
        If e.RowIndex < 0 Then Exit Sub
        y = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Rows(y).Selected = True

        Gase = DataGridView1.Rows(y).Cells(3).Value
        get1 = DataGridView1.Rows(y).Cells(4).Value
        ' Columns 1 and 2 hold k and Sign, so Sign now holds the total k+Sign, the same value the
        ' price multiplier was chosen by.
        Sign = Val(DataGridView1.Rows(y).Cells(1).Value) + Val(DataGridView1.Rows(y).Cells(2).Value)

        ' Walks Form9.Controls and counts only checkboxC controls into a grid of 21 per row: x
        ' runs 1 to 21, and on the 22nd it wraps to 1 with y+1. The positions are valid only while
        ' the collection order matches that layout.
        y = 1
        x = 0
        For Each ctl As Control In Form9.Controls
            If ctl.GetType Is GetType(checkboxC) Then
                x = x + 1
                If x = 22 Then
                    x = 1
                    y = y + 1
                End If
                ' In row 1, positions 11 to 21 stand for values 1 to 11; a box is checked when its
                ' value equals Gase or get1, and all the others are cleared.
                If y = 1 And x >= 11 And x <= 21 Then
                    With DirectCast(ctl, checkboxC)
                        If x - 10 = Gase Or x - 10 = get1 Then
                            .Checked = 1
                        Else
                            .Checked = 0
                        End If
                    End With
                End If
                ' In row 13, positions 12 and 13 stand for totals 5 and 6 (x-7).
                If y = 13 And x >= 12 And x <= 13 Then
                    With DirectCast(ctl, checkboxC)
                        If x - 7 = Sign Then
                            .Checked = 1
                        Else
                            .Checked = 0
                        End If
                    End With
                End If
                ' Positions 14 to 18 stand for totals 11 down to 7 (25-x). This mirrors the row-13
                ' mapping read in Form49_Load, so only the cell for this total stays checked.
                If y = 13 And x >= 14 And x <= 18 Then
                    With DirectCast(ctl, checkboxC)
                        If 25 - x = Sign Then
                            .Checked = 1
                        Else
                            .Checked = 0
                        End If
                    End With
                End If
            End If
        Next
        ' Busy stays -1 for the whole wait below and goes back to 0 just before the form closes.
        Busy = -1
        Form9.Button2.Visible = False
        If Form32.Visible = True Then Form32.Close()

        Form9.Label1.Text = "המתן"

        Form1.clear()
        Form9.UpdateData()

        ' Starts Tmr1 with a 100 ms interval before the wait.
        Tmr1.Interval = 100
        Tmr1.Start()

        ' DateAndTime.Timer counts seconds since midnight and restarts at 0. A deadline taken
        ' within the last seconds of the day could exceed the day's end and never be reached, so
        ' the code first waits until past 23:59:55.
        Do While TimeOfDay > #11:59:55 PM#
            Application.DoEvents()
        Loop
        ' Waits about 3 seconds, calling DoEvents throughout so that window messages and events
        ' keep being processed.
        Dim d As Single
        d = DateAndTime.Timer + 3
        Do While DateAndTime.Timer <= d
            Application.DoEvents()
        Loop

        Busy = 0  ' Busy is finished

        Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Both tables shrink back to 2x2 before closing. The Closing handler does the same, so
        ' either path releases the result rows.
        ReDim TblToShow(1, 1)
        ReDim TmpTblToShow(1, 1)
        Me.Close()
    End Sub

    Private Sub Form49_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        ReDim TblToShow(1, 1)
        ReDim TmpTblToShow(1, 1)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the current marks, for example after Form9 has changed. The body is a
    ''' copy of Form49_Load, so both must change together.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim SignFrom As Integer, SignTo As Integer, TotalPrice As Long, c As Long
        Form9.UpdateData()


        g = 0   ' Game Counter
        k = 0   ' Easy Games Counter
        For y = 2 To 12
            For x = 15 To 17
                If (XYmarks(x, y) And XYmarks(x + 4, y)) Then
                    k = k + 1
                ElseIf XYmarks(x, y) <> 0 Then
                    g = g + 1
                End If
            Next
        Next
        If XYmarks(12, 13) Then
            SignFrom = 5 - k
            SignTo = 5 - k
        ElseIf XYmarks(13, 13) Then
            SignFrom = 6 - k
            SignTo = 6 - k
        ElseIf XYmarks(14, 13) Then
            SignFrom = 11 - k
            SignTo = 11 - k
        ElseIf XYmarks(15, 13) Then
            SignFrom = 10 - k
            SignTo = 10 - k
        ElseIf XYmarks(16, 13) Then
            SignFrom = 9 - k
            SignTo = 9 - k
        ElseIf XYmarks(17, 13) Then
            SignFrom = 8 - k
            SignTo = 8 - k
        ElseIf XYmarks(18, 13) Then
            SignFrom = 7 - k
            SignTo = 7 - k
        End If

        If SignFrom > SignMax Then SignFrom = SignMax
        If SignTo > SignMax Then SignTo = SignMax
        If SignFrom = 0 Then SignFrom = SignMin
        If SignTo = 0 Then SignTo = SignMax

        If SignFrom = 0 Then
            Label2.Text = "חוסר התאמה בין סוג הטופס לקבועים"
            DataGridView1.Visible = False
            Exit Sub
        End If

        c = TotoPrice * 100



        Combinations = 0   ' Combinations Counter
        For Sign = SignFrom To SignTo
            For get1 = Get1Min To Sign
                For Gase = get1 To 11
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then Combinations = Combinations + 1
                Next
            Next
        Next

        If Combinations = 0 Then
            Label2.Text = "סמן בטופס משחקים לשיטות נחש/קבל"
            DataGridView1.Visible = False
            Exit Sub
        End If

        Label2.Text = "בחר מהרשימה שיטה לביצוע"
        DataGridView1.Visible = True
        ReDim TmpTblToShow(Combinations, 6)
        ReDim TblToShow(Combinations, 6)
        Combinations = 0

        For Sign = SignFrom To SignTo
            For get1 = Get1Min To Sign
                For Gase = get1 To 11
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then
                        TmpTblToShow(Combinations, 0) = g
                        TmpTblToShow(Combinations, 1) = k
                        TmpTblToShow(Combinations, 2) = Sign
                        TmpTblToShow(Combinations, 3) = Gase
                        TmpTblToShow(Combinations, 4) = get1
                        TmpTblToShow(Combinations, 5) = FirstRecNew(g, Sign, Gase, get1, 1)
                        If k + Sign = 7 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1)
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 8 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 8
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 9 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 36
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 10 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 120
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 11 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 330
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 6 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 27
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        ElseIf k + Sign = 5 Then
                            TotalPrice = c * FirstRecNew(g, Sign, Gase, get1, 1) * 378
                            TmpTblToShow(Combinations, 6) = TotalPriceStr(TotalPrice)
                        End If
                        Combinations = Combinations + 1
                    End If
                Next
            Next
        Next
        ' The sort overwrites k here too, which is why column 1 had to be filled with the count in
        ' the loop above.
        i = Combinations
        Combinations = 0
        Do
            TmpTurim = 0
            k = -1
            For j = 0 To i - 1
                If Val(TmpTblToShow(j, 6)) > TmpTurim Then
                    TmpTurim = Val(TmpTblToShow(j, 6))
                    k = j
                End If
            Next
            If k <= -1 Then Exit Do
            TblToShow(Combinations, 0) = TmpTblToShow(k, 0)
            TblToShow(Combinations, 1) = TmpTblToShow(k, 1)
            TblToShow(Combinations, 2) = TmpTblToShow(k, 2)
            TblToShow(Combinations, 3) = TmpTblToShow(k, 3)
            TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
            TblToShow(Combinations, 5) = TmpTblToShow(k, 5)
            TblToShow(Combinations, 6) = TmpTblToShow(k, 6)
            TmpTblToShow(k, 6) = 0
            Combinations = Combinations + 1
        Loop

        If Combinations = 0 Then
            Label2.Text = "סמן בטופס משחקים לשיטות נחש/קבל"
            DataGridView1.Visible = False
            Exit Sub
        End If

        ' Setting RowCount on the existing grid replaces the previous list's length; every cell
        ' value and style is rewritten below.
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 7

        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משחקים בשיטה"
        DataGridView1.Columns(1).Name = "עומדים בנוסף"
        DataGridView1.Columns(2).Name = "מספרים לצירוף"
        DataGridView1.Columns(3).Name = "נחש"
        DataGridView1.Columns(4).Name = "קבל"
        DataGridView1.Columns(5).Name = "צירופים"
        DataGridView1.Columns(6).Name = "מחיר"

        DataGridView1.Columns(0).Width = 52
        DataGridView1.Columns(1).Width = 46
        DataGridView1.Columns(2).Width = 48
        DataGridView1.Columns(3).Width = 32
        DataGridView1.Columns(4).Width = 32
        DataGridView1.Columns(5).Width = 50
        DataGridView1.Columns(6).Width = 86

        For i = 0 To Combinations - 1
            DataGridView1.Rows(i).Height = 17
        Next
        DataGridView1.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)

        For i = 0 To Combinations - 1
            If i Mod 2 Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.SkyBlue
            Else
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.White
            End If
            If TblToShow(i, 1) > 0 Then
                DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Red
            Else
                DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Black
            End If
            DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(4).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(6).Style.ForeColor = Color.Red

            DataGridView1.Rows(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView1.Rows(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView1.Rows(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView1.Rows(i).Cells(3).Value = TblToShow(i, 3)
            DataGridView1.Rows(i).Cells(4).Value = TblToShow(i, 4)
            DataGridView1.Rows(i).Cells(5).Value = TblToShow(i, 5)
            DataGridView1.Rows(i).Cells(6).Value = TblToShow(i, 6)
        Next

        DataGridView1.Select()
    End Sub
End Class
