' Offers reduction tables that fit the base rows currently marked on Form7, and applies the one
' the user clicks. The load handler and Button1 read XYmarks, count base rows with three or two
' marks, and fill up to three grids. DataGridView1 is filled from tbl by number of falls,
' DataGridView2 from tblT by minimum guesses, and DataGridView3 from tblT4, which is used only
' when exactly 11 base rows are marked. Clicking a grid row checks the matching checkboxC controls
' on Form7, clears Form1, refreshes Form7, and runs Tmr1 for about three seconds while pumping
' messages before this form closes. Every handler shares the class-level counters and loop
' variables, so each one sets them before use.
Imports System.Windows.Forms.DataGridView
Imports System.ComponentModel

Public Class Form46
    ''' <summary>
    ''' Row counter reused by every section. It first counts qualifying table entries to size
    ''' TblToShow, then is reset to 0 and serves as the next row index while filling.
    ''' </summary>
    Dim Combinations As Integer
    ''' <summary>
    ''' Number of marked base rows, t + d. Tables are built only when it lies between 3 and 16.
    ''' </summary>
    Dim g As Integer
    Dim Sign As Integer
    Dim Gase As Integer
    Dim get1 As Integer
    ''' <summary>
    ''' Scratch and loop variables kept at class level, so the click handlers overwrite values left
    ''' by the load code. For instance, y first holds the clicked grid row and then the checkbox row
    ''' during the walk over Form7.
    ''' </summary>
    Dim i As Integer
    Dim j As Integer
    Dim k As Integer
    Dim l As Integer
    Dim m As Integer
    Dim x As Integer
    Dim y As Integer
    Dim TmpTurim As Integer
    Dim LastTurim As Integer
    Dim LastGame As Integer
    ''' <summary>
    ''' Count of base rows with all three of columns 20 to 22 marked and column 23 unmarked.
    ''' </summary>
    Dim t As Integer
    ''' <summary>
    ''' Count of base rows with exactly two of columns 20 to 22 marked and column 23 unmarked.
    ''' </summary>
    Dim d As Integer
    Dim f As Integer
    ''' <summary>
    ''' Product of mark counts over rows whose column 23 is marked. It starts at 1, so with no such
    ''' rows every column count is left unchanged. Example: flagged rows with 2 and 3 marks give 6.
    ''' </summary>
    Dim RavTur As Integer
    ''' <summary>
    ''' Price in hundredths of the TotoPrice or Toto17Price unit, so the last two digits become the
    ''' decimal part when formatted.
    ''' </summary>
    Dim TotalPrice As Long
    Dim TmpStr As String
    ''' <summary>
    ''' Staging array of display strings, redimensioned for each grid. ReDim takes upper bounds, so
    ''' ReDim TblToShow(n, 4) gives n + 1 rows of columns 0 to 4, one more row than is filled.
    ''' </summary>
    Dim TblToShow(1, 1) As String
    Dim TmpTblToShow(1, 1) As String
    ''' <summary>
    ''' Set to -1 when any of columns 20 to 22 of row 21 is marked, else 0. Every price computation
    ''' uses it to choose Toto17Price over TotoPrice.
    ''' </summary>
    Dim Toto17 As Integer
    Private Sub Form46_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' XYmarks is read right after this call, so it is refreshed first.
        Form7.UpdateData()
        t = 0 : d = 0 : RavTur = 1
        ' Rows 5 to 21 are scanned, and in each one k counts the marks in columns 20 to 22.
        ' Example: marks in 20 and 22 with 23 unmarked add 1 to d, but the same row with 23 marked
        ' doubles RavTur instead.
        For y = 5 To 21
            k = 0
            For x = 20 To 22
                If XYmarks(x, y) Then k = k + 1
            Next x
            If XYmarks(23, y) Then
                ' A flagged row with no marks is skipped, so it cannot zero the product.
                If k > 0 Then RavTur = RavTur * k
            Else
                ' A base row with a single mark counts as neither triple nor double and does not
                ' enter g.
                If k = 3 Then t = t + 1
                If k = 2 Then d = d + 1
            End If
        Next y
        Toto17 = 0
        For x = 20 To 22
            If XYmarks(x, 21) Then
                ' Setting x to 22 makes Next step it to 23 and end the loop at the first mark
                ' found.
                Toto17 = -1 : x = 22
            End If
        Next x
        g = d + t
        ' With fewer than 3 base rows the grids are hidden and the handler stops before any table
        ' is read.
        If g < 3 Then
            Label2.Text = "סמן טור בסיס"
            DataGridView1.Hide()
            DataGridView2.Hide()
            DataGridView3.Hide()
            Exit Sub
        End If
        ' Above 16 base rows the handler likewise stops before reading any table.
        If g > 16 Then
            Label2.Text = " סמן טור בסיס עד 16 משולשים וכפולים"
            DataGridView1.Hide()
            DataGridView2.Hide()
            DataGridView3.Hide()
            Exit Sub
        End If
        Label2.Text = "בחר מהטבלאות שיטה לביצוע"
        DataGridView1.Show()
        DataGridView2.Show()
        DataGridView3.Show()

        ' The first pass only counts which of the six entries tbl(0..5, t, d, 1) are nonzero, to
        ' size TblToShow.
        Combinations = 0
        If g > 0 Then
            For f = 0 To 5
                If tbl(f, t, d, 1) Then Combinations = Combinations + 1
            Next f
        End If
        ReDim TblToShow(Combinations, 4)
        Combinations = 0
        If g > 0 Then
            ' Entry 5 goes first, labeled "0", then entry 0, labeled "1   1:3", then entries 1 to
            ' 4. DataGridView1's click handler compares these exact label strings to decide which
            ' checkbox to set.
            If tbl(5, t, d, 1) Then
                TblToShow(Combinations, 0) = t
                TblToShow(Combinations, 1) = d
                TblToShow(Combinations, 2) = "0"
                ' The column count is the table value multiplied by RavTur, so multiplier rows
                ' scale both the count and the price.
                TblToShow(Combinations, 3) = tbl(5, t, d, 1) * RavTur
                If Toto17 Then
                    TotalPrice = Toto17Price * 100
                Else
                    TotalPrice = TotoPrice * 100
                End If
                ' Example: a TotoPrice of 5, a table value of 16 and a RavTur of 2 give 5 * 100 *
                ' 16 * 2 = 16000.
                TotalPrice = TotalPrice * tbl(5, t, d, 1) * RavTur
                TmpStr = Str(TotalPrice)
                ' Str puts a leading space before a positive number. Mid from position 2 drops it
                ' and takes all but the last two digits, and the last two digits follow a dot.
                ' Example: Str(16000) is " 16000", length 6, giving "160" & "." & "00" = "160.00".
                ' Values of 99 or less keep Str's leading space and get no dot.
                If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                TblToShow(Combinations, 4) = TmpStr
                Combinations = Combinations + 1
            End If
            If tbl(0, t, d, 1) Then
                TblToShow(Combinations, 0) = t
                TblToShow(Combinations, 1) = d
                TblToShow(Combinations, 2) = "1   1:3"
                TblToShow(Combinations, 3) = tbl(0, t, d, 1) * RavTur
                If Toto17 Then
                    TotalPrice = Toto17Price * 100
                Else
                    TotalPrice = TotoPrice * 100
                End If
                TotalPrice = TotalPrice * tbl(0, t, d, 1) * RavTur
                TmpStr = Str(TotalPrice)
                If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                TblToShow(Combinations, 4) = TmpStr
                Combinations = Combinations + 1
            End If
            For f = 1 To 4
                If tbl(f, t, d, 1) Then
                    TblToShow(Combinations, 0) = t
                    TblToShow(Combinations, 1) = d
                    ' Mid from position 2 strips Str's leading space, so the label is "1" to "4",
                    ' the exact text the click handler compares.
                    TblToShow(Combinations, 2) = Mid(Str(f), 2)
                    TblToShow(Combinations, 3) = tbl(f, t, d, 1) * RavTur
                    If Toto17 Then
                        TotalPrice = Toto17Price * 100
                    Else
                        TotalPrice = TotoPrice * 100
                    End If
                    TotalPrice = TotalPrice * tbl(f, t, d, 1) * RavTur
                    TmpStr = Str(TotalPrice)
                    If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                    TblToShow(Combinations, 4) = TmpStr
                    Combinations = Combinations + 1
                End If
            Next f
        End If
        ' The grid is filled only when some entry matched; otherwise it is left unfilled.
        If Combinations = 0 Then
        Else
            ' Rows must exist before Rows.Item(i) is used below, so RowCount is set from the final
            ' count.
            DataGridView1.RowCount = Combinations
            DataGridView1.ColumnCount = 5
            DataGridView1.Rows.Item(0).HeaderCell.Style.BackColor = Color.AliceBlue
            DataGridView1.Columns.Item(0).Name = "משולשים"
            DataGridView1.Columns.Item(1).Name = "כפולים"
            DataGridView1.Columns.Item(2).Name = "נפילות"
            DataGridView1.Columns.Item(3).Name = "טורים"
            DataGridView1.Columns.Item(4).Name = "מחיר"
            DataGridView1.Columns.Item(0).Width = 55
            DataGridView1.Columns.Item(1).Width = 40
            DataGridView1.Columns.Item(2).Width = 45
            DataGridView1.Columns.Item(3).Width = 71
            DataGridView1.Columns.Item(4).Width = 97

            For i = 0 To Combinations - 1
                DataGridView1.Rows.Item(i).Height = 17
            Next i
            DataGridView1.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
            For i = 0 To Combinations - 1
                ' i Mod 2 is nonzero on odd rows, which get the blue band; even rows keep the
                ' default background.
                If i Mod 2 Then
                    DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.SkyBlue
                End If
                DataGridView1.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
                DataGridView1.Rows.Item(i).Cells(1).Style.ForeColor = Color.Blue
                DataGridView1.Rows.Item(i).Cells(4).Style.ForeColor = Color.Red
                DataGridView1.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
                DataGridView1.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
                DataGridView1.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
                DataGridView1.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
                DataGridView1.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
            Next i
        End If

        'טבלאות רגילות
        Combinations = 0
        If g > 16 Then Exit Sub
        ' This loop only tests whether any tblT(t, d, i, 1) is nonzero. If none is, control jumps
        ' to line2 with Combinations still 0 and the handler ends.
        For i = 1 To Groups
            If tblT(t, d, i, 1) Then GoTo line1
        Next i
        GoTo line2
