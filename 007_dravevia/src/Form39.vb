' Builds and shows one of three summary tables in a shared DataGridView, each picked by its own
' button. Every ShowTable routine walks pairs of triples and doubles, reads matching entries from
' tbl, tblT or tblT4, copies the selected values into the TblToShow string buffer, and then copies
' that buffer into the grid. Each routine resizes and repositions the same grid and sets its own
' column count, so the last table shown fully replaces the previous one. The buffer is shrunk back
' to a 2-by-2 array when the form closes.
Imports System.ComponentModel

Public Class Form39
    ''' <summary>
    ''' Row count for the current table; the first pass of a routine counts rows here and the second
    ''' pass reuses it as the write index.
    ''' </summary>
    Private Combinations As Integer
    ''' <summary>
    ''' Holds triples + doubles for the pair being examined in ShowTable2 and ShowTable3.
    ''' </summary>
    Private g As Integer
    Private Sign As Integer
    Private Gase As Integer
    Private get1 As Integer
    Private i As Integer
    Private LastTurim As Integer
    ''' <summary>
    ''' Staging buffer between the lookup tables and the grid; each ShowTable redimensions it before
    ''' filling it.
    ''' </summary>
    Dim TblToShow(1, 1) As String

    ''' <summary>
    ''' Each button fills the grid, shows only its matching label among Label1 to Label3, sets the
    ''' caption in Label4 and gives focus to the grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ShowTable1()

        Label1.Visible = True
        Label2.Visible = False
        Label3.Visible = False

        DataGridView1.Select()
        Label4.Text = "צימצומים שונים"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ShowTable2()

        Label1.Visible = False
        Label2.Visible = True
        Label3.Visible = False

        DataGridView1.Select()


        Label4.Text = "תנאי + (עולה) עם מקסימום נפילה אחת"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ShowTable3()

        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = True


        DataGridView1.Select()
        Label4.Text = "שיטות יהלום - 11 משחקים"


    End Sub
    ''' <summary>
    ''' Produces one row per (triples, doubles) pair, with both counts from 0 to 16, that has a
    ''' nonzero entry in any of tbl's groups 0 to 5. The pair (0,0) is excluded. A counting pass
    ''' sizes the buffer, and a second pass with the same tests fills it, so the two row counts
    ''' always agree.
    ''' </summary>
    Private Sub ShowTable1()
        Dim triples, doubles, grp, row As Integer

        Combinations = 0
        For triples = 0 To 16
            For doubles = 0 To 16
                If triples + doubles > 0 Then
                    For grp = 0 To 5
                        ' Setting grp to 5 ends the group loop after the first hit, so a pair is
                        ' counted once no matter how many groups have entries.
                        If tbl(grp, triples, doubles, 1) Then
                            Combinations += 1
                            grp = 5
                        End If
                    Next
                End If
            Next
        Next

        ' ReDim bounds are inclusive, so this allocates Combinations + 1 rows; only the first
        ' Combinations rows are filled and shown.
        ReDim TblToShow(Combinations, 7)

        Combinations = 0
        For triples = 0 To 16
            For doubles = 0 To 16
                If triples + doubles > 0 Then
                    For grp = 0 To 5

                        If tbl(grp, triples, doubles, 1) Then

                            TblToShow(Combinations, 0) = triples
                            TblToShow(Combinations, 1) = doubles

                            ' Group 5 goes to column 2, and groups 0 to 4 go to columns 3 to 7.
                            ' Zero entries are skipped, so their cells stay empty. For example, if
                            ' only tbl(1, 2, 3, 1) = 9, the row reads 2, 3, then 9 in column 4.
                            If tbl(5, triples, doubles, 1) <> 0 Then
                                TblToShow(Combinations, 2) = tbl(5, triples, doubles, 1)
                            End If
                            If tbl(0, triples, doubles, 1) <> 0 Then
                                TblToShow(Combinations, 3) = tbl(0, triples, doubles, 1)
                            End If
                            If tbl(1, triples, doubles, 1) <> 0 Then
                                TblToShow(Combinations, 4) = tbl(1, triples, doubles, 1)
                            End If
                            If tbl(2, triples, doubles, 1) <> 0 Then
                                TblToShow(Combinations, 5) = tbl(2, triples, doubles, 1)
                            End If
                            If tbl(3, triples, doubles, 1) <> 0 Then
                                TblToShow(Combinations, 6) = tbl(3, triples, doubles, 1)
                            End If
                            If tbl(4, triples, doubles, 1) <> 0 Then
                                TblToShow(Combinations, 7) = tbl(4, triples, doubles, 1)
                            End If
                            Combinations += 1
                            grp = 5
                        End If
                    Next

                End If
            Next

        Next

        DataGridView1.Width = 507
        DataGridView1.Left = 285
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 8
        ' Colors only the header cell of the first row.
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משולשים"
        DataGridView1.Columns(1).Name = "כפולים"
        DataGridView1.Columns(2).Name = "טורים מלאים"
        DataGridView1.Columns(3).Name = "נפילה 1:3"
        DataGridView1.Columns(4).Name = "נפילה אחת"
        DataGridView1.Columns(5).Name = "שתי נפילות"
        DataGridView1.Columns(6).Name = "שלוש נפילות"
        DataGridView1.Columns(7).Name = "ארבע נפילות"
        DataGridView1.Columns(0).Width = 56
        DataGridView1.Columns(1).Width = 56
        DataGridView1.Columns(2).Width = 56
        DataGridView1.Columns(3).Width = 56
        DataGridView1.Columns(4).Width = 56
        DataGridView1.Columns(5).Width = 56
        DataGridView1.Columns(6).Width = 56
        DataGridView1.Columns(7).Width = 55

        For row = 0 To Combinations - 1
            DataGridView1.Rows(row).Height = 17
        Next

        For row = 0 To Combinations - 1

            ' The Integer result of Mod is treated as a Boolean, so odd rows (remainder 1) get the
            ' alternate color.
            If row Mod 2 Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.SkyBlue
            End If

            DataGridView1.Rows(row).Cells(0).Value() = TblToShow(row, 0)
            DataGridView1.Rows(row).Cells(1).Value() = TblToShow(row, 1)
            DataGridView1.Rows(row).Cells(2).Value() = TblToShow(row, 2)
            DataGridView1.Rows(row).Cells(3).Value() = TblToShow(row, 3)
            DataGridView1.Rows(row).Cells(4).Value() = TblToShow(row, 4)
            DataGridView1.Rows(row).Cells(5).Value() = TblToShow(row, 5)
            DataGridView1.Rows(row).Cells(6).Value() = TblToShow(row, 6)
            DataGridView1.Rows(row).Cells(7).Value() = TblToShow(row, 7)

        Next

    End Sub
    ''' <summary>
    ''' Lists pairs whose total g is at most 16. Unlike ShowTable1, it adds one row for each group
    ''' from 1 to Groups whose tblT entry is nonzero and whose MaxErrorsT is no greater than g, so
    ''' one pair can give several rows.
    ''' </summary>
    Private Sub ShowTable2()
        Dim triples, doubles, grp, row As Integer

        Combinations = 0
        For triples = 0 To 16
            For doubles = 0 To 16

                g = doubles + triples

                ' Pairs above 16 in total are skipped before any lookup.
                If g > 16 Then GoTo Ret
                ' Jumps to Ok only if some group has an entry for this pair; otherwise the pair is
                ' skipped.
                For grp = 1 To Groups
                    If tblT(triples, doubles, grp, 1) Then GoTo Ok
                Next
                GoTo Ret

Ok:
                For grp = 1 To Groups
                    If tblT(triples, doubles, grp, 1) Then
                        ' This test must stay identical to the one in the fill pass, or the buffer
                        ' size and the rows written would disagree.
                        If MaxErrorsT(grp) <= g Then
                            Combinations += 1
                        End If
                    End If
                Next

Ret:
            Next

        Next



        ReDim TblToShow(Combinations, 7)
        Combinations = 0
        For triples = 0 To 16
            For doubles = 0 To 16

                g = doubles + triples

                If g > 16 Then GoTo Ret2
                For grp = 1 To Groups
                    If tblT(triples, doubles, grp, 1) Then GoTo Ok2

                Next

                GoTo Ret2
Ok2:
                For grp = 1 To Groups
                    If tblT(triples, doubles, grp, 1) Then
                        If MaxErrorsT(grp) <= g Then

                            TblToShow(Combinations, 0) = triples
                            TblToShow(Combinations, 1) = doubles
                            ' Column 2 is the margin g minus MaxErrorsT. For example, triples 3
                            ' and doubles 5 give g = 8, and with MaxErrorsT(grp) = 6 the column
                            ' shows 2.
                            TblToShow(Combinations, 2) = g - MaxErrorsT(grp)
                            TblToShow(Combinations, 3) = tblT(triples, doubles, grp, 1)

                            Combinations += 1
                        End If
                    End If
                Next

Ret2:
            Next
        Next

        DataGridView1.Width = 269
        DataGridView1.Left = 520
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 4
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משולשים"
        DataGridView1.Columns(1).Name = "כפולים"
        DataGridView1.Columns(2).Name = "תנאי +"
        DataGridView1.Columns(3).Name = "טורים"
        DataGridView1.Columns(0).Width = 52
        DataGridView1.Columns(1).Width = 52
        DataGridView1.Columns(2).Width = 52
        DataGridView1.Columns(3).Width = 52

        For row = 0 To Combinations - 1
            DataGridView1.Rows(row).Height = 17
        Next

        For row = 0 To Combinations - 1

            If row Mod 2 Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.SkyBlue
            End If

            DataGridView1.Rows(row).Cells(0).Value() = TblToShow(row, 0)
            DataGridView1.Rows(row).Cells(1).Value() = TblToShow(row, 1)
            DataGridView1.Rows(row).Cells(2).Value() = TblToShow(row, 2)
            DataGridView1.Rows(row).Cells(3).Value() = TblToShow(row, 3)

        Next
    End Sub


    ''' <summary>
    ''' Only pairs whose sum is exactly 11 are considered, which with both counts from 0 to 11 means
    ''' 12 pairs. The buffer is given a fixed 13 rows instead of being sized by a counting pass.
    ''' </summary>
    Private Sub ShowTable3()
        Dim triples, doubles, grp, row As Integer

        ReDim TblToShow(12, 4)
        Combinations = 0
        For triples = 0 To 11
            For doubles = 0 To 11
                g = doubles + triples
                If g <> 11 Then GoTo Ret

                ' As in ShowTable2, the first loop only confirms that some group from 1 to Groups4
                ' has an entry before the rows are emitted.
                For grp = 1 To Groups4
                    If tblT4(triples, doubles, grp, 1) Then GoTo Ok
                Next

                GoTo Ret
Ok:
                For grp = 1 To Groups4
                    If tblT4(triples, doubles, grp, 1) Then
                        ' A group is kept only when MaxErrorsT4 is 7 and MinErrorsT4 is 4; failing
                        ' either comparison jumps to NextGroup.
                        If MaxErrorsT4(grp) <> 7 Or MinErrorsT4(grp) <> 4 Then GoTo NextGroup

                        TblToShow(Combinations, 0) = triples
                        TblToShow(Combinations, 1) = doubles
                        ' The minimum and maximum columns are written as the constants 4 and 7,
                        ' which equal the values the filter above demands.
                        TblToShow(Combinations, 2) = 4
                        TblToShow(Combinations, 3) = 7
                        ' The shown count comes from index 2 of tblT4, while the selection tests
                        ' index 1.
                        TblToShow(Combinations, 4) = tblT4(triples, doubles, grp, 2)
                        Combinations += 1

                    End If
NextGroup:
                Next
Ret:
            Next
        Next

        ' The grid is narrowed and shifted for five columns, so its placement depends on which
        ' table was shown last.
        DataGridView1.Width = 304
        DataGridView1.Left = 485
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 5
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
        DataGridView1.Columns(0).Name = "משולשים"
        DataGridView1.Columns(1).Name = "כפולים"
        DataGridView1.Columns(2).Name = "תנאי מינימום"
        DataGridView1.Columns(3).Name = "תנאי מקסימום"
        DataGridView1.Columns(4).Name = "טורים"
        DataGridView1.Columns(0).Width = 52
        DataGridView1.Columns(1).Width = 52
        DataGridView1.Columns(2).Width = 52
        DataGridView1.Columns(3).Width = 52
        DataGridView1.Columns(4).Width = 52

        For row = 0 To Combinations - 1
            DataGridView1.Rows(row).Height = 17
        Next

        For row = 0 To Combinations - 1

            If row Mod 2 Then
                DataGridView1.Rows(row).DefaultCellStyle.BackColor = Color.SkyBlue
            End If

            DataGridView1.Rows(row).Cells(0).Value() = TblToShow(row, 0)
            DataGridView1.Rows(row).Cells(1).Value() = TblToShow(row, 1)
            DataGridView1.Rows(row).Cells(2).Value() = TblToShow(row, 2)
            DataGridView1.Rows(row).Cells(3).Value() = TblToShow(row, 3)
            DataGridView1.Rows(row).Cells(4).Value() = TblToShow(row, 4)

        Next
    End Sub

    ''' <summary>
    ''' Shrinks the buffer before closing; the Closing handler repeats this for closes started any
    ''' other way.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ReDim TblToShow(1, 1)
        Me.Close()

    End Sub


    Private Sub Form39_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ReDim TblToShow(1, 1)
    End Sub

    ''' <summary>
    ''' No label or caption is visible until a table button is pressed.
    ''' </summary>
    Private Sub Form39_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Visible = False
        Label2.Visible = False
        Label3.Visible = False
        Label4.Text = ""
    End Sub
End Class
