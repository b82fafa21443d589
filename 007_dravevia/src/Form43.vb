''' <summary>
''' Builds a ranked list of candidate combinations from the marks in the shared XYmarks table and
''' lets the user pick one to run on Form58. The load handler and Button1 both read XYmarks to count
''' the marked rows (g and k), probe FirstRecNew for each Gase/get1 pair, sort the hits by their
''' FirstRecNew value and fill DataGridView1. A cell click copies the chosen pair into Form58's
''' first 20 checkboxC controls and refreshes Form58. It then keeps events flowing for about three
''' seconds while Tmr1 runs, and closes. The class-level counters are shared by all handlers, and k
''' is reused as a search index during sorting.
''' </summary>
Public Class Form43
    ''' <summary>
    ''' g and k carry the row counts into the table rows, and Gase/get1 also carry the chosen pair
    ''' from a grid row to the checkbox loop.
    ''' </summary>
    Dim Combinations, g, Sign, Gase, get1, i, j, k, x, y, TmpTurim, LastTurim, LastGame As Integer
    ''' <summary>
    ''' Each row holds g, k, Gase, get1 and the FirstRecNew value in columns 0 to 4, sorted with the
    ''' largest value first.
    ''' </summary>
    Dim TblToShow(1, 1) As String
    Dim TmpTblToShow(1, 1) As String

    Private Sub Form43_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form58 is refreshed first so the XYmarks scan below sees current marks.
        Form58.UpdateData()
        g = 0 : k = 0
        For y = 2 To 33
            If (XYmarks(8, y) Or XYmarks(7, y) Or XYmarks(6, y)) Then
                ' The Else binds to the inner If, so a row with no mark in columns 1 to 3 adds to
                ' k when column 5 is set and to g otherwise.
                If XYmarks(3, y) = 0 And XYmarks(2, y) = 0 And XYmarks(1, y) = 0 Then If XYmarks(5, y) Then k += 1 Else g += 1
            End If
        Next y
        ' The limits are checked before any FirstRecNew call, so out-of-range counts are never
        ' passed to it.
        If g > 32 Or k > 9 Then Label2.Text = "עד 32 משחקים בשיטה ועד 9 עומדים" : DataGridView1.Visible = False : Exit Sub
        Combinations = 0
        ' Counting pass: the arrays are sized from this count, and the next pass repeats the same
        ' tests to fill them.
        For get1 = 1 To 10
            ' LastTurim resets for each get1, so a value is skipped only when it equals the one
            ' just taken for the same get1. For example, values 0, 5, 5, 8 for Gase 1 to 4 give
            ' two entries.
            LastTurim = 0 : For Gase = get1 To GaseMax
                Sign = get1
                If Sign + k <= 10 Then
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then
                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then Combinations += 1 : LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)
                    End If
                End If
            Next Gase
        Next get1
        If Combinations = 0 Then Label2.Text = "סמן בטופס משחקים לשיטות נחש/קבל" : DataGridView1.Visible = False : Exit Sub
        Label2.Text = "בחר מהרשימה שיטה לביצוע"
        DataGridView1.Visible = True
        ' ReDim gives indices 0 to Combinations, so one row more than needed; the spare row stays
        ' empty.
        ReDim TmpTblToShow(Combinations, 4) : ReDim TblToShow(Combinations, 4)
        Combinations = 0
        For get1 = 1 To 10
            LastTurim = 0 : For Gase = get1 To GaseMax
                Sign = get1
                If Sign + k <= 10 Then
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then
                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then
                            TmpTblToShow(Combinations, 0) = g : TmpTblToShow(Combinations, 1) = k : TmpTblToShow(Combinations, 2) = Gase : TmpTblToShow(Combinations, 3) = get1 : TmpTblToShow(Combinations, 4) = FirstRecNew(g, Sign, Gase, get1, 1) : Combinations += 1 : LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)
                        End If
                    End If
                End If
            Next Gase
        Next get1
        ' Selection sort: each pass takes the largest positive column-4 value and zeroes it at the
        ' source. Ties go to the earliest index because the test is strictly greater. For example,
        ' 12, 40, 40, 7 come out as 40 (index 1), 40 (index 2), 12, 7. Only positive values are
        ' moved, and the loop ends when none remain.
        i = Combinations : Combinations = 0
        Do While True
            ' k is overwritten here; its count is already stored in column 1 of each row.
            TmpTurim = 0 : k = -1
            For j = 0 To i - 1
                If TmpTblToShow(j, 4) > TmpTurim Then TmpTurim = TmpTblToShow(j, 4) : k = j
            Next j
            If k = -1 Then Exit Do
            TblToShow(Combinations, 0) = TmpTblToShow(k, 0) : TblToShow(Combinations, 1) = TmpTblToShow(k, 1) : TblToShow(Combinations, 2) = TmpTblToShow(k, 2) : TblToShow(Combinations, 3) = TmpTblToShow(k, 3) : TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
            ' Zeroing column 4 removes the row from later passes without shifting the array.
            TmpTblToShow(k, 4) = 0
            Combinations += 1
        Loop
        With DataGridView1
            ' RowCount is set before any row is touched, so each index below maps to a row of
            ' TblToShow.
            .RowCount = Combinations : .ColumnCount = 5 : .Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
            .Columns(0).Name = "משחקים בשיטה"
            .Columns(1).Name = "עומדים בנוסף"
            .Columns(2).Name = "נחש"
            .Columns(3).Name = "קבל"
            .Columns(4).Name = "טפסים"
            .Columns(0).Width = 48
            .Columns(1).Width = 48
            .Columns(2).Width = 30
            .Columns(3).Width = 30
            .Columns(4).Width = 51
        End With
        For i = 0 To Combinations - 1 : DataGridView1.Rows(i).Height = 17
        Next i
        DataGridView1.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
        For i = 0 To Combinations - 1
            ' Odd rows are shaded and even rows white.
            If i Mod 2 <> 0 Then DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = Color.SkyBlue Else DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = Color.White
            ' Column 1 turns red when the row has extra k rows.
            If TblToShow(i, 1) > 0 Then DataGridView1.Rows.Item(i).Cells(1).Style.ForeColor = Color.Red Else DataGridView1.Rows.Item(i).Cells(1).Style.ForeColor = Color.Black
            DataGridView1.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows.Item(i).Cells(2).Style.ForeColor = Color.Blue
            DataGridView1.Rows.Item(i).Cells(3).Style.ForeColor = Color.Blue
            DataGridView1.Rows.Item(i).Cells(4).Style.ForeColor = Color.Red
            DataGridView1.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView1.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView1.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView1.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
            DataGridView1.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
        Next i
        DataGridView1.Select()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Clicks on a header give a negative row index and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        y = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Rows(y).Selected = True
        ' The Gase and get1 cells give the two checkbox positions to mark.
        Gase = DataGridView1.Rows(y).Cells(2).Value
        get1 = DataGridView1.Rows(y).Cells(3).Value
        y = 1 : x = 0
        Dim cntrol As Control
        ' Only controls of exactly type checkboxC are counted, in Form58.Controls order. The first
        ' 20 are set: a box is checked only when its position equals Gase or get1. The loop stops
        ' at the 21st.
        For Each cntrol In Form58.Controls
            If cntrol.GetType() Is GetType(checkboxC) Then
                Dim Dif As checkboxC : x += 1
                If x >= 1 And x <= 20 Then
                    Dif = CType(cntrol, CheckBox)
                    If x = Gase Or x = get1 Then Dif.Checked = True Else Dif.Checked = False
                ElseIf x > 20 Then
                    Exit For
                End If
            End If
        Next
        ' Busy is -1 while Form58 recalculates, and it is reset to 0 just before this form closes.
        Busy = -1
        Form58.Button2.Visible = False
        If Form32.Visible Then Form32.Close()
        Form58.Label113.Text = ""
        Form58.Label114.Text = ""
        Form58.Label115.Text = ""
        Form58.Label116.Text = ""
        Form58.Label246.Text = ""
        Form58.Label91.Text = "המתן"
        Form1.clear()
        Form58.UpdateData()
        ' Tmr1 is started with a 100 ms interval, and the DoEvents loops below let its ticks run
        ' before this form closes.
        Tmr1.Interval = 100
        Tmr1.Start()
        ' DateAndTime.Timer counts seconds since midnight and wraps at midnight. Waiting past
        ' 23:59:55 keeps the target below reachable. For example, at 23:59:58 the Timer is about
        ' 86398, the target would be 86401, and the Timer never reaches it before it wraps.
        Do While TimeOfDay > #11:59:55 PM#
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' The loop pumps events for about three seconds so Form58 and the timer can update the
        ' display.
        Dim TimerOld As Single = DateAndTime.Timer + 3
        Do Until DateAndTime.Timer > TimerOld
            System.Windows.Forms.Application.DoEvents()
        Loop
        Busy = 0 : Me.Close()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The arrays are shrunk back to (1,1) so a large table is not kept after the form closes.
        ReDim TblToShow(1, 1) : ReDim TmpTblToShow(1, 1)
        Me.Close()
    End Sub

    Private Sub Form42_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The same reset runs on every close path, including Me.Close in the click handler.
        ReDim TblToShow(1, 1) : ReDim TmpTblToShow(1, 1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rebuilds the list from current marks in the same way as the load handler, so the user
        ' can refresh without reopening the form.
        Form58.UpdateData()
        g = 0 : k = 0
        ' Rows 2 to 33 of XYmarks, as the load pass and Form58 read them.
        For y = 2 To 33
            If (XYmarks(8, y) Or XYmarks(7, y) Or XYmarks(6, y)) Then
                If XYmarks(3, y) = 0 And XYmarks(2, y) = 0 And XYmarks(1, y) = 0 Then If XYmarks(5, y) Then k += 1 Else g += 1
            End If
        Next y
        ' The same limits as on load: at most 32 g rows and 9 k rows. Otherwise the grid is
        ' hidden.
        If g > 32 Or k > 9 Then Label2.Text = "עד 32 משחקים בשיטה ועד 9 עומדים" : DataGridView1.Visible = False : Exit Sub
        Combinations = 0
        For get1 = 1 To 10
            LastTurim = 0 : For Gase = get1 To GaseMax
                Sign = get1
                If Sign + k <= 10 Then
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then
                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then Combinations += 1 : LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)
                    End If
                End If
            Next Gase
        Next get1
        If Combinations = 0 Then Label2.Text = "סמן בטופס משחקים לשיטות נחש/קבל" : DataGridView1.Visible = False : Exit Sub
        Label2.Text = "בחר מהרשימה שיטה לביצוע"
        DataGridView1.Visible = True
        ' The sizing and the spare row are the same as on load.
        ReDim TmpTblToShow(Combinations, 4) : ReDim TblToShow(Combinations, 4)
        Combinations = 0
        For get1 = 1 To 10
            LastTurim = 0 : For Gase = get1 To GaseMax
                Sign = get1
                If Sign + k <= 10 Then
                    If FirstRecNew(g, Sign, Gase, get1, 1) Then
                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then
                            TmpTblToShow(Combinations, 0) = g : TmpTblToShow(Combinations, 1) = k : TmpTblToShow(Combinations, 2) = Gase : TmpTblToShow(Combinations, 3) = get1 : TmpTblToShow(Combinations, 4) = FirstRecNew(g, Sign, Gase, get1, 1) : Combinations += 1 : LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)
                        End If
                    End If
                End If
            Next Gase
        Next get1
        ' The sorting matches the load pass, with k again reused as the index of the current
        ' maximum.
        i = Combinations : Combinations = 0
        Do While True
            TmpTurim = 0 : k = -1
            For j = 0 To i - 1
                If TmpTblToShow(j, 4) > TmpTurim Then TmpTurim = TmpTblToShow(j, 4) : k = j
            Next j
            If k = -1 Then Exit Do
            TblToShow(Combinations, 0) = TmpTblToShow(k, 0) : TblToShow(Combinations, 1) = TmpTblToShow(k, 1) : TblToShow(Combinations, 2) = TmpTblToShow(k, 2) : TblToShow(Combinations, 3) = TmpTblToShow(k, 3) : TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
            TmpTblToShow(k, 4) = 0
            Combinations += 1
        Loop
        With DataGridView1
            ' The columns are renamed and resized on every refresh.
            .RowCount = Combinations : .ColumnCount = 5 : .Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
            .Columns(0).Name = "משחקים בשיטה"
            .Columns(1).Name = "עומדים בנוסף"
            .Columns(2).Name = "נחש"
            .Columns(3).Name = "קבל"
            .Columns(4).Name = "טפסים"
            .Columns(0).Width = 48
            .Columns(1).Width = 48
            .Columns(2).Width = 30
            .Columns(3).Width = 30
            .Columns(4).Width = 51
        End With
        For i = 0 To Combinations - 1 : DataGridView1.Rows(i).Height = 17
        Next i
        DataGridView1.DefaultCellStyle.Font = New Font("Arial", 9, FontStyle.Bold, GraphicsUnit.Point)
        For i = 0 To Combinations - 1
            ' The row styling and values are the same as on load, applied to the rebuilt table.
            If i Mod 2 <> 0 Then DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = Color.SkyBlue Else DataGridView1.Rows.Item(i).DefaultCellStyle.BackColor = Color.White
            If TblToShow(i, 1) > 0 Then DataGridView1.Rows.Item(i).Cells(1).Style.ForeColor = Color.Red Else DataGridView1.Rows.Item(i).Cells(1).Style.ForeColor = Color.Black
            DataGridView1.Rows.Item(i).Cells(0).Style.ForeColor = Color.Blue
            DataGridView1.Rows.Item(i).Cells(2).Style.ForeColor = Color.Blue
            DataGridView1.Rows.Item(i).Cells(3).Style.ForeColor = Color.Blue
            DataGridView1.Rows.Item(i).Cells(4).Style.ForeColor = Color.Red
            DataGridView1.Rows.Item(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView1.Rows.Item(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView1.Rows.Item(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView1.Rows.Item(i).Cells(3).Value = TblToShow(i, 3)
            DataGridView1.Rows.Item(i).Cells(4).Value = TblToShow(i, 4)
        Next i
        DataGridView1.Select()
    End Sub
End Class