line1:
        For i = 1 To Groups
            If tblT(t, d, i, 1) = 0 Then
            Else
                ' Entries whose MaxErrorsT exceeds g are skipped in both the counting pass and the
                ' filling pass, so the two passes agree on the row count.
                If MaxErrorsT(i) > g Then GoTo line10
                Combinations = Combinations + 1
            End If
line10:
        Next i
line2:
        If Combinations = 0 Then Exit Sub

        ReDim TblToShow(Combinations, 5)
        Combinations = 0
        If g > 16 Then Exit Sub
        For i = 1 To Groups
            If tblT(t, d, i, 1) Then GoTo line3
        Next i
        GoTo line4
line3:
        ' Filling runs from the last group down, so rows appear in reverse order of i.
        For i = Groups To 1 Step -1

            If tblT(t, d, i, 1) = 0 Then
            Else
                If MaxErrorsT(i) > g Then GoTo line11
                TblToShow(Combinations, 0) = t
                TblToShow(Combinations, 1) = d
                ' Column 2 is g - MaxErrorsT(i), which DataGridView2's click handler reads back.
                ' Example: a g of 10 and a MaxErrorsT of 3 give 7 out of 10.
                TblToShow(Combinations, 2) = g - MaxErrorsT(i)
                TblToShow(Combinations, 3) = g
                ' Str$ keeps its leading space here, unlike the count column of the first grid.
                TblToShow(Combinations, 4) = Str$(tblT(t, d, i, 1) * RavTur)
                If Toto17 Then
                    TotalPrice = Toto17Price * 100
                Else
                    TotalPrice = TotoPrice * 100
                End If
                TotalPrice = TotalPrice * tblT(t, d, i, 1) * RavTur
                TmpStr = Str(TotalPrice)
                If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                TblToShow(Combinations, 5) = TmpStr
                Combinations = Combinations + 1
            End If
