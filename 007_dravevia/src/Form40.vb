''' <summary>
''' Builds a grid of g, Gase and get1 combinations, with their column counts, for a chosen number of
''' games per column. Each button sets Sign and LastGame, then calls ShowTable and puts a matching
''' description in Label2. ShowTable reads its values from FirstRecNew and sorts the rows within
''' each g by count, largest first. It then fills DataGridView1. The class-level fields carry loop
''' state and the result table, so Sign and LastGame must be set before ShowTable runs, and closing
''' the form resets TblToShow.
''' </summary>
Public Class Form40
    ''' <summary>
    ''' Counts rows in ShowTable's first pass to size TblToShow. It is then reset and reused as the
    ''' write index in the second pass, and finally as the grid's row count.
    ''' </summary>
    Dim Combinations As Integer
    Dim g As Integer
    Dim Sign As Integer
    Dim Gase, get1 As Integer, i As Integer
    Dim j As Integer
    Dim k As Integer

    Dim TmpTurim As Integer

    ''' <summary>
    ''' Holds the flag-1 value from FirstRecNew for the last row accepted under the current g. A
    ''' candidate is kept only when its value differs from this one, so consecutive equal values
    ''' collapse into a single row. It is reset to 0 for each g, so a first value of 0 is never
    ''' accepted.
    ''' </summary>
    Dim LastTurim As Integer

    Dim LastGame As Integer
    ''' <summary>
    ''' Holds the table the grid shows: g, Gase, get1 and the count, plus a fifth column for Sign
    ''' above 7 with the count times a multiplier.
    ''' </summary>
    Dim TblToShow(1, 1) As String
    ''' <summary>
    ''' Scratch rows for one g, filled from index 1 so that k = 0 can mean "nothing left" during the
    ''' sort.
    ''' </summary>
    Dim TmpTblToShow(1, 1) As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' LastGame caps g, so Sign 7 with LastGame 33 makes g run from 8 to 33.
        Sign = 7

        LastGame = 33
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 7 משחקים לטור"

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Sign = 6

        LastGame = 32
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 6 משחקים לטור - יש להוסיף משחק אחד קבוע למשחקי השיטה לקבלת טורים של 7 משחקים"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Sign = 5

        LastGame = 31
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 5 משחקים לטור - יש להוסיף 2 משחקים קבועים למשחקי השיטה לקבלת טורים של 7 משחקים"
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Sign = 4

        LastGame = 30
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 4 משחקים לטור - יש להוסיף 3 משחקים קבועים למשחקי השיטה לקבלת טורים של 7 משחקים"
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Sign = 3

        LastGame = 29
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 3 משחקים לטור - יש להוסיף 4 משחקים קבועים למשחקי השיטה לקבלת טורים של 7 משחקים"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Sign = 2

        LastGame = 28
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 2 משחקים לטור - יש להוסיף 5 משחקים קבועים למשחקי השיטה לקבלת טורים של 7 משחקים"
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Signs 8, 9 and 10 all use LastGame 33 and add the fifth, multiplied column.
        Sign = 8

        LastGame = 33
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 8 משחקים לטור - מבוצעות על טופסי ב בהם כל טור מקביל ל 8 טורים רגילים"

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Sign = 9

        LastGame = 33
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 9 משחקים לטור - מבוצעות על טופסי ב בהם כל טור מקביל ל 36 טורים רגילים"

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Sign = 10

        LastGame = 33
        ShowTable()
        DataGridView1.Select()
        Label2.Text = "שיטות של 10 משחקים לטור - מבוצעות על טופסי ב בהם כל טור מקביל ל 120 טורים רגילים"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Releases the table before closing; Form40_Closing does the same when the form is closed
        ' some other way.
        ReDim TblToShow(1, 1)
        Me.Close()
    End Sub

    Private Sub Form40_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ReDim TblToShow(1, 1)
    End Sub

    ''' <summary>
    ''' Runs two passes with identical filters. The first only counts rows so that TblToShow can be
    ''' sized. The second fills the rows for each g, orders them, and then loads the grid.
    ''' </summary>
    Private Sub ShowTable()
        Combinations = 0

        For g = Sign + 1 To LastGame
            LastTurim = 0

            For get1 = Sign To 2 Step -1
                For Gase = get1 To 8
                    ' Gase reaches 8 only when get1 is 7. For Sign 8 to 10, get1 = 8 therefore
                    ' gets no Gase at all, and get1 of 9 or 10 has an empty loop, so only rows
                    ' with get1 of 7 or less remain.
                    If Gase = 8 And get1 <> 7 Then Continue For
                    If FirstRecNew(g, Sign, Gase, get1, 0) > 0 Then

                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then

                            LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)
                            Combinations = Combinations + 1
                        End If
                    End If
                Next
            Next
        Next

        If Sign > 7 Then
            ' ReDim takes upper bounds, so this makes Combinations + 1 rows, and the last row
            ' stays empty.
            ReDim TblToShow(Combinations, 4)
        Else
            ReDim TblToShow(Combinations, 3)
        End If
        Combinations = 0


        For g = Sign + 1 To LastGame
            LastTurim = 0

            ' Clears the previous g's rows. Indices 1 to 200 are available for one g.
            ReDim TmpTblToShow(200, 4)
            i = 0

            For get1 = Sign To 2 Step -1
                For Gase = get1 To 8
                    If Gase = 8 And get1 <> 7 Then Continue For
                    If FirstRecNew(g, Sign, Gase, get1, 0) > 0 Then


                        If FirstRecNew(g, Sign, Gase, get1, 1) <> LastTurim Then

                            i = i + 1

                            TmpTblToShow(i, 0) = g
                            TmpTblToShow(i, 1) = Gase
                            TmpTblToShow(i, 2) = get1
                            If Sign <= 7 Then
                                TmpTblToShow(i, 3) = FirstRecNew(g, Sign, Gase, get1, 1)
                            Else
                                TmpTblToShow(i, 3) = FirstRecNew(g, Sign, Gase, get1, 1)
                                If Sign = 8 Then
                                    ' The multipliers 8, 36 and 120 equal the number of 7-game
                                    ' subsets of 8, 9 and 10 games.
                                    TmpTblToShow(i, 4) = 8 * FirstRecNew(g, Sign, Gase, get1, 1)
                                ElseIf Sign = 9 Then
                                    TmpTblToShow(i, 4) = 36 * FirstRecNew(g, Sign, Gase, get1, 1)
                                ElseIf Sign = 10 Then
                                    TmpTblToShow(i, 4) = 120 * FirstRecNew(g, Sign, Gase, get1, 1)
                                End If

                            End If
                            LastTurim = FirstRecNew(g, Sign, Gase, get1, 1)

                        End If
                    End If
                Next
            Next
            ' Works as a selection sort, largest first. Each pass picks the largest remaining
            ' positive count, copies it, then sets it to 0 so it cannot be picked again. On ties,
            ' the strict > keeps the earliest row, so counts 5, 12, 12 come out as rows 2, 3, 1.
            ' The String values are converted to numbers for the comparison.
            Do
                TmpTurim = 0
                k = 0
                For j = 1 To i
                    If TmpTblToShow(j, 3) > TmpTurim Then
                        TmpTurim = TmpTblToShow(j, 3)
                        k = j
                    End If
                Next
                ' Ends the sort once no count above 0 remains.
                If k = 0 Then Exit Do
                TblToShow(Combinations, 0) = TmpTblToShow(k, 0)
                TblToShow(Combinations, 1) = TmpTblToShow(k, 1)
                TblToShow(Combinations, 2) = TmpTblToShow(k, 2)
                TblToShow(Combinations, 3) = TmpTblToShow(k, 3)
                If Sign > 7 Then TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
                TmpTblToShow(k, 3) = 0
                Combinations = Combinations + 1
            Loop
        Next
        DataGridView1.RowCount = Combinations
        ' The right edge stays at 790 in both layouts: 482 + 308 and 530 + 260.
        If Sign > 7 Then
            DataGridView1.ColumnCount = 5
            DataGridView1.Width = 308
            DataGridView1.Left = 482
        Else
            DataGridView1.ColumnCount = 4
            DataGridView1.Width = 260
            DataGridView1.Left = 530
        End If

        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משחקים"
        DataGridView1.Columns(1).Name = "נחש"
        DataGridView1.Columns(2).Name = "קבל"

        If Sign > 7 Then
            DataGridView1.Columns(3).Name = "טורים מורכבים"
            DataGridView1.Columns(4).Name = "טורים"
        Else
            DataGridView1.Columns(3).Name = "טורים"
        End If
        DataGridView1.Columns(0).Width = 50
        DataGridView1.Columns(1).Width = 50
        DataGridView1.Columns(2).Width = 50
        DataGridView1.Columns(3).Width = 50
        If Sign > 7 Then DataGridView1.Columns(4).Width = 50
        For i = 0 To Combinations - 1
            DataGridView1.Rows(i).Height = 17
        Next


        For i = 0 To Combinations - 1
            ' i Mod 2 converts to Boolean, so odd-index rows are coloured SkyBlue, giving
            ' alternating stripes.
            If i Mod 2 Then
                DataGridView1.Rows(i).DefaultCellStyle.BackColor = Color.SkyBlue
            End If
            DataGridView1.Rows(i).Cells(0).Value = TblToShow(i, 0)
            DataGridView1.Rows(i).Cells(1).Value = TblToShow(i, 1)
            DataGridView1.Rows(i).Cells(2).Value = TblToShow(i, 2)
            DataGridView1.Rows(i).Cells(3).Value = TblToShow(i, 3)
            If Sign > 7 Then
                DataGridView1.Rows(i).Cells(4).Value = TblToShow(i, 4)

            End If
        Next
    End Sub

    Private Sub Form40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label stays empty until a button picks a size.
        Label2.Text = ""
    End Sub
End Class
