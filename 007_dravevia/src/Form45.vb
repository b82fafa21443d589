' Builds a price-sorted table of systems for the ticket marked on Form35, and writes the chosen
' row back into that form's check boxes. Form45_Load and Button1_Click run the same steps. They
' count marks from XYmarks into g and k and derive a Sign range and a price unit. A first pass
' sizes two String arrays from the triples FirstRecNew accepts, a second pass fills TmpTblToShow,
' and a selection sort copies it by price into TblToShow for DataGridView1. A row click checks
' boxes in Form35's ninth check-box row, calls Form35.UpdateData, starts Tmr1, waits about three
' seconds and closes. All handlers share the class-level counters.
Option Explicit On

Public Class Form45

    ''' <summary>
    ''' Used three ways per build: as the count that sizes the arrays, then reset and used as the
    ''' next row to write, then reset again as the number of rows the sort copies, which becomes
    ''' DataGridView1.RowCount.
    ''' </summary>
    Private Combinations As Integer
    ''' <summary>
    ''' g counts cells in rows 2..8, columns 11..20, that are marked without their partner ten
    ''' columns to the right. It is the first argument to FirstRecNew and goes to grid column 0.
    ''' </summary>
    Private g As Integer
    ''' <summary>
    ''' During a build Sign walks SignMin..SignMax. In the click handler it instead holds the row's
    ''' total, grid column 1 plus column 2.
    ''' </summary>
    Private Sign As Integer
    ''' <summary>
    ''' Gase and get1 are the inner loop values passed to FirstRecNew; get1 never exceeds Sign and
    ''' Gase never starts below get1. They land in grid columns 3 and 4.
    ''' </summary>
    Private Gase As Integer
    Private get1 As Integer
    ''' <summary>
    ''' i, j, k, x and y are scratch values shared by every handler. k holds the paired-mark count
    ''' while rows are built, but the sort reuses it as the index of the picked row, so after
    ''' sorting it no longer holds that count.
    ''' </summary>
    Private i As Integer
    Private j As Integer
    Private k As Integer
    Private x As Integer
    Private y As Integer
    ''' <summary>
    ''' Highest price found so far in one sort pass, compared through Val of column 6.
    ''' </summary>
    Private TmpTurim As Double
    Private LastTurim As Integer
    Private LastGame As Integer
    ''' <summary>
    ''' Each row has seven String columns: g, k, Sign, Gase, get1, the combination count and the
    ''' price text. TmpTblToShow is in fill order and TblToShow in price order. Both are shrunk back
    ''' to 2x2 when the form closes.
    ''' </summary>
    Private TblToShow(,) As String = New String(1, 1) {}
    Private TmpTblToShow(,) As String = New String(1, 1) {}


    ''' <summary>
    ''' Runs the full build once when the form opens. Button1_Click repeats these steps line for
    ''' line, so a change here must be made there too.
    ''' </summary>
    Private Sub Form45_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim SpecificSign As Integer
        Dim SignMax As Integer
        Dim SignMin As Integer
        Dim TotalPrice As Long
        Dim RowPrice As Long


        Label3.Visible = False
        ' Form35.UpdateData runs before any XYmarks read, here and in Button1_Click.
        Form35.UpdateData()
        g = 0 'per ticket number of marked games
        k = 0 'per ticket number of marked iznai-paz
        ' A cell whose partner at column x+10 is also marked adds one to k. A cell marked alone
        ' adds one to g, and a partner marked alone adds nothing. Example: (12,3) and (22,3) both
        ' marked add 1 to k, while (13,3) alone adds 1 to g.
        For y = 2 To 8
            For x = 11 To 20
                If XYmarks(x, y) And XYmarks(x + 10, y) Then
                    k = k + 1
                ElseIf XYmarks(x, y) Then
                    g = g + 1
                End If
            Next
        Next
        ' The Sign range is held net of k, because rows are later priced by the total k+Sign.
        ' Example: k = 2 on the first group gives 5..7, so the total runs 7..9. If no type box is
        ' marked, both stay 0 and fall to the Module1 defaults below.
        If XYmarks(8, 1) Or XYmarks(9, 1) Or XYmarks(10, 1) Or XYmarks(11, 1) _
            Or XYmarks(16, 1) Or XYmarks(17, 1) Then 'INTERNATIONALI
            SignMin = 7 - k
            SignMax = 9 - k
        ElseIf XYmarks(22, 1) Or XYmarks(27, 1) Then 'lotto
            SignMin = 5 - k
            SignMax = 12 - k
        End If
        ' A mark in row 9, columns 25..32, fixes one total x-20 for k+Sign and overrides the
        ' range. The loop keeps going, so the rightmost mark wins. Example: column 27 with k = 1
        ' gives SignMin = SignMax = 6.
        For x = 25 To 32
            If XYmarks(x, 9) Then 'SPECIFIC SIGN
                SignMin = x - 20 - k
                SignMax = SignMin
            End If
        Next
        ' Only values above Module1.SignMax are clipped, and only exact zeros take the Module1
        ' values. A SignMin still at zero means there is no usable range, so the grid is hidden
        ' and the build stops.
        If SignMin > Module1.SignMax Then SignMin = Module1.SignMax
        If SignMax > Module1.SignMax Then SignMax = Module1.SignMax
        If SignMin = 0 Then SignMin = Module1.SignMin
        If SignMax = 0 Then SignMax = Module1.SignMax
        If SignMin = 0 Then
            Label2.Text = "חוסר התאמה בין סוג הטופס לקבועים"
            DataGridView1.Visible = False
            Exit Sub
        End If
        ' Setting x to the loop's end value makes Next step past it. As a result only the lowest
        ' marked box among columns 8..11 sets Keno, to 2, 3, 5 or 7. With none marked, Keno stays
        ' 0.
        Keno = 0
        For x = 8 To 11
            If XYmarks(x, 1) Then
                If x = 8 Then
                    Keno = 2
                ElseIf x = 9 Then
                    Keno = 3
                ElseIf x = 10 Then
                    Keno = 5
                ElseIf x = 11 Then
                    Keno = 7
                End If
                x = 11
            End If
        Next
        ' Same early exit: column 16 gives L777 = 1 and column 17 gives 3, and only the first
        ' marked one counts.
        L777 = 0
        For x = 16 To 17
            If XYmarks(x, 1) Then
                If x = 16 Then
                    L777 = 1
                ElseIf x = 17 Then
                    L777 = 3
                End If
                x = 17
            End If
        Next

        ' Column 22 wins over column 27 when both are marked. Loto = 2 later doubles the price
        ' unit.
        Loto = 0
        If XYmarks(22, 1) Then
            Loto = 2
        ElseIf XYmarks(27, 1) Then
            Loto = 1
        End If

        ' On lotto tickets SpecificSign counts marks in columns 31..32 of rows 2..5, skipping
        ' (31,2), so it ranges 0..7. It is used only as a multiplier in the total-7 lotto price.
        If Loto Then
            i = 0
            SpecificSign = 0
            For y = 2 To 5
                For x = 31 To 32
                    If y > 2 Or x > 31 Then
                        i = i + 1
                        If i > 0 Then
                            If XYmarks(x, y) Then
                                SpecificSign = SpecificSign + 1
                            End If
                        End If
                    End If
                Next
            Next
            ' This applies when the range reaches a total of 7 and fewer than 4 of those cells are
            ' marked. The count is then replaced by 7 and Label3 is shown; otherwise the marked
            ' count is kept.
            If k + SignMin <= 7 And k + SignMax >= 7 Then
                If SpecificSign < 4 Then
                    SpecificSign = 7
                    Label3.Visible = True
                End If
            End If
        End If

        ' TotalPrice is the per-combination price in hundredths, so TotalPriceStr can put the
        ' point before the last two digits. Example: Keno = 3 gives 300, shown as 3.00. The tests
        ' run in order, so Keno beats L777 and both beat Loto.
        If Keno Then
            TotalPrice = Keno * 100
        ElseIf L777 Then
            TotalPrice = 700
        ElseIf Loto = 1 Then
            TotalPrice = (LotoPrice * 100)
        ElseIf Loto = 2 Then
            TotalPrice = (LotoPrice * 100) * 2
        End If

        ' The first pass only counts the (Sign, get1, Gase) triples for which FirstRecNew returns
        ' nonzero, so the arrays can be sized. With more than 37 games, FirstRecNew is not called
        ' and one row is reserved when k is 4, 5 or 6.
        Combinations = 0
        If g <= 37 Then
            For Sign = SignMin To SignMax
                For get1 = Get1Min To Sign
                    For Gase = get1 To GaseMax
                        If FirstRecNew(g, Sign, Gase, get1, 1) Then
                            Combinations = Combinations + 1
                        End If
                    Next
                Next
            Next
        ElseIf k >= 4 And k <= 6 Then
            Combinations = Combinations + 1
        End If

        ' With zero rows, Label2 gets a prompt and the grid is hidden. ReDim's upper bound is
        ' inclusive, so (Combinations, 6) yields Combinations + 1 rows of seven columns.
        If Combinations = 0 Then
            Label2.Text = "סמן בטופס מספרים לשיטות נחש/קבל"
            DataGridView1.Visible = False
            Exit Sub
        Else
            Label2.Text = "בחר מהרשימה שיטה לביצוע"
            DataGridView1.Visible = True
            ReDim TmpTblToShow(Combinations, 6)
            ReDim TblToShow(Combinations, 6)
        End If
        ' The second pass repeats the same loops and stores every accepted triple. The FirstRecNew
        ' value is both the inclusion test and the row's combination count in column 5.
        Combinations = 0
        If g <= 37 Then
            For Sign = SignMin To SignMax
                For get1 = Get1Min To Sign
                    For Gase = get1 To GaseMax
                        If FirstRecNew(g, Sign, Gase, get1, 1) Then
                            TmpTblToShow(Combinations, 0) = g
                            TmpTblToShow(Combinations, 1) = k
                            TmpTblToShow(Combinations, 2) = Sign
                            TmpTblToShow(Combinations, 3) = Gase
                            TmpTblToShow(Combinations, 4) = get1
                            TmpTblToShow(Combinations, 5) = FirstRecNew(g, Sign, Gase, get1, 1)
                            ' For lotto rows whose total is 6, an odd count is raised to the next
                            ' even number before pricing, so 7 becomes 8. Column 5 is a String, so
                            ' the Mod and addition rely on implicit numeric conversion.
                            If Loto > 0 And k + Sign = 6 Then
                                If TmpTblToShow(Combinations, 5) Mod 2 = 1 Then
                                    TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) + 1
                                End If
                            End If
                            ' Price = TotalPrice × count × a factor chosen by game type and total.
                            ' The lotto factors 28, 84, 210, 462 and 924 equal C(total, 6) for
                            ' totals 8 to 12. The 777 factors 8 and 36 equal C(8, 7) and C(9, 7).
                            ' If no branch matches, column 6 stays empty.
                            If (Loto = 1 Or Loto = 2) And k + Sign = 6 Then 'LOTO

                                RowPrice = TotalPrice * TmpTblToShow(Combinations, 5)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 7 Then 'LOTO 7
                                ' Only the total-7 lotto price also multiplies by SpecificSign
                                ' (0..7 as counted above). Example: TotalPrice 500, count 4,
                                ' SpecificSign 3 gives 500·4·3·7 = 42000, shown as 420.00.
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * SpecificSign * 7)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 8 Then 'LOTO 7
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 28)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 7
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 8
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 10 Then 'LOTO 9
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 210)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 11 Then 'LOTO 10
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 462)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 12 Then 'LOTO 11
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 924)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 5 Then
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 32)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                                ' Example for this family: TotalPrice 300 and count 10 give 3000
                                ' (30.00) at total 7, 24000 at total 8 and 108000 at total 9.
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1))
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 8)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 36)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            End If


                            Combinations = Combinations + 1
                        ElseIf Sign = 6 And get1 = 6 And Gase = 6 And g <= 21 Then  'MAPPED
                            TmpTblToShow(Combinations, 0) = g
                            TmpTblToShow(Combinations, 1) = k
                            TmpTblToShow(Combinations, 2) = Sign
                            TmpTblToShow(Combinations, 3) = Gase
                            TmpTblToShow(Combinations, 4) = get1
                            If g = 17 Then
                                TmpTblToShow(Combinations, 5) = 12376
                            ElseIf g = 18 Then
                                TmpTblToShow(Combinations, 5) = 18564
                            ElseIf g = 19 Then
                                TmpTblToShow(Combinations, 5) = 27132
                            ElseIf g = 20 Then
                                TmpTblToShow(Combinations, 5) = 38760
                            ElseIf g = 21 Then
                                TmpTblToShow(Combinations, 5) = 54264
                            End If
                            ' Priced with the same factors as the accepted-triple branch, but
                            ' using the fixed count now in column 5.
                            If (Loto = 1 Or Loto = 2) And k + Sign = 6 Then 'LOTO
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5))
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 7 Then 'LOTO 7
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * SpecificSign * 7)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 8 Then 'LOTO 7
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 28)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 7
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 8
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 10 Then 'LOTO 9
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 210)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 11 Then 'LOTO 10
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 462)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 12 Then 'LOTO 11
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 924)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 5 Then
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 32)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5))
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 8)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 36)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            End If
                            Combinations = Combinations + 1
                        End If
                    Next
                Next
            Next
        ElseIf k = 6 Then
            TmpTblToShow(Combinations, 0) = g
            TmpTblToShow(Combinations, 1) = k
            TmpTblToShow(Combinations, 2) = 1
            TmpTblToShow(Combinations, 3) = 1
            TmpTblToShow(Combinations, 4) = 1
            TmpTblToShow(Combinations, 5) = 1
            For j = 0 To 0
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) * (g - j)
            Next
            For j = 1 To 1
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) / j
            Next
            Sign = 1
            ' Only Keno or L777 tickets get a price here. With a total of 7 the price is
            ' TotalPrice × count, and lotto rows keep an empty price.
            If (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                RowPrice = (TotalPrice * Val(TmpTblToShow(Combinations, 5)))
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 8)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 36)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            End If

            Combinations = Combinations + 1
        ElseIf k = 5 Then
            TmpTblToShow(Combinations, 0) = g
            TmpTblToShow(Combinations, 1) = k
            TmpTblToShow(Combinations, 2) = 2
            TmpTblToShow(Combinations, 3) = 2
            TmpTblToShow(Combinations, 4) = 2
            TmpTblToShow(Combinations, 5) = 1
            For j = 0 To 1
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) * (g - j)
            Next
            For j = 1 To 2
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) / j
            Next
            Sign = 2
            If (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5))
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 8)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 36)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            End If
            Combinations = Combinations + 1
        ElseIf k = 4 Then
            TmpTblToShow(Combinations, 0) = g
            TmpTblToShow(Combinations, 1) = k
            TmpTblToShow(Combinations, 2) = 3
            TmpTblToShow(Combinations, 3) = 3
            TmpTblToShow(Combinations, 4) = 3
            TmpTblToShow(Combinations, 5) = 1
            For j = 0 To 2
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) * (g - j)
            Next
            For j = 1 To 3
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) / j
            Next
            Sign = 3
            If (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                RowPrice = TotalPrice * (TmpTblToShow(Combinations, 5))
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                RowPrice = TotalPrice * TmpTblToShow(Combinations, 5) * 8
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                RowPrice = TotalPrice * TmpTblToShow(Combinations, 5) * 36
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            End If
            Combinations = Combinations + 1
        End If
        ' Selection sort by price, highest first. Each pass scans all i filled rows for the
        ' largest Val of column 6, copies that row to TblToShow and zeroes its price so it is not
        ' picked again. The strict > keeps the earlier row on ties. A row whose price is not above
        ' 0 is never picked, so it never reaches the grid.
        i = Combinations
        Combinations = 0
        Do 'BIG LOOP',SORTING
            TmpTurim = 0
            k = -1
            For j = 0 To i - 1
                If Val(TmpTblToShow(j, 6)) > TmpTurim Then
                    TmpTurim = Val(TmpTblToShow(j, 6))
                    k = j

                End If
            Next
            ' k = -1 after a pass means no priced row is left. Combinations then holds the number
            ' of sorted rows.
            If k > -1 Then
                TblToShow(Combinations, 0) = TmpTblToShow(k, 0)
                TblToShow(Combinations, 1) = TmpTblToShow(k, 1)
                TblToShow(Combinations, 2) = TmpTblToShow(k, 2)
                TblToShow(Combinations, 3) = TmpTblToShow(k, 3)
                TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
                TblToShow(Combinations, 5) = TmpTblToShow(k, 5)
                TblToShow(Combinations, 6) = TmpTblToShow(k, 6)
                TmpTblToShow(k, 6) = 0
                Combinations = Combinations + 1
            Else
                Exit Do
            End If
        Loop
        ' The grid is sized from the sorted count, not from the arrays. The spare ReDim row and
        ' any unpriced rows are never shown.
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 7
        ' Guarded because Rows(0) does not exist when nothing was priced.
        If Combinations > 0 Then DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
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

        ' Even rows are white and odd rows sky blue. The pairs column turns red when k > 0, which
        ' compares the stored String with 0 by implicit conversion.
        For i = 0 To Combinations - 1
            If i Mod 2 <> 0 Then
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

            ' Cells receive the String values unchanged. The click handler reads columns 1 to 4
            ' back from these cells.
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
    ''' Formats a value in hundredths as units.hundredths text. Str puts a leading space before a
    ''' non-negative number, which Mid skips by starting at 2. Example: 12345 gives ' 12345' (length
    ''' 6), Mid(…, 2, 3) = '123' and Mid(…, 5, 2) = '45', so the result is '123.45'; 100 gives
    ''' '1.00'. Values of 99 or less return no text.
    ''' </summary>
    Private Function TotalPriceStr(ByVal TotalPrice As Long) As String
        If TotalPrice > 99 Then
            TotalPriceStr = Mid$(Str(TotalPrice), 2, Len(Str(TotalPrice)) - 3) & "." & _
                Mid$(Str(TotalPrice), Len(Str(TotalPrice)) - 1, 2)
        Else
            TotalPriceStr = ""
        End If
    End Function

    ''' <summary>
    ''' Bound to CellClick, so a click on any cell fires it. A negative RowIndex is a header click
    ''' and is ignored.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
            Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' The row is taken from CurrentCell, not from e.RowIndex.
        y = DataGridView1.CurrentCell.RowIndex
        DataGridView1.Rows(y).Selected = True

        Gase = DataGridView1.Rows(y).Cells(3).Value
        get1 = DataGridView1.Rows(y).Cells(4).Value
        ' Sign is rebuilt here as the row's total, k + Sign, from grid columns 1 and 2 with Val.
        Sign = Val(DataGridView1.Rows(y).Cells(1).Value) + Val(DataGridView1.Rows(y).Cells(2).Value)

        ' Counts checkboxC controls in Form35.Controls into a 32-wide grid: x wraps from 33 back
        ' to 1 and y advances. So y = 9 covers the 257th to 288th checkboxC, which relies on the
        ' collection listing them row by row.
        y = 1 'Rows
        x = 0 'Columns
        For Each form45Itm As Control In Form35.Controls
            If form45Itm.GetType Is GetType(checkboxC) Then
                x = x + 1
                If x = 33 Then
                    x = 1
                    y = y + 1
                End If

                If y = 9 And x > 0 And x < 33 Then
                    With DirectCast(form45Itm, CheckBox)
                        ' In that row, a box is checked when its position equals Gase or get1, or
                        ' its position minus 20 equals the total; every other box is cleared. A
                        ' total of 7 checks box 27, matching the x - 20 offset Form45_Load uses
                        ' when reading row 9 of XYmarks.
                        If x = Gase Or x = get1 Or x - 20 = Sign Then
                            .Checked = True
                        Else
                            .Checked = False
                        End If
                    End With

                End If
            End If
        Next
        ' Busy stays -1 for the whole wait and returns to 0 just before the form closes.
        Busy = -1
        Form35.Button2.Visible = False
        If Form32.Visible Then Form32.Close()
        Form35.Label1.Text = "המתן"
        Form1.clear()
        Form35.UpdateData()
        ' Tmr1 starts with a 100 ms interval; its ticks are handled during the DoEvents loops
        ' below.
        Tmr1.Interval = 100
        Tmr1.Start()
        ' DateAndTime.Timer counts seconds since midnight and restarts at 0. Waiting out the day's
        ' last five seconds keeps the deadline Timer + 3 below a value the clock can still reach.
        Do While TimeOfDay > #11:59:55 PM#
            Application.DoEvents()
        Loop
        Dim VbStartWait As Single
        VbStartWait = DateAndTime.Timer + 3

        ' Waits about three seconds, while Application.DoEvents keeps the UI and timer events
        ' running.
        Do Until DateAndTime.Timer > VbStartWait
            Application.DoEvents()
        Loop
        Busy = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Drops both tables back to 2x2 before closing.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ReDim TblToShow(1, 1)
        ReDim TmpTblToShow(1, 1)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Form45_Closing also shrinks the tables, so they are reset whichever way the form closes.
    ''' </summary>
    Private Sub Form45_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ReDim TblToShow(1, 1)
        ReDim TmpTblToShow(1, 1)
    End Sub


    ''' <summary>
    ''' Rebuilds the list from the current marks with exactly the steps of Form45_Load. The two
    ''' copies must stay identical, including which shared fields they reset.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim SpecificSign As Integer
        Dim SignMax As Integer
        Dim SignMin As Integer
        Dim TotalPrice As Long
        Dim RowPrice As Long


        Label3.Visible = False
        Form35.UpdateData()
        g = 0 'per ticket number of marked games
        ' g and k are reset here because the previous build's sort left k holding a row index.
        k = 0 'per ticket number of marked iznai-paz
        For y = 2 To 8
            For x = 11 To 20
                If XYmarks(x, y) And XYmarks(x + 10, y) Then
                    k = k + 1
                ElseIf XYmarks(x, y) Then
                    g = g + 1
                End If
            Next
        Next
        If XYmarks(8, 1) Or XYmarks(9, 1) Or XYmarks(10, 1) Or XYmarks(11, 1) _
            Or XYmarks(16, 1) Or XYmarks(17, 1) Then 'INTERNATIONALI
            SignMin = 7 - k
            SignMax = 9 - k
        ElseIf XYmarks(22, 1) Or XYmarks(27, 1) Then 'lotto
            SignMin = 5 - k
            SignMax = 12 - k
        End If
        For x = 25 To 32
            ' As in Form45_Load, the rightmost marked box in row 9 wins and sets a single total.
            If XYmarks(x, 9) Then 'SPECIFIC SIGN
                SignMin = x - 20 - k
                SignMax = SignMin
            End If
        Next
        If SignMin > Module1.SignMax Then SignMin = Module1.SignMax
        If SignMax > Module1.SignMax Then SignMax = Module1.SignMax
        If SignMin = 0 Then SignMin = Module1.SignMin
        If SignMax = 0 Then SignMax = Module1.SignMax
        If SignMin = 0 Then
            Label2.Text = "חוסר התאמה בין סוג הטופס לקבועים"
            DataGridView1.Visible = False
            Exit Sub
        End If
        Keno = 0
        For x = 8 To 11
            If XYmarks(x, 1) Then
                If x = 8 Then
                    Keno = 2
                ElseIf x = 9 Then
                    Keno = 3
                ElseIf x = 10 Then
                    Keno = 5
                ElseIf x = 11 Then
                    Keno = 7
                End If
                ' Assigning the end value ends the loop after this pass, so Keno comes from the
                ' lowest marked box.
                x = 11
            End If
        Next
        L777 = 0
        For x = 16 To 17
            If XYmarks(x, 1) Then
                If x = 16 Then
                    L777 = 1
                ElseIf x = 17 Then
                    L777 = 3
                End If
                x = 17
            End If
        Next

        Loto = 0
        If XYmarks(22, 1) Then
            Loto = 2
        ElseIf XYmarks(27, 1) Then
            Loto = 1
        End If

        If Loto Then
            i = 0
            SpecificSign = 0
            For y = 2 To 5
                For x = 31 To 32
                    If y > 2 Or x > 31 Then
                        i = i + 1
                        If i > 0 Then
                            If XYmarks(x, y) Then
                                SpecificSign = SpecificSign + 1
                            End If
                        End If
                    End If
                Next
            Next
            ' SpecificSign, counted just above, is replaced by 7 only when the range covers total
            ' 7 and fewer than four cells are marked.
            If k + SignMin <= 7 And k + SignMax >= 7 Then
                If SpecificSign < 4 Then
                    SpecificSign = 7
                    Label3.Visible = True
                End If
            End If
        End If

        If Keno Then
            TotalPrice = Keno * 100
        ElseIf L777 Then
            TotalPrice = 700
        ElseIf Loto = 1 Then
            TotalPrice = (LotoPrice * 100)
        ElseIf Loto = 2 Then
            TotalPrice = (LotoPrice * 100) * 2
        End If

        ' Counting pass; it must accept the same triples as the fill pass below so the arrays are
        ' large enough.
        Combinations = 0
        If g <= 37 Then
            For Sign = SignMin To SignMax
                For get1 = Get1Min To Sign
                    For Gase = get1 To GaseMax
                        If FirstRecNew(g, Sign, Gase, get1, 1) Then
                            Combinations = Combinations + 1
                        End If
                    Next
                Next
            Next
        ElseIf k >= 4 And k <= 6 Then
            Combinations = Combinations + 1
        End If

        If Combinations = 0 Then
            Label2.Text = "סמן בטופס מספרים לשיטות נחש/קבל"
            DataGridView1.Visible = False
            Exit Sub
        Else
            Label2.Text = "בחר מהרשימה שיטה לביצוע"
            DataGridView1.Visible = True
            ReDim TmpTblToShow(Combinations, 6)
            ReDim TblToShow(Combinations, 6)
        End If
        Combinations = 0
        If g <= 37 Then
            For Sign = SignMin To SignMax
                For get1 = Get1Min To Sign
                    For Gase = get1 To GaseMax
                        If FirstRecNew(g, Sign, Gase, get1, 1) Then
                            TmpTblToShow(Combinations, 0) = g
                            TmpTblToShow(Combinations, 1) = k
                            TmpTblToShow(Combinations, 2) = Sign
                            TmpTblToShow(Combinations, 3) = Gase
                            TmpTblToShow(Combinations, 4) = get1
                            TmpTblToShow(Combinations, 5) = FirstRecNew(g, Sign, Gase, get1, 1)
                            ' Odd lotto counts at total 6 are rounded up to even before pricing,
                            ' as in Form45_Load.
                            If Loto > 0 And k + Sign = 6 Then
                                If TmpTblToShow(Combinations, 5) Mod 2 = 1 Then
                                    TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) + 1
                                End If
                            End If
                            If (Loto = 1 Or Loto = 2) And k + Sign = 6 Then 'LOTO

                                RowPrice = TotalPrice * TmpTblToShow(Combinations, 5)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 7 Then 'LOTO 7
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * SpecificSign * 7)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 8 Then 'LOTO 7
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 28)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 7
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 8
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 10 Then 'LOTO 9
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 210)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 11 Then 'LOTO 10
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 462)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 12 Then 'LOTO 11
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 924)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 5 Then
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 32)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1))
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 8)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                                RowPrice = (TotalPrice * FirstRecNew(g, Sign, Gase, get1, 1) * 36)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            End If


                            Combinations = Combinations + 1
                        ElseIf Sign = 6 And get1 = 6 And Gase = 6 And g <= 21 Then  'MAPPED
                            TmpTblToShow(Combinations, 0) = g
                            TmpTblToShow(Combinations, 1) = k
                            TmpTblToShow(Combinations, 2) = Sign
                            TmpTblToShow(Combinations, 3) = Gase
                            TmpTblToShow(Combinations, 4) = get1
                            If g = 17 Then
                                TmpTblToShow(Combinations, 5) = 12376
                            ElseIf g = 18 Then
                                TmpTblToShow(Combinations, 5) = 18564
                            ElseIf g = 19 Then
                                TmpTblToShow(Combinations, 5) = 27132
                            ElseIf g = 20 Then
                                TmpTblToShow(Combinations, 5) = 38760
                            ElseIf g = 21 Then
                                TmpTblToShow(Combinations, 5) = 54264
                            End If
                            If (Loto = 1 Or Loto = 2) And k + Sign = 6 Then 'LOTO
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5))
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 7 Then 'LOTO 7
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * SpecificSign * 7)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 8 Then 'LOTO 7
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 28)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 7
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 9 Then 'LOTO 8
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 84)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 10 Then 'LOTO 9
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 210)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 11 Then 'LOTO 10
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 462)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 12 Then 'LOTO 11
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 924)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Loto = 1 Or Loto = 2) And k + Sign = 5 Then
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 32)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5))
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 8)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 36)
                                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
                            End If
                            Combinations = Combinations + 1
                        End If
                    Next
                Next
            Next
        ElseIf k = 6 Then
            TmpTblToShow(Combinations, 0) = g
            TmpTblToShow(Combinations, 1) = k
            TmpTblToShow(Combinations, 2) = 1
            TmpTblToShow(Combinations, 3) = 1
            TmpTblToShow(Combinations, 4) = 1
            TmpTblToShow(Combinations, 5) = 1
            For j = 0 To 0
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) * (g - j)
            Next
            For j = 1 To 1
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) / j
            Next
            Sign = 1
            If (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                RowPrice = (TotalPrice * Val(TmpTblToShow(Combinations, 5)))
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 8)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 36)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            End If

            Combinations = Combinations + 1
        ElseIf k = 5 Then
            TmpTblToShow(Combinations, 0) = g
            TmpTblToShow(Combinations, 1) = k
            TmpTblToShow(Combinations, 2) = 2
            TmpTblToShow(Combinations, 3) = 2
            TmpTblToShow(Combinations, 4) = 2
            TmpTblToShow(Combinations, 5) = 1
            For j = 0 To 1
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) * (g - j)
            Next
            For j = 1 To 2
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) / j
            Next
            Sign = 2
            If (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5))
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 8)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                RowPrice = (TotalPrice * TmpTblToShow(Combinations, 5) * 36)
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            End If
            Combinations = Combinations + 1
        ElseIf k = 4 Then
            TmpTblToShow(Combinations, 0) = g
            TmpTblToShow(Combinations, 1) = k
            TmpTblToShow(Combinations, 2) = 3
            TmpTblToShow(Combinations, 3) = 3
            TmpTblToShow(Combinations, 4) = 3
            TmpTblToShow(Combinations, 5) = 1
            For j = 0 To 2
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) * (g - j)
            Next
            For j = 1 To 3
                TmpTblToShow(Combinations, 5) = TmpTblToShow(Combinations, 5) / j
            Next
            Sign = 3
            If (Keno > 0 Or L777 > 0) And k + Sign = 7 Then '777
                RowPrice = TotalPrice * (TmpTblToShow(Combinations, 5))
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 8 Then '777
                RowPrice = TotalPrice * TmpTblToShow(Combinations, 5) * 8
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            ElseIf (Keno > 0 Or L777 > 0) And k + Sign = 9 Then '777
                RowPrice = TotalPrice * TmpTblToShow(Combinations, 5) * 36
                TmpTblToShow(Combinations, 6) = TotalPriceStr(RowPrice)
            End If
            Combinations = Combinations + 1
        End If
        i = Combinations
        Combinations = 0
        ' Same price-descending selection sort as in Form45_Load; unpriced rows drop out.
        Do 'BIG LOOP',SORTING
            TmpTurim = 0
            k = -1
            For j = 0 To i - 1
                If Val(TmpTblToShow(j, 6)) > TmpTurim Then
                    TmpTurim = Val(TmpTblToShow(j, 6))
                    k = j
                End If
            Next
            If k > -1 Then
                TblToShow(Combinations, 0) = TmpTblToShow(k, 0)
                TblToShow(Combinations, 1) = TmpTblToShow(k, 1)
                TblToShow(Combinations, 2) = TmpTblToShow(k, 2)
                TblToShow(Combinations, 3) = TmpTblToShow(k, 3)
                TblToShow(Combinations, 4) = TmpTblToShow(k, 4)
                TblToShow(Combinations, 5) = TmpTblToShow(k, 5)
                TblToShow(Combinations, 6) = TmpTblToShow(k, 6)
                TmpTblToShow(k, 6) = 0
                Combinations = Combinations + 1
            Else
                Exit Do
            End If
        Loop
        ' Row count comes from the sort, so only priced rows are displayed.
        DataGridView1.RowCount = Combinations
        DataGridView1.ColumnCount = 7
        If Combinations > 0 Then DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue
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
            If i Mod 2 <> 0 Then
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