line11:
        Next i
line4:
        ' When no entry qualified the handler ends here, so the 11-row table below is not built
        ' either.
        If Combinations = 0 Then Exit Sub
        DataGridView2.RowCount = Combinations
        DataGridView2.ColumnCount = 6
        DataGridView2.Rows.Item(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView2.Columns.Item(0).Name = "משולשים"
        DataGridView2.Columns.Item(1).Name = "כפולים"
        DataGridView2.Columns.Item(2).Name = "צריך לנחש מינימום"
        DataGridView2.Columns.Item(3).Name = "מתוך"
        DataGridView2.Columns.Item(4).Name = "טורים"
        DataGridView2.Columns.Item(5).Name = "מחיר"
        DataGridView2.Columns.Item(0).Width = 55
        DataGridView2.Columns.Item(1).Width = 40
        DataGridView2.Columns.Item(2).Width = 55
        DataGridView2.Columns.Item(3).Width = 39
        DataGridView2.Columns.Item(4).Width = 70
        DataGridView2.Columns.Item(5).Width = 85

        For i = 0 To Combinations - 1
            DataGridView2.Rows.Item(i).Height = 17
        Next i
        DataGridView2.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
        For i = 0 To Combinations - 1
            If i Mod 2 Then
                DataGridView2.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.SkyBlue
            End If
            DataGridView2.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
            DataGridView2.Rows.Item(i).Cells(1).Style.ForeColor = Color.Blue
            DataGridView2.Rows.Item(i).Cells(2).Style.ForeColor = Color.Red
            DataGridView2.Rows.Item(i).Cells(3).Style.ForeColor = Color.Red
            DataGridView2.Rows.Item(i).Cells(5).Style.ForeColor = Color.Red
            DataGridView2.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView2.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView2.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView2.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
            DataGridView2.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
            DataGridView2.Rows.Item(i).Cells(5).Value = TblToShow(i, 5)
        Next i


        '   טבלת 11 משחק
        ReDim TblToShow(1, 5)
        Combinations = 0
        ' The third table applies only when exactly 11 base rows are marked.
        If g <> 11 Then Exit Sub
        For i = 1 To Groups4
            If tblT4(t, d, i, 1) Then GoTo line5
        Next i
        GoTo line6
line5:
        For i = 1 To Groups4
            If tblT4(t, d, i, 1) = 0 Then
            Else
                ' Only entries with a MaxErrorsT4 of 7 and a MinErrorsT4 of 4 qualify, which
                ' matches the fixed "4 עד 7" label and the 11 written below.
                If MaxErrorsT4(i) <> 7 Or MinErrorsT4(i) <> 4 Then GoTo line12
                TblToShow(Combinations, 0) = t
                TblToShow(Combinations, 1) = d
                TblToShow(Combinations, 2) = "4 עד 7"
                TblToShow(Combinations, 3) = 11
                ' The count comes from index 2 of tblT4, while the existence test above reads
                ' index 1.
                TblToShow(Combinations, 4) = tblT4(t, d, i, 2) * RavTur
                If Toto17 Then
                    TotalPrice = Toto17Price * 100
                Else
                    TotalPrice = TotoPrice * 100
                End If
                TotalPrice = TotalPrice * tblT4(t, d, i, 2) * RavTur
                TmpStr = Str(TotalPrice)
                If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                TblToShow(Combinations, 5) = TmpStr
                ' Combinations is set to 1 rather than incremented, so every qualifying entry
                ' writes row 0. The last one found is the one shown, and the grid has at most one
                ' row.
                Combinations = 1
            End If
line12:
        Next i
line6:
        If Combinations = 0 Then Exit Sub
        DataGridView3.RowCount = Combinations
        DataGridView3.ColumnCount = 6
        DataGridView3.Rows.Item(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView3.Columns.Item(0).Name = "משולשים"
        DataGridView3.Columns.Item(1).Name = "כפולים"
        DataGridView3.Columns.Item(2).Name = "צריך לנחש"
        DataGridView3.Columns.Item(3).Name = "מתוך"
        DataGridView3.Columns.Item(4).Name = "טורים"
        DataGridView3.Columns.Item(5).Name = "מחיר"
        DataGridView3.Columns.Item(0).Width = 55
        DataGridView3.Columns.Item(1).Width = 40
        DataGridView3.Columns.Item(2).Width = 55
        DataGridView3.Columns.Item(3).Width = 39
        DataGridView3.Columns.Item(4).Width = 70
        DataGridView3.Columns.Item(5).Width = 85

        For i = 0 To Combinations - 1
            DataGridView3.Rows.Item(i).Height = 17
        Next i
        DataGridView3.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
        For i = 0 To Combinations - 1
            If i Mod 2 Then
                DataGridView3.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.SkyBlue
            End If
            DataGridView3.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
            DataGridView3.Rows.Item(i).Cells(1).Style.ForeColor = Color.Blue
            DataGridView3.Rows.Item(i).Cells(2).Style.ForeColor = Color.Red
            DataGridView3.Rows.Item(i).Cells(3).Style.ForeColor = Color.Red
            DataGridView3.Rows.Item(i).Cells(5).Style.ForeColor = Color.Red
            DataGridView3.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView3.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView3.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView3.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
            DataGridView3.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
            DataGridView3.Rows.Item(i).Cells(5).Value = TblToShow(i, 5)
        Next i

    End Sub

    ''' <summary>
    ''' Despite its name this handles CellClick. Header clicks give a RowIndex of -1 and are
    ''' ignored.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim ctrl As System.Windows.Forms.Control

        If e.RowIndex < 0 Then Exit Sub
        y = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Rows.Item(y).Selected = True
        ' The clicked row's fall label picks one checkbox: i is its row and j its column in the
        ' checkbox grid walked below. Example: "2" selects row 1, column 20.
        If DataGridView1.Rows.Item(y).Cells(2).Value = "0" Then i = 2 : j = 22
        If DataGridView1.Rows.Item(y).Cells(2).Value = "1   1:3" Then i = 1 : j = 8
        If DataGridView1.Rows.Item(y).Cells(2).Value = "1" Then i = 1 : j = 22
        If DataGridView1.Rows.Item(y).Cells(2).Value = "2" Then i = 1 : j = 20
        If DataGridView1.Rows.Item(y).Cells(2).Value = "3" Then i = 1 : j = 18
        If DataGridView1.Rows.Item(y).Cells(2).Value = "4" Then i = 1 : j = 16
        ' The walk treats Form7's checkboxC controls, in Controls order, as rows of 26. x counts 1
        ' to 26 and wraps back to 1 as y advances, and only rows 1 to 3 are touched.
        y = 1 : x = 0
        For Each ctrl In Form7.Controls
            If ctrl.GetType Is GetType(checkboxC) Then
                x = x + 1
                If x = 27 Then x = 1 : y = y + 1
                If y < 4 Then
                    With DirectCast(ctrl, CheckBox)
                        ' The chosen box is checked. Row 3, columns 20 and 21 keep their state,
                        ' and every other box in rows 1 to 3 is cleared.
                        If (y = i) And (x = j) Then
                            .Checked = True
                        ElseIf Not (y = 3 And (x = 20 Or x = 21)) Then
                            .Checked = False
                        End If
                    End With
                End If
            End If
        Next
        ' Busy stays True through the wait below and is cleared just before the form closes.
        Busy = True
        Form7.Button2.Visible = False
        If Form32.Visible = True Then Form32.Close()
        Form1.clear()
        Form7.UpdateData()
        ' Tmr1 starts at 100 ms, and its ticks are processed during the DoEvents loops below.
        Tmr1.Interval = 100
        Tmr1.Start()
10:     If TimeOfDay > #11:59:55 PM# Then Application.DoEvents() : GoTo 10
        Dim EndTime As Single = DateAndTime.Timer + 3
20:     If DateAndTime.Timer <= EndTime Then Application.DoEvents() : GoTo 20
        Busy = False
        Me.Close()
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex < 0 Then Exit Sub

        Dim ctrl As System.Windows.Forms.Control

        y = DataGridView2.CurrentCell.RowIndex
        DataGridView2.Rows.Item(y).Selected = True
        ' Row 1, column 22 is always checked. On row 2, j and k are the clicked row's minimum and
        ' total plus 1, and the cell text is converted to a number for the addition. Example:
        ' cells "7" and "10" check columns 8 and 11 of row 2.
        l = 1 : m = 22 : i = 2 : j = DataGridView2.Rows.Item(y).Cells(2).Value + 1 : k = DataGridView2.Rows.Item(y).Cells(3).Value + 1
        y = 1 : x = 0

        For Each ctrl In Form7.Controls
            If ctrl.GetType Is GetType(checkboxC) Then
                x = x + 1
                If x = 27 Then x = 1 : y = y + 1
                If y < 4 Then
                    With DirectCast(ctrl, CheckBox)
                        ' Checks the fixed box and the two row-2 boxes. As in the first grid's
                        ' handler, row 3, columns 20 and 21 keep their state.
                        If (y = l And x = m) Or _
                           (y = i And (x = j Or x = k)) Then
                            .Checked = True
                        ElseIf Not (y = 3 And (x = 20 Or x = 21)) Then
                            .Checked = False
                        End If
                    End With
                End If
            End If
        Next
        ' The remaining steps match DataGridView1's handler, including the midnight guard before
        ' the three-second wait.
        Busy = True
        Form7.Button2.Visible = False
        If Form32.Visible = True Then Form32.Close()
        Form1.clear()
        Form7.UpdateData()
        Tmr1.Interval = 100
        Tmr1.Start()
10:     If TimeOfDay > #11:59:55 PM# Then Application.DoEvents() : GoTo 10
        Dim EndTime As Single = DateAndTime.Timer + 3
20:     If DateAndTime.Timer <= EndTime Then Application.DoEvents() : GoTo 20
        Busy = False
        Me.Close()

    End Sub

    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim ctrl As System.Windows.Forms.Control

        y = DataGridView3.CurrentCell.RowIndex
        DataGridView3.Rows.Item(y).Selected = True
        ' The single 11-row entry always means 4 to 7, so the columns are fixed by DataGridView2's
        ' value-plus-1 rule: 4 + 1 = 5 and 7 + 1 = 8. Row 1, column 22 is also checked.
        l = 1 : m = 22 : i = 2 : j = 5 : k = 8
        y = 1 : x = 0
        For Each ctrl In Form7.Controls
            If ctrl.GetType Is GetType(checkboxC) Then
                x = x + 1
                If x = 27 Then x = 1 : y = y + 1
                If y < 4 Then
                    With DirectCast(ctrl, CheckBox)
                        If (y = l And x = m) Or _
                           (y = i And (x = j Or x = k)) Then
                            .Checked = True
                        ElseIf Not (y = 3 And (x = 20 Or x = 21)) Then
                            .Checked = False
                        End If
                    End With
                End If
            End If
        Next
        ' The same refresh, timer, midnight guard and three-second wait as the other click
        ' handlers follow.
        Busy = True
        Form7.Button2.Visible = False
        If Form32.Visible = True Then Form32.Close()
        Form1.clear()
        Form7.UpdateData()
        Tmr1.Interval = 100
        Tmr1.Start()
10:     If TimeOfDay > #11:59:55 PM# Then Application.DoEvents() : GoTo 10
        Dim EndTime As Single = DateAndTime.Timer + 3
20:     If DateAndTime.Timer <= EndTime Then Application.DoEvents() : GoTo 20
        Busy = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shrinks the staging arrays before closing. Closing raises Form46_Closing, which shrinks them
    ''' again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ReDim TblToShow(1, 1)
        ReDim TmpTblToShow(1, 1)
        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Runs on every close, including the ones at the end of the click handlers, so the arrays
    ''' never stay at their last table size.
    ''' </summary>
    Private Sub Form46_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ReDim TblToShow(1, 1)
        ReDim TmpTblToShow(1, 1)
    End Sub

    ''' <summary>
    ''' Rebuilds all three grids from the current marks, repeating the load handler's computation of
    ''' t, d, RavTur, Toto17 and g.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form7.UpdateData()
        t = 0 : d = 0 : RavTur = 1
        For y = 5 To 21
            k = 0
            For x = 20 To 22
                If XYmarks(x, y) Then k = k + 1
            Next x
            If XYmarks(23, y) Then
                If k > 0 Then RavTur = RavTur * k
            Else
                If k = 3 Then t = t + 1
                If k = 2 Then d = d + 1
            End If
        Next y
        Toto17 = 0
        For x = 20 To 22
            If XYmarks(x, 21) Then
                Toto17 = -1 : x = 22
            End If
        Next x
        g = d + t
        ' All grids are hidden first and each is shown again only once it has rows, so tables from
        ' an earlier set of marks do not stay visible.
        DataGridView1.Hide()
        DataGridView2.Hide()
        DataGridView3.Hide()
        If g < 3 Then
            Label2.Text = "סמן טור בסיס"
        ElseIf g > 16 Then
            Label2.Text = " סמן טור בסיס עד 16 משולשים וכפולים"
        Else
            Label2.Text = "בחר מהטבלאות שיטה לביצוע"

            Combinations = 0
            If g > 0 Then
                For f = 0 To 5
                    If tbl(f, t, d, 1) Then Combinations = Combinations + 1
                Next f
            End If

            ReDim TblToShow(Combinations, 4)
            Combinations = 0
            If g > 0 Then
                If tbl(5, t, d, 1) Then
                    TblToShow(Combinations, 0) = t
                    TblToShow(Combinations, 1) = d
                    TblToShow(Combinations, 2) = "0"
                    TblToShow(Combinations, 3) = tbl(5, t, d, 1) * RavTur
                    If Toto17 Then
                        TotalPrice = Toto17Price * 100
                    Else
                        TotalPrice = TotoPrice * 100
                    End If
                    TotalPrice = TotalPrice * tbl(5, t, d, 1) * RavTur
                    TmpStr = Str(TotalPrice)
                    If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                    TblToShow(Combinations, 4) = TmpStr
                    Combinations = Combinations + 1
                End If
                If tbl(0, t, d, 1) Then
                    TblToShow(Combinations, 0) = t
                    TblToShow(Combinations, 1) = d
                    TblToShow(Combinations, 2) = "1   1:3"
                    TblToShow(Combinations, 3) = tbl(0, t, d, 1) * RavTur
                    If Toto17 Then
                        TotalPrice = Toto17Price * 100
                    Else
                        TotalPrice = TotoPrice * 100
                    End If
                    TotalPrice = TotalPrice * tbl(0, t, d, 1) * RavTur
                    TmpStr = Str(TotalPrice)
                    If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                    TblToShow(Combinations, 4) = TmpStr
                    Combinations = Combinations + 1
                End If
                For f = 1 To 4
                    If tbl(f, t, d, 1) Then
                        TblToShow(Combinations, 0) = t
                        TblToShow(Combinations, 1) = d
                        TblToShow(Combinations, 2) = Mid(Str(f), 2)
                        TblToShow(Combinations, 3) = tbl(f, t, d, 1) * RavTur
                        If Toto17 Then
                            TotalPrice = Toto17Price * 100
                        Else
                            TotalPrice = TotoPrice * 100
                        End If
                        TotalPrice = TotalPrice * tbl(f, t, d, 1) * RavTur
                        TmpStr = Str(TotalPrice)
                        If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                        TblToShow(Combinations, 4) = TmpStr
                        Combinations = Combinations + 1
                    End If
                Next f
            End If


            ' DataGridView1 is shown only when at least one tbl entry matched.
            If Combinations <> 0 Then
                DataGridView1.Show()
                DataGridView1.RowCount = Combinations
                DataGridView1.ColumnCount = 5
                DataGridView1.Rows.Item(0).HeaderCell.Style.BackColor = Color.AliceBlue
                DataGridView1.Columns.Item(0).Name = "משולשים"
                DataGridView1.Columns.Item(1).Name = "כפולים"
                DataGridView1.Columns.Item(2).Name = "נפילות"
                DataGridView1.Columns.Item(3).Name = "טורים"
                DataGridView1.Columns.Item(4).Name = "מחיר"
                DataGridView1.Columns.Item(0).Width = 55
                DataGridView1.Columns.Item(1).Width = 40
                DataGridView1.Columns.Item(2).Width = 45
                DataGridView1.Columns.Item(3).Width = 71
                DataGridView1.Columns.Item(4).Width = 97

                For i = 0 To Combinations - 1
                    DataGridView1.Rows.Item(i).Height = 17
                Next i
                DataGridView1.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
                For i = 0 To Combinations - 1
                    ' Unlike the load handler, every row's background is assigned on each rebuild,
                    ' not only the odd rows'.
                    If i Mod 2 Then
                        DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.SkyBlue
                    Else
                        DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.White
                    End If
                    DataGridView1.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
                    DataGridView1.Rows.Item(i).Cells(1).Style.ForeColor = Color.Blue
                    DataGridView1.Rows.Item(i).Cells(4).Style.ForeColor = Color.Red
                    DataGridView1.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
                    DataGridView1.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
                    DataGridView1.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
                    DataGridView1.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
                    DataGridView1.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
                Next i
            End If

            'טבלאות רגילות
            Combinations = 0
            If g > 16 Then GoTo 10
            For i = 1 To Groups
                If tblT(t, d, i, 1) Then GoTo line1
            Next i
            GoTo line2
line1:
            For i = 1 To Groups
                If tblT(t, d, i, 1) = 0 Then
                Else
                    If MaxErrorsT(i) > g Then GoTo line10
                    Combinations = Combinations + 1
                End If
line10:
            Next i
line2:
10:
            ' With no qualifying tblT entry the handler ends here, leaving DataGridView2 and
            ' DataGridView3 hidden.
            If Combinations = 0 Then Exit Sub
            ReDim TblToShow(Combinations, 5)
            Combinations = 0
            If g > 16 Then GoTo line4
            For i = 1 To Groups
                If tblT(t, d, i, 1) Then GoTo line3
            Next i
            GoTo line4
line3:
            ' As in the load handler, rows are filled from the last group down.
            For i = Groups To 1 Step -1
                If tblT(t, d, i, 1) = 0 Then
                Else
                    If MaxErrorsT(i) > g Then GoTo line11
                    TblToShow(Combinations, 0) = t
                    TblToShow(Combinations, 1) = d
                    TblToShow(Combinations, 2) = g - MaxErrorsT(i)
                    TblToShow(Combinations, 3) = g
                    TblToShow(Combinations, 4) = Str$(tblT(t, d, i, 1) * RavTur)
                    If Toto17 Then
                        TotalPrice = Toto17Price * 100
                    Else
                        TotalPrice = TotoPrice * 100
                    End If
                    TotalPrice = TotalPrice * tblT(t, d, i, 1) * RavTur
                    TmpStr = Str(TotalPrice)
                    If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                    TblToShow(Combinations, 5) = TmpStr
                    Combinations = Combinations + 1
                End If
line11:
            Next i
line4:
            If Combinations <> 0 Then
                DataGridView2.Show()
                DataGridView2.RowCount = Combinations
                DataGridView2.ColumnCount = 6
                DataGridView2.Rows.Item(0).HeaderCell.Style.BackColor = Color.AliceBlue
                DataGridView2.Columns.Item(0).Name = "משולשים"
                DataGridView2.Columns.Item(1).Name = "כפולים"
                DataGridView2.Columns.Item(2).Name = "צריך לנחש מינימום"
                DataGridView2.Columns.Item(3).Name = "מתוך"
                DataGridView2.Columns.Item(4).Name = "טורים"
                DataGridView2.Columns.Item(5).Name = "מחיר"
                DataGridView2.Columns.Item(0).Width = 55
                DataGridView2.Columns.Item(1).Width = 40
                DataGridView2.Columns.Item(2).Width = 55
                DataGridView2.Columns.Item(3).Width = 39
                DataGridView2.Columns.Item(4).Width = 70
                DataGridView2.Columns.Item(5).Width = 85

                For i = 0 To Combinations - 1
                    DataGridView2.Rows.Item(i).Height = 17
                Next i
                DataGridView2.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
                For i = 0 To Combinations - 1
                    If i Mod 2 Then
                        DataGridView2.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.SkyBlue
                    Else
                        DataGridView2.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.White
                    End If
                    DataGridView2.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
                    DataGridView2.Rows.Item(i).Cells(1).Style.ForeColor = Color.Blue
                    DataGridView2.Rows.Item(i).Cells(2).Style.ForeColor = Color.Red
                    DataGridView2.Rows.Item(i).Cells(3).Style.ForeColor = Color.Red
                    DataGridView2.Rows.Item(i).Cells(5).Style.ForeColor = Color.Red
                    DataGridView2.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
                    DataGridView2.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
                    DataGridView2.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
                    DataGridView2.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
                    DataGridView2.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
                    DataGridView2.Rows.Item(i).Cells(5).Value = TblToShow(i, 5)
                Next i

            End If
            '   טבלת 11 משחק
            ReDim TblToShow(1, 5)
            Combinations = 0
            ' Only 11 base rows can produce the third grid; otherwise it stays hidden from the
            ' step above.
            If g <> 11 Then Exit Sub
            For i = 1 To Groups4
                If tblT4(t, d, i, 1) Then GoTo line5
            Next i
            GoTo line6
line5:
            For i = 1 To Groups4
                If tblT4(t, d, i, 1) = 0 Then
                Else
                    If MaxErrorsT4(i) <> 7 Or MinErrorsT4(i) <> 4 Then GoTo line12
                    TblToShow(Combinations, 0) = t
                    TblToShow(Combinations, 1) = d
                    TblToShow(Combinations, 2) = "4 עד 7"
                    TblToShow(Combinations, 3) = 11
                    TblToShow(Combinations, 4) = tblT4(t, d, i, 2) * RavTur
                    If Toto17 Then
                        TotalPrice = Toto17Price * 100
                    Else
                        TotalPrice = TotoPrice * 100
                    End If
                    TotalPrice = TotalPrice * tblT4(t, d, i, 2) * RavTur
                    TmpStr = Str(TotalPrice)
                    If TotalPrice > 99 Then TmpStr = Mid(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & Mid(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
                    TblToShow(Combinations, 5) = TmpStr
                    ' Each qualifying entry overwrites row 0, so the last one found is shown.
                    Combinations = 1
                End If
line12:
            Next i
line6:
            ' DataGridView3 is shown only when an entry with 4 to 7 errors was found; otherwise
            ' the handler ends.
            If Combinations <> 0 Then
                DataGridView3.Show()
            Else
                Exit Sub
            End If
            DataGridView3.RowCount = Combinations
            DataGridView3.ColumnCount = 6
            DataGridView3.Rows.Item(0).HeaderCell.Style.BackColor = Color.AliceBlue
            DataGridView3.Columns.Item(0).Name = "משולשים"
            DataGridView3.Columns.Item(1).Name = "כפולים"
            DataGridView3.Columns.Item(2).Name = "צריך לנחש"
            DataGridView3.Columns.Item(3).Name = "מתוך"
            DataGridView3.Columns.Item(4).Name = "טורים"
            DataGridView3.Columns.Item(5).Name = "מחיר"
            DataGridView3.Columns.Item(0).Width = 55
            DataGridView3.Columns.Item(1).Width = 40
            DataGridView3.Columns.Item(2).Width = 55
            DataGridView3.Columns.Item(3).Width = 39
            DataGridView3.Columns.Item(4).Width = 70
            DataGridView3.Columns.Item(5).Width = 85

            For i = 0 To Combinations - 1
                DataGridView3.Rows.Item(i).Height = 17
            Next i
            DataGridView3.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
            For i = 0 To Combinations - 1
                If i Mod 2 Then
                    DataGridView3.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.SkyBlue
                Else
                    DataGridView3.Rows.Item(i).DefaultCellStyle.BackColor = System.Drawing.Color.White
                End If
                DataGridView3.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
                DataGridView3.Rows.Item(i).Cells(1).Style.ForeColor = Color.Blue
                DataGridView3.Rows.Item(i).Cells(2).Style.ForeColor = Color.Red
                DataGridView3.Rows.Item(i).Cells(3).Style.ForeColor = Color.Red
                DataGridView3.Rows.Item(i).Cells(5).Style.ForeColor = Color.Red
                DataGridView3.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
                DataGridView3.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
                DataGridView3.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
                DataGridView3.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
                DataGridView3.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
                DataGridView3.Rows.Item(i).Cells(5).Value = TblToShow(i, 5)
            Next i

        End If
    End Sub
End Class
