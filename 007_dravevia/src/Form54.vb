' Shows each slip of the shared set (LastForm slips, MaxGame outcome digits per slip in T0Dat,
' stakes in ShkalimPerForm) in a grid with its odds and payout. The user can delete slips, edit
' stakes or apply one of four filters. Load snapshots the shared state, ShowData rebuilds the grid
' and LineToForm from it, and calculet fills the summary labels and text boxes from the grid. Grid
' edits are applied by UpDateData through Button2 or the next checkbox click, Button3 runs the
' rule chosen by Filter, and Button1 or closing the form restores the snapshot. Form58 stays
' disabled while this form is open.
Imports System.Windows.Forms.DataGridView

Public Class Form54
    ''' <summary>
    ''' The Original fields hold the slip count, stakes and outcome string as they were on Load;
    ''' Button1 and the Closing handler copy them back into the shared state.
    ''' </summary>
    Dim OriginalLastform As Integer
    Dim OriginalShkalimPerForm(1) As Integer
    ''' <summary>
    ''' Filter is 0 when no rule is chosen, otherwise 1 to 4. It picks the branch Button3 runs and
    ''' is also the position, among the checkboxC controls in Me.Controls order, of the one box
    ''' shown checked.
    ''' </summary>
    Dim Filter As Integer
    Dim OriginalT0Dat As String
    ''' <summary>
    ''' LineToForm is 1-based: LineToForm(k) is the odds of slip k, shown in grid row k-1. ShowData
    ''' and UpDateData size and fill it.
    ''' </summary>
    Dim LineToForm(1) As Single
    '******************************
    Private Sub Form54_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Closing puts back the snapshot taken on Load, so the shared slip set leaves this form as
        ' it entered, and Form1 is pointed at slip 1 of the restored count.
        Label1.Text = ""
        LastForm = OriginalLastform
        T0Dat = OriginalT0Dat
        For i = 1 To LastForm
            ShkalimPerForm(i) = OriginalShkalimPerForm(i)
        Next
        Form1.VScrollBar1.Maximum = LastForm
        form = 1
        Form1.VScrollBar1.Value = form
        Form1.Label25.Text = Str(form)
        Form58.Enabled = True
    End Sub
    Private Sub MouseClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then '   כאשר עושים לחיצת עכבר
            ' Pending grid edits (Button2 shown) are applied before the filter choice changes, so
            ' the summary boxes reflect the edited stakes.
            If Button2.Visible = True Then
                UpDateData()
                calculet()
                Button2.Visible = False
            End If
            If Button1.Visible = False Then
                Button1.Visible = True
            End If
            ' The click has already toggled one box. This pass finds it: a box other than the
            ' current Filter that is now checked becomes the new Filter, while the current box
            ' found unchecked clears Filter to 0. Example: Filter 2 and the third box clicked
            ' gives Filter 3.
            Dim j As Integer = 0
            For Each con As Control In Me.Controls
                If con.[GetType]() Is GetType(checkboxC) Then
                    Dim Cb As checkboxC = CType(con, checkboxC)
                    j = j + 1
                    If j <> Filter Then
                        If Cb.Checked = True Then
                            Filter = j
                            Exit For
                        End If
                    Else
                        If Cb.Checked = False Then
                            Filter = 0
                            Exit For
                        End If
                    End If
                End If
            Next
            ' Second pass leaves at most one box checked, the one at position Filter.
            j = 0
            For Each con As Control In Me.Controls
                If con.[GetType]() Is GetType(checkboxC) Then
                    j = j + 1
                    If j <> Filter Then
                        Dim Cb As checkboxC = CType(con, checkboxC)
                        Cb.Checked = False
                    End If
                End If
            Next
        End If
        ' Button3, which runs the chosen filter, is offered only while Filter is non-zero.
        If Filter <> 0 Then
            Button3.Visible = True
        Else
            Button3.Visible = False
        End If
    End Sub
    Private Sub Form54_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form58.Enabled = False
        For Each con As Control In Me.Controls
            If TypeOf con Is CheckBox Then
                ' MouseClicked is attached to each control that is a CheckBox.
                AddHandler con.MouseClick, AddressOf MouseClicked
            End If
        Next
        Label1.Text = ""
        ' Snapshot for Button1 and Closing. ReDim sizes the stake copy to LastForm so indexes 1 to
        ' LastForm line up with ShkalimPerForm.
        OriginalLastform = LastForm
        OriginalT0Dat = T0Dat
        ReDim OriginalShkalimPerForm(LastForm)
        For i = 1 To LastForm
            OriginalShkalimPerForm(i) = ShkalimPerForm(i)
        Next
        ' Columns are 0 delete text, 1 slip number, 2 payout, 3 odds text and 4 stake; ShowData,
        ' UpDateData and calculet all rely on these indexes.
        DataGridView1.ColumnCount = 5
        DataGridView1.Columns(0).Name = "מחק טופס"
        DataGridView1.Columns(1).Name = "טופס"
        DataGridView1.Columns(2).Name = "החזר"
        DataGridView1.Columns(3).Name = "יחס"
        DataGridView1.Columns(4).Name = "מחיר לטופס"
        ' Header colors set below only take effect with visual styles for headers turned off.
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.TopLeftHeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)
        For i = 0 To 4
            DataGridView1.Columns(i).HeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)
            DataGridView1.Columns(i).HeaderCell.Style.Font = _
             New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
            DataGridView1.Columns(i).SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(i).HeaderCell.Style.ForeColor = Color.Red
        Next
        DataGridView1.Columns(0).Width = 60
        DataGridView1.Columns(1).Width = 60
        DataGridView1.Columns(2).Width = 80
        DataGridView1.Columns(3).Width = 80
        DataGridView1.Columns(4).Width = 80
        DataGridView1.DefaultCellStyle.Font = _
            New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point)
        DataGridView1.RowHeadersVisible = False ' set it to false if not needed
        ' ShowData fills the grid and LineToForm, then calculet reads both. calculet writes the
        ' text boxes, whose TextChanged handlers show Button1 and Button3 and set Filter, so the
        ' lines after it hide the buttons and clear Filter again.
        ShowData()
        calculet()
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        Filter = 0
        UpDateCheckboxC()
    End Sub
    ''' <summary>
    ''' Any cell click marks the grid as edited, showing Button2 to apply and Button1 to restore. A
    ''' click in column 0 deletes that slip.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If Not Button2.Visible = True Then
            Button2.Visible = True
        End If
        If Button1.Visible = False Then
            Button1.Visible = True
        End If
        Dim row As Integer
        Dim column As Integer
        row = DataGridView1.CurrentCell.RowIndex
        column = DataGridView1.CurrentCell.ColumnIndex
        If column = 0 Then
            ' Deletion needs at least two rows, so the last remaining slip is never deleted.
            If DataGridView1.RowCount > 1 Then
                If row < DataGridView1.RowCount - 1 Then
                    ' Rows below the deleted one move up by one. Grid row i matches slip i+1,
                    ' hence the +1 and +2 indexes into the 1-based arrays, and column 1 is
                    ' renumbered.
                    For i = row To DataGridView1.RowCount - 2
                        For j = 0 To 4
                            DataGridView1.Rows(i).Cells(j).Value = DataGridView1.Rows(i + 1).Cells(j).Value
                        Next
                        ShkalimPerForm(i + 1) = ShkalimPerForm(i + 2)
                        LineToForm(i + 1) = LineToForm(i + 2)
                        DataGridView1.Rows(i).Cells(1).Value = i + 1
                    Next
                    ' The Mid statement overwrites T0Dat from the deleted slip's block with
                    ' everything after it, shifting later blocks back by MaxGame characters. Mid
                    ' never changes the string's length, so the old last block stays past the new
                    ' end. Example with MaxGame 3: deleting row 0 of "aaabbbccc" gives
                    ' "bbbcccccc".
                    Mid(T0Dat, row * MaxGame + 1) = Mid(T0Dat, (row + 1) * MaxGame + 1)
                    DataGridView1.Rows(row).Cells(column).Selected = False
                    LastForm = LastForm - 1
                    DataGridView1.RowCount = LastForm
                Else
                    ' Deleting the bottom row needs no shifting; only the count drops, and array
                    ' entries past the new LastForm keep their old values.
                    DataGridView1.Rows(row).Cells(column).Selected = False
                    LastForm = LastForm - 1
                    DataGridView1.RowCount = LastForm
                End If
            End If
        End If
        ' Filter is cleared after any grid click, which unchecks every box.
        Filter = 0
        UpDateCheckboxC()
    End Sub
    '****************************************************************
    Private Sub calculet()
        ' Writing the text boxes below fires their TextChanged handlers, which overwrite Filter;
        ' the value is saved here and put back at the end.
        Dim f As Integer = Filter
        Dim SumShekel As Integer = 0
        Dim MinPerform As Single = 100000
        Dim MaxPerform As Single = 0
        Dim MinRoyah As Integer = 100000
        Dim maxRoyah As Integer = 0
        For i = 0 To LastForm - 1
            SumShekel = SumShekel + Val(DataGridView1.Rows(i).Cells(4).Value)
            If LineToForm(i + 1) < MinPerform Then MinPerform = LineToForm(i + 1)
            If LineToForm(i + 1) > MaxPerform Then MaxPerform = LineToForm(i + 1)
            If Val(DataGridView1.Rows(i).Cells(2).Value) < MinRoyah Then MinRoyah = Val(DataGridView1.Rows(i).Cells(2).Value)
            If Val(DataGridView1.Rows(i).Cells(2).Value) > maxRoyah Then maxRoyah = Val(DataGridView1.Rows(i).Cells(2).Value)
        Next
        Label15.Text = LastForm
        Label9.Text = SumShekel
        Label12.Text = MinRoyah - SumShekel
        Label13.Text = maxRoyah - SumShekel
        ' Odds are shown with two decimals by cutting Str of odds times 100. Example: 2.5 gives
        ' Int 250 and Str " 250" (Str adds a leading space for positives), then " 2" + "." + "50"
        ' = " 2.50".
        Dim str1 = Str(Int(MinPerform * 100))
        str1 = Mid(str1, 1, Len(str1) - 2) + "." + Mid(str1, Len(str1) - 1, 2)
        TextBox1.Text = str1
        str1 = Str(Int(MaxPerform * 100))
        str1 = Mid(str1, 1, Len(str1) - 2) + "." + Mid(str1, Len(str1) - 1, 2)
        TextBox2.Text = str1
        TextBox3.Text = MinRoyah
        TextBox4.Text = maxRoyah
        ' TextBox5 and TextBox6 both start at the current worst-case net result, the figure the
        ' filter 3 and filter 4 targets are read from.
        TextBox5.Text = MinRoyah - SumShekel
        TextBox6.Text = MinRoyah - SumShekel
        Filter = f
        UpDateCheckboxC()
    End Sub
    '*********************************         
    Private Sub ShowData()
        DataGridView1.RowCount = LastForm
        ReDim LineToForm(LastForm)
        For i = 0 To LastForm - 1
            DataGridView1.Rows(i).Height = 20
            DataGridView1.Rows(i).Cells(0).Value = "מחק"
            DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Red
            DataGridView1.Rows(i).Cells(1).Value = i + 1
            DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Blue
            Dim per As Single = 1
            Dim goa As Integer = 0
            ' Slip i occupies characters i*MaxGame+1 to i*MaxGame+MaxGame of T0Dat, and goa counts
            ' games 1 to MaxGame within it. A digit whose Val is 0 skips the game. Example: two
            ' games with factors 1.5 and 2 give odds 3, and a stake of 20 gives payout 60.
            For j = i * MaxGame + 1 To i * MaxGame + MaxGame
                goa = goa + 1
                If Val(Mid(T0Dat, j, 1)) <> 0 Then
                    per = per * Lines2(WinerGame2(goa, 2) - 1, WinerGame2(goa, 1), Val(Mid(T0Dat, j, 1)))
                End If
            Next
            LineToForm(i + 1) = per
            DataGridView1.Rows(i).Cells(2).Value = Int(per * ShkalimPerForm(i + 1))
            DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            Dim str1 = Str(Int(per * 100))
            str1 = Mid(str1, 1, Len(str1) - 2) + "." + Mid(str1, Len(str1) - 1, 2)
            DataGridView1.Rows(i).Cells(3).Value = str1
            DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue
            DataGridView1.Rows(i).Cells(4).Value = ShkalimPerForm(i + 1)
            DataGridView1.Rows(i).Cells(4).Style.ForeColor = Color.Blue
        Next
    End Sub
    '******************************************
    Private Sub UpDateData()
        Label1.Text = ""
        LastForm = DataGridView1.RowCount
        ReDim Preserve LineToForm(LastForm)
        For i = 0 To LastForm - 1
            ShkalimPerForm(i + 1) = Val(DataGridView1.Rows(i).Cells(4).Value)
            ' A stake must be at least 10 and a multiple of 10. A value such as 25 or 5 is already
            ' stored when this check stops the pass with the slip number in Label1, and later rows
            ' keep their old figures.
            If ShkalimPerForm(i + 1) < 10 Or ShkalimPerForm(i + 1) Mod 10 <> 0 Then
                Label1.Text = Str(i + 1) + " תקן מחיר בטופס "
                Exit Sub
            End If
            Dim per As Single = 1
            Dim goa As Integer = 0
            For j = i * MaxGame + 1 To i * MaxGame + MaxGame
                goa = goa + 1
                If Val(Mid(T0Dat, j, 1)) <> 0 Then
                    per = per * Lines2(WinerGame2(goa, 2) - 1, WinerGame2(goa, 1), Val(Mid(T0Dat, j, 1)))
                End If
            Next
            LineToForm(i + 1) = per
            DataGridView1.Rows(i).Cells(2).Value = Int(per * ShkalimPerForm(i + 1))
            DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
            ' As in ShowData, the odds are written with two decimals.
            Dim str1 = Str(Int(per * 100))
            str1 = Mid(str1, 1, Len(str1) - 2) + "." + Mid(str1, Len(str1) - 1, 2)
            DataGridView1.Rows(i).Cells(3).Value = str1
            DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue
        Next
    End Sub
    '*************************
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' calculet runs even when UpDateData stopped on a bad stake, so the summary reflects
        ' whatever was recomputed.
        UpDateData()
        calculet()
        Form1.VScrollBar1.Maximum = LastForm
        form = 1
        Form1.VScrollBar1.Value = form
        Form1.Label25.Text = Str(form)
        Button2.Visible = False
    End Sub
    '**********************************
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Undoes every change since Load: the snapshot is copied back, the grid and summary are
        ' rebuilt, and buttons and Filter return to their Load state.
        Label1.Text = ""
        LastForm = OriginalLastform
        T0Dat = OriginalT0Dat
        For i = 1 To LastForm
            ShkalimPerForm(i) = OriginalShkalimPerForm(i)
        Next
        ShowData()
        calculet()
        Form1.VScrollBar1.Maximum = LastForm
        form = 1
        Form1.VScrollBar1.Value = form
        Form1.Label25.Text = Str(form)
        Button2.Visible = False
        Button1.Visible = False
        Button3.Visible = False
        Filter = 0
        UpDateCheckboxC()
    End Sub
    '***********************************
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Editing either odds bound selects filter 1. Writes from calculet also land here, which
        ' is why calculet restores Filter afterwards.
        If Button3.Visible = False Then Button3.Visible = True
        If Button1.Visible = False Then Button1.Visible = True
        Filter = 1
        UpDateCheckboxC()
    End Sub
    '***********************************
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Button3.Visible = False Then Button3.Visible = True
        If Button1.Visible = False Then Button1.Visible = True
        Filter = 1
        UpDateCheckboxC()
    End Sub
    '***********************************
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Editing either payout bound selects filter 2.
        If Button3.Visible = False Then Button3.Visible = True
        If Button1.Visible = False Then Button1.Visible = True
        Filter = 2
        UpDateCheckboxC()
    End Sub
    '***********************************
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If Button3.Visible = False Then Button3.Visible = True
        If Button1.Visible = False Then Button1.Visible = True
        Filter = 2
        UpDateCheckboxC()
    End Sub
    '***********************************
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Editing the target net result in TextBox5 selects filter 3, which drops slips.
        If Button3.Visible = False Then Button3.Visible = True
        If Button1.Visible = False Then Button1.Visible = True
        Filter = 3
        UpDateCheckboxC()
    End Sub
    '***********************************
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        ' Editing the target in TextBox6 selects filter 4, which recomputes stakes.
        If Button3.Visible = False Then Button3.Visible = True
        If Button1.Visible = False Then Button1.Visible = True
        Filter = 4
        UpDateCheckboxC()
    End Sub
    '******************************************
    Private Sub UpDateCheckboxC()
        ' Checks only the checkboxC at position Filter, counting those controls in Me.Controls
        ' order; Filter 0 unchecks all of them.
        Dim j As Integer = 0
        For Each con As Control In Me.Controls
            If con.[GetType]() Is GetType(checkboxC) Then
                j = j + 1
                If j <> Filter Then
                    Dim Cb As checkboxC = CType(con, checkboxC)
                    Cb.Checked = False
                Else
                    Dim Cb As checkboxC = CType(con, checkboxC)
                    Cb.Checked = True
                End If
            End If
        Next
    End Sub
    'ON click של זריקת טפסים###################################################
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Arrays are sized LastForm+1 so 1-based slip indexes fit. Each branch, on success,
        ' redraws through ShowData and calculet and resets Form1 to slip 1; on failure it sets
        ' Label1 and leaves the slips as they were.
        Dim num(LastForm) As Integer
        Dim LineToForm2(LastForm) As Single
        Dim ShkalimPerForm2(LastForm) As Single
        Dim i, j As Integer
        Dim CountNeed As Single
        Dim Newlastform As Integer
        Dim x As Single
        Dim n As Single
        Dim str1 As String
        Label1.Text = ""
        'פילטר לפי יחס##########################################################
        Dim INT1 As Integer
        Dim SuperMaxNeed As Single
        ' Filter 1 keeps slips whose odds run from TextBox1 up to, but not including, TextBox2
        ' plus 1. Example: bounds 2 and 4 keep odds 2 to 4.99 and drop 5. The first pass only
        ' counts, so an empty result changes nothing.
        If Filter = 1 Then
            Newlastform = 0
            For i = 1 To LastForm
                If LineToForm(i) >= Val(TextBox1.Text) And LineToForm(i) < Val(TextBox2.Text) + 1 Then Newlastform = Newlastform + 1
            Next
            If Newlastform = 0 Then
                Label1.Text = ".לא בוצע! - לא נותרו טפסים"
                Exit Sub
            End If
            ' Compaction in place: the write index Newlastform never passes the read index i, so
            ' no slip is overwritten before it is read, and kept slips stay in order with their
            ' T0Dat blocks.
            Newlastform = 0
            For i = 1 To LastForm
                If LineToForm(i) >= Val(TextBox1.Text) And LineToForm(i) < Val(TextBox2.Text) + 1 Then
                    Newlastform = Newlastform + 1
                    LineToForm(Newlastform) = LineToForm(i)
                    ShkalimPerForm(Newlastform) = ShkalimPerForm(i)
                    Mid(T0Dat, (Newlastform - 1) * MaxGame + 1, MaxGame) = Mid(T0Dat, (i - 1) * MaxGame + 1, MaxGame)
                End If
            Next
            LastForm = Newlastform
            ShowData()
            calculet()
            Form1.VScrollBar1.Maximum = LastForm
            form = 1
            Form1.VScrollBar1.Value = form
            Form1.Label25.Text = Str(form)
            'פילטר לפי החזר#########################################################
        ElseIf Filter = 2 Then
            ' Filter 2 uses the same two passes on the unrounded payout, odds × stake, bounded by
            ' TextBox3 and TextBox4 plus 1.
            Newlastform = 0
            For i = 1 To LastForm
                If LineToForm(i) * ShkalimPerForm(i) >= Val(TextBox3.Text) And LineToForm(i) * ShkalimPerForm(i) < Val(TextBox4.Text) + 1 Then Newlastform = Newlastform + 1
            Next
            If Newlastform = 0 Then
                Label1.Text = ".לא בוצע! - לא נותרו טפסים"
                Exit Sub
            End If
            Newlastform = 0
            For i = 1 To LastForm
                If LineToForm(i) * ShkalimPerForm(i) >= Val(TextBox3.Text) And LineToForm(i) * ShkalimPerForm(i) < Val(TextBox4.Text) + 1 Then
                    Newlastform = Newlastform + 1
                    LineToForm(Newlastform) = LineToForm(i)
                    ShkalimPerForm(Newlastform) = ShkalimPerForm(i)
                    Mid(T0Dat, (Newlastform - 1) * MaxGame + 1, MaxGame) = Mid(T0Dat, (i - 1) * MaxGame + 1, MaxGame)
                End If
            Next
            LastForm = Newlastform
            ShowData()
            calculet()
            Form1.VScrollBar1.Maximum = LastForm
            form = 1
            Form1.VScrollBar1.Value = form
            Form1.Label25.Text = Str(form)
            'פילטר החזר מינימלי############################################################
        ElseIf Filter = 3 Then
            ' Builds num(1..LastForm) as slip indexes in falling odds order. Each round finds the
            ' largest odds below the previous value and appends every slip with exactly that odds,
            ' so ties stay in index order. Example: odds 3, 5, 3 give num = 2, 1, 3.
            Dim S As Single
            S = 0
            Dim temp2 As Single = 1000000
            n = 0
            While n < LastForm
                For i = 1 To LastForm
                    If LineToForm(i) > S And LineToForm(i) < temp2 Then S = LineToForm(i)
                Next
                temp2 = S
                For i = 1 To LastForm
                    If LineToForm(i) = temp2 Then
                        n = n + 1
                        num(n) = i
                    End If
                Next
                S = 0
            End While
            Dim MaxRoyah As Single = Val(TextBox5.Text)
            Dim RoyahNote As Single = 0
            Dim ModularSkal As Single = 0
            Dim MinPayout As Single = Single.MaxValue
            n = LastForm
            ' Walks the slips from the highest odds, adding each stake to a running cost. Slips
            ' are kept until the smallest payout among them minus that cost falls below the target.
            ' Example with target 0 and stakes of 10: odds 5 gives 40, odds 3 gives 10 and odds 1.5
            ' gives -15, so n = 2. Setting i to LastForm ends the For.
            For i = 1 To LastForm
                ModularSkal = ModularSkal + ShkalimPerForm(num(i))
                If LineToForm(num(i)) * ShkalimPerForm(num(i)) < MinPayout Then MinPayout = LineToForm(num(i)) * ShkalimPerForm(num(i))
                RoyahNote = MinPayout - ModularSkal
                If RoyahNote < MaxRoyah Then
                    n = i - 1
                    i = LastForm
                End If
            Next
            If n = 0 Then
                Label1.Text = ".לא בוצע! - לא נותרו טפסים"
                Exit Sub
            End If
            ' Snapshots of T0Dat and the two arrays are needed because slips are reordered, not
            ' just compacted: num(i) can be smaller than i, so reading from the live arrays could
            ' pick up a slot already overwritten.
            str1 = T0Dat
            For i = 1 To LastForm
                LineToForm2(i) = LineToForm(i)
                ShkalimPerForm2(i) = ShkalimPerForm(i)
            Next
            ' The kept slips end up in falling odds order. When no slip fails the target, n stays
            ' LastForm and every slip is kept, only reordered.
            For i = 1 To n
                LineToForm(i) = LineToForm2(num(i))
                ShkalimPerForm(i) = ShkalimPerForm2(num(i))
                Mid(T0Dat, (i - 1) * MaxGame + 1, MaxGame) = Mid(str1, (num(i) - 1) * MaxGame + 1, MaxGame)
            Next
            LastForm = n
            ShowData()
            calculet()
            str1 = ""
            ReDim LineToForm2(1)
            ReDim ShkalimPerForm2(1)
            Form1.VScrollBar1.Maximum = LastForm
            form = 1
            Form1.VScrollBar1.Value = form
            Form1.Label25.Text = Str(form)
        ElseIf Filter = 4 Then
            ' Filter 4 keeps every slip and searches for stakes that give each slip, if it wins, a
            ' net result of at least TextBox6. Original stakes are saved in ShkalimPerForm2 for
            ' the failure paths, and every stake starts at 10.
            For i = 1 To LastForm
                ShkalimPerForm2(i) = ShkalimPerForm(i)
                ShkalimPerForm(i) = 10
            Next
            Dim LastRoyah As Single = Val(TextBox6.Text)
            Dim LastRoyah2 As Single = LastRoyah - 1
            Dim count As Integer = 0
            While LastRoyah2 < LastRoyah
                count = count + 1
                ' Slip i needs a stake s with s × odds − s − others ≥ target, so s = (target +
                ' others) / (odds − 1), using the other stakes as set so far in this round.
                ' Example: target 100, others 30 and odds 3 give 65, rounded up to 70.
                For i = 1 To LastForm
                    CountNeed = 0
                    For j = 1 To LastForm
                        If j <> i Then CountNeed = CountNeed + ShkalimPerForm(j)
                    Next
                    ' 48000 caps a single slip's payout; if the target plus the other stakes
                    ' already exceed it, no stake can meet the target.
                    If LastRoyah + CountNeed > 48000 Then
                        Label1.Text = ".לא בוצע! - אין פתרון, גולש מהזכיה המותרת לטופס בודד"
                        For j = 1 To LastForm
                            ShkalimPerForm(j) = ShkalimPerForm2(j)
                        Next
                        ReDim ShkalimPerForm2(1)
                        Exit Sub
                    End If
                    n = (LastRoyah + CountNeed) / (LineToForm(i) - 1)
                    ShkalimPerForm(i) = n
                    ' Rounding up to a multiple of 10, adding 10 more if still below n, with 10 as
                    ' the minimum, keeps stakes within the rule UpDateData enforces.
                    INT1 = ShkalimPerForm(i) Mod 10
                    If INT1 <> 0 Then
                        ShkalimPerForm(i) = ShkalimPerForm(i) + 10 - INT1
                    End If
                    If ShkalimPerForm(i) < n Then
                        ShkalimPerForm(i) = ShkalimPerForm(i) + 10
                    End If
                    If ShkalimPerForm(i) < 10 Then
                        ShkalimPerForm(i) = 10
                    End If
                Next
                ' After each round the total stake is summed, and LastRoyah2 becomes the smallest
                ' net result over all slips. The loop repeats while that is below the target,
                ' since raising one stake lowers every other slip's net.
                CountNeed = 0
                For j = 1 To LastForm
                    CountNeed = CountNeed + ShkalimPerForm(j)
                Next

                LastRoyah2 = LastRoyah
                For i = 1 To LastForm
                    SuperMaxNeed = LineToForm(i) * ShkalimPerForm(i)
                    If SuperMaxNeed > 48000 Then
                        Label1.Text = ".לא בוצע! - אין פתרון, גולש מהזכיה המותרת לטופס בודד"
                        For j = 1 To LastForm
                            ShkalimPerForm(j) = ShkalimPerForm2(j)
                        Next
                        ReDim ShkalimPerForm2(1)
                        Exit Sub
                    End If
                    ' Stakes above 5010, like payouts above 48000, end the search with the
                    ' original stakes restored.
                    If ShkalimPerForm(i) > 5010 Then
                        Label1.Text = ".לא בוצע! - אין פתרון, השקעה לטופס בודד גדולה מדי"
                        For j = 1 To LastForm
                            ShkalimPerForm(j) = ShkalimPerForm2(j)
                        Next
                        ReDim ShkalimPerForm2(1)
                        Exit Sub
                    End If
                    If SuperMaxNeed - CountNeed < LastRoyah2 Then LastRoyah2 = SuperMaxNeed - CountNeed
                Next
                ' From the second round on, slip 1's net result is compared with the previous
                ' round's, held in x. A value below −10000 that is still falling ends the search
                ' with no solution.
                If count > 1 Then
                    SuperMaxNeed = LineToForm(1) * ShkalimPerForm(1)
                    If SuperMaxNeed - CountNeed < -10000 And SuperMaxNeed - CountNeed < x Then
                        Label1.Text = ".לא בוצע! - אין פתרון"
                        For j = 1 To LastForm
                            ShkalimPerForm(j) = ShkalimPerForm2(j)
                        Next
                        ReDim ShkalimPerForm2(1)
                        Exit Sub
                    End If
                End If
                x = LineToForm(1) * ShkalimPerForm(1) - CountNeed
            End While
            ' Only stakes changed, so ShowData recomputes payouts from the new ShkalimPerForm
            ' while LastForm stays the same.
            ShowData()
            calculet()
            ReDim ShkalimPerForm2(1)
            Form1.VScrollBar1.Maximum = LastForm
            form = 1
            Form1.VScrollBar1.Value = form
            Form1.Label25.Text = Str(form)
        End If
    End Sub
    '######################################################
    '##########################################################
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
    End Sub
End Class
