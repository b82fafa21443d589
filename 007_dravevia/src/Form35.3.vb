' Keeps a grid of custom checkboxes in sync with a fixed-layout byte file, and shows hover help
' for the form's buttons and labels. UpdateData reads the checkbox states into Module1.XYmarks and
' derives game settings (Keno, L777, Loto, MaxNumbers) from row 1 marks. It also lets only one box
' stay marked in a line of row 9 and in row 12, may fill rows 2 to 8 with random numbers, and
' writes the grid and a header back to FileName. Button4_Click unchecks everything and then calls
' UpdateData, so the empty grid is saved before Tmr1 starts. Checkbox positions come from the
' order of Me.Controls, read 32 per row, and every MouseEnter/MouseLeave pair shares the single
' Label93 for its hover text.
Partial Public Class Form35
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the MouseEnter and MouseLeave handlers at the bottom can attach
    ''' through Handles clauses; each handler feeds its ToolTip1 text into Label93.
    ''' </summary>
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents Label338 As System.Windows.Forms.Label
    Friend WithEvents Label337 As System.Windows.Forms.Label
    Friend WithEvents Label336 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Expects FileName to name a file with a four-byte offset at bytes 3 to 6; the file is opened,
    ''' read, rewritten and closed within this call. The checkboxes are the source of truth: file
    ''' bytes are read only to tell newly checked boxes in rows 9 and 12 from ones saved earlier.
    ''' </summary>
    Public Sub UpdateData()
        Dim i, j, FStr, NumRow, Adress As Integer, TmpL, TmpS, Tmp1, Tmp2, Long2 As String, _
        IntNum, IntCol, BoxVers As Integer, FileChar, Variable, Loop1 As String, Num1, Num2, Str1, Num3 As Integer
        Dim Ctrl As Control, dy As Integer
        Dim Numbers(50, 1) As Integer
        ' ReDim without Preserve zeroes the whole shared grid, so any cell not mapped from a
        ' checkbox starts unmarked; only columns 1 to 32 and rows 1 to 13 are used here.
        ReDim Module1.XYmarks(50, 50)
        NumRow = 1
        j = 0
        ' IntCol columns per row and IntNum rows set the grid size for both the checkbox mapping
        ' and the file write.
        IntCol = 32
        IntNum = 13

        ' Checkboxes are numbered in Me.Controls order and wrap every IntCol, so the 33rd checkbox
        ' becomes column 1 of row 2. Checked stores -1 (True) and unchecked stores 0; later tests
        ' treat any nonzero value as marked.
        For Each Ctrl In Me.Controls
            If (Ctrl.GetType Is GetType(checkboxC)) Then
                j = j + 1
                If j > IntCol Then
                    NumRow = NumRow + 1
                    j = 1
                End If
                Dim checkBox As checkboxC = Ctrl
                If checkBox.Checked Then
                    Module1.XYmarks(j, NumRow) = -1
                Else
                    Module1.XYmarks(j, NumRow) = 0
                End If

            End If
        Next

        ' FreeFile supplies a file number not currently in use.
        FreeFl = FreeFile()

        ' Random mode with record length 1 makes each record number a byte position, so
        ' FileGet/FilePut with a one-character fixed-length string (the True argument) move
        ' exactly one byte at the given address.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)
        FileChar = " " '--------Number of works
        Variable = ""
        ' Bytes 3 to 6 are joined into a four-character string and converted by CvI into FStr, the
        ' base offset for every later address.
        For i = 3 To 6
            FileGet(FreeFl, FileChar, i, True)
            Variable = Variable + FileChar
        Next
        FStr = CvI(Variable)
        '---------set read order
        Adress = FStr + 1
        ' The byte right after FStr holds the box version.
        FileGet(FreeFl, FileChar, Adress, True)
        BoxVers = Asc(FileChar)
        TmpL = Space(165)
        ' Both 16 and 116 become 116; IntCol and IntNum keep the 32 and 13 set at the start.
        If BoxVers = 16 Or BoxVers = 116 Then     '------new file type
            BoxVers = 116
            IntCol = 32
            IntNum = 13
        End If
        Mid$(TmpL, 1, 1) = Chr256(BoxVers) '------------save file Version
        Mid$(TmpL, 2, 2) = VersionChr  '------------save file Version
        ' After the version bytes, header bytes 4 to 6 are zeroed, 7 to 24 blanked, byte 25 set to
        ' 1 and 26 to 45 blanked; the rest of the 165 bytes stay spaces.
        Mid$(TmpL, 4, 3) = Chr256(0) + Chr256(0) + Chr256(0)

        Tmp2 = Space(9)
        Mid$(TmpL, 7, 9) = Tmp2

        Long2 = Space(9)
        Mid$(TmpL, 16, 9) = Long2
        Num1 = -1

        Mid$(TmpL, 25, 1) = Chr256(1)
        Loop1 = Space(20)
        Mid$(TmpL, 26, 20) = Loop1

        Variable = Space(9)
        Str1 = 0
        If Variable = Space(9) Then
        Else

        End If
        ' MaxNumbers defaults to 37 and bounds the random draw further down.
        Module1.MaxNumbers = 37
        ' A mark in row 1 at column 8, 9, 10 or 11 selects Keno 2, 3, 5 or 7 and raises the bound
        ' to 70. Setting j to 11 ends the loop, so only the lowest marked column counts.
        For j = 8 To 11
            If Module1.XYmarks(j, 1) Then   '--------check if marked
                If j = 8 Then
                    Module1.Keno = 2
                ElseIf j = 9 Then
                    Module1.Keno = 3
                ElseIf j = 10 Then
                    Module1.Keno = 5
                ElseIf j = 11 Then
                    Module1.Keno = 7
                End If
                Module1.MaxNumbers = 70
                j = 11
            End If
        Next j
        ' Same pattern for columns 16 and 17: L777 becomes 1 or 3 and MaxNumbers becomes 70, with
        ' column 16 winning if both are marked.
        For j = 16 To 17      '----- check marks for 777
            If Module1.XYmarks(j, 1) Then   '--------check if marked
                If j = 16 Then
                    Module1.L777 = 1
                ElseIf j = 17 Then
                    Module1.L777 = 3
                End If
                Module1.MaxNumbers = 70
                j = 17
            End If
        Next j

        ' A Loto mark sets MaxNumbers back to 37 even if a Keno or 777 mark raised it. Column 27
        ' is tested last, so with both 22 and 27 marked, Loto ends as 1.
        If Module1.XYmarks(22, 1) Then   '--------check from the array if marked
            Module1.Loto = 2
            Module1.MaxNumbers = 37
        End If
        If Module1.XYmarks(27, 1) Then   '--------check from the array if marked
            Module1.Loto = 1
            Module1.MaxNumbers = 37
        End If
        '---------------------set all the work line
        NumRow = 9
        ' Columns 25 to 32 of row 9 act as a single choice. A cell marked now whose saved byte is
        ' still 0 is a fresh check: the whole span is cleared, that cell alone is re-marked, and
        ' the loop stops. Example: column 26 was saved and the user also checks 29. Column 26
        ' reads byte 1 and is skipped, while 29 reads 0, so only 29 stays marked. With two fresh
        ' checks, the lower column wins.
        For j = 25 To 32
            ' Each grid box is one byte at FStr + 173 + (row - 1) * 32 + column. For example,
            ' row 9, column 25 is FStr + 173 + 256 + 25 = FStr + 454.
            Adress = FStr + 173 + ((NumRow - 1) * IntCol) + j
            FileGet(FreeFl, FileChar, Adress, True)
            If Module1.XYmarks(j, NumRow) And FileChar = Chr256(0) Then
                '----------clear both the line and the array
                For i = 25 To 32
                    Module1.XYmarks(i, NumRow) = 0
                Next i
                Module1.XYmarks(j, NumRow) = -1
                j = 32
                NumRow = 1
                i = 0
                Dim ct As Control
                ' The checkboxes are reset from the array with the same 32-per-row numbering, so
                ' the cleared siblings show as unchecked at once. i and NumRow are reused as
                ' counters; NumRow is reassigned before its next use.
                For Each ct In Me.Controls
                    If (ct.GetType Is GetType(checkboxC)) Then
                        i = i + 1
                        If i > IntCol Then
                            NumRow = NumRow + 1
                            i = 1
                        End If
                        Dim TmpCtl As checkboxC = ct
                        If Module1.XYmarks(i, NumRow) = 0 Then
                            TmpCtl.Checked = False
                        Else
                            TmpCtl.Checked = True
                        End If
                    End If
                Next

            End If
        Next j
        NumRow = 12
        ' Row 12 gets the same one-choice rule across all 32 columns without refreshing the boxes.
        ' Any mark left in row 12 leads into the Num3 branch below, which refreshes them.
        For j = 1 To 32
            Adress = FStr + 173 + ((NumRow - 1) * IntCol) + j
            FileGet(FreeFl, FileChar, Adress, True)
            If Module1.XYmarks(j, NumRow) And FileChar = Chr256(0) Then
                '----------clear both the line and the array
                For i = 1 To 32
                    Module1.XYmarks(i, NumRow) = 0
                Next i
                Module1.XYmarks(j, NumRow) = -1
                j = 32
            End If
        Next j
        '   '-------set columns free
        For j = 1 To 31
            ' The first marked column in row 12 sets the count Num3 = 6 + column (column 1 gives
            ' 7, column 31 gives 37). That cell is cleared, so the request is consumed and saved
            ' as 0.
            If Module1.XYmarks(j, 12) Then
                Num3 = 6 + j
                Module1.XYmarks(j, 12) = 0 '--Set Free
                j = 31
            End If
        Next j

        ' Column 32 overrides any count from the loop above with 70 and widens the draw range to
        ' 70.
        If Module1.XYmarks(32, 12) Then
            Num3 = 70
            Module1.XYmarks(32, 12) = 0
            Module1.MaxNumbers = 70
        End If


        TmpS = ""
        Tmp1 = ""
        ' Num3 keeps its Integer default of 0 when row 12 had no mark; rows 2 to 8 are then saved
        ' exactly as checked.
        If Num3 Then
            Num2 = 0
            dy = 0
            ' Rows 2 to 8, columns 11 to 20 form 70 cells numbered row by row. Row 2 column 11 is
            ' 1, row 2 column 20 is 10, row 3 column 11 is 11, and row 8 column 20 is 70. Tmp1
            ' collects the numbers already marked and Num2 counts them.
            For NumRow = 2 To 8
                For j = 11 To 20
                    dy = dy + 1
                    If Module1.XYmarks(j, NumRow) Then
                        Num2 = Num2 + 1
                        Tmp1 = Tmp1 + Chr256(dy)

                    End If
                Next j
            Next
            Randomize()
            ' When fewer numbers are marked than requested, the marked ones are kept at the front
            ' of TmpS and only the remainder is drawn. Example: 3 marked with Num3 = 7 keeps those
            ' 3 and draws 4 more.
            If Num3 > Num2 Then
                TmpS = Space(Num3)
                Mid$(TmpS, 1) = Tmp1
                ' Slots after the kept marks are set to Chr256(0); the draw yields 1 to MaxNumbers
                ' and never 0.
                For i = (Num2 + 1) To Num3
                    Mid$(TmpS, i, 1) = Chr256(0)
                Next
                i = Num2 + 1
                ' Int(MaxNumbers * Rnd()) + 1 lies in 1 to MaxNumbers. A value already in TmpS is
                ' rejected and drawn again, so the slots end up distinct. Num3 is at most 37, or
                ' 70 with MaxNumbers raised to 70, so enough unused values remain for the loop to
                ' finish.
                Do While i <= Num3
                    Num1 = Int(Module1.MaxNumbers * Rnd()) + 1 'New Random number
                    If InStr(TmpS, Chr256(Num1)) = 0 Then
                        Mid$(TmpS, i, 1) = Chr256(Num1)
                        i = i + 1
                    End If
                Loop
            Else
                ' When the count is at or below the number already checked, the existing marks are
                ' dropped and Num3 completely new numbers are drawn.
                TmpS = Space(Num3)
                For i = 1 To Num3
                    Mid$(TmpS, i, 1) = Chr256(0)
                Next
                i = 1
                Do While i <= Num3
                    Num1 = Int(Module1.MaxNumbers * Rnd()) + 1 'New Random number
                    If InStr(TmpS, Chr256(Num1)) = 0 Then
                        Mid$(TmpS, i, 1) = Chr256(Num1)
                        i = i + 1
                    End If
                Loop
            End If
            ' The numbers are mapped back with the same row-by-row numbering. A cell is marked
            ' exactly when its number appears in TmpS, which also clears any checked cell not
            ' kept.
            dy = 0
            For NumRow = 2 To 8
                For j = 11 To 20
                    dy = dy + 1
                    If InStr(TmpS, Chr256(dy)) = 0 Then
                        Module1.XYmarks(j, NumRow) = 0
                    Else
                        Module1.XYmarks(j, NumRow) = -1
                    End If
                Next j
            Next
            '-----------set the check boxes
            NumRow = 1
            ' The boxes are refreshed from the array so the form shows the drawn numbers and the
            ' consumed row 12 request.
            j = 0
            Dim ct1 As Control
            For Each ct1 In Me.Controls
                If (ct1.GetType Is GetType(checkboxC)) Then
                    j = j + 1
                    If j > IntCol Then
                        NumRow = NumRow + 1
                        j = 1
                    End If
                    Dim TmpCtl As checkboxC = ct1
                    If Module1.XYmarks(j, NumRow) = 0 Then
                        TmpCtl.Checked = False
                    Else
                        TmpCtl.Checked = True
                    End If
                End If
            Next
        End If

        FileChar = " "
        Adress = FStr + 173
        ' The grid is written as 13 rows by 32 columns, one byte each. Adress is raised before
        ' every write, so row 1, column 1 lands at FStr + 174, which matches the read formula.
        For NumRow = 1 To IntNum    ' Rows
            For j = 1 To IntCol   'Columns
                Adress = Adress + 1
                ' Any nonzero cell is saved as byte 1 and zero as byte 0. These bytes are compared
                ' with Chr256(0) on the next call to detect fresh checks in rows 9 and 12.
                If Module1.XYmarks(j, NumRow) Then
                    FileChar = Chr256(1)
                Else
                    FileChar = Chr256(0)
                End If
                FilePut(FreeFl, FileChar, Adress, True)
            Next j
        Next NumRow
        '---- save headline
        Adress = FStr  ' Start At Zero
        ' The header fills FStr + 1 to FStr + 165. Bytes 166 to 173 are left as they were.
        For i = 1 To 165
            Adress = Adress + 1
            FilePut(FreeFl, Mid$(TmpL, i, 1), Adress, True)
        Next i

        FileClose(FreeFl)
    End Sub
    ''' <summary>
    ''' Splits a non-negative integer into four base-256 digits and returns them low byte first.
    ''' Example: 300 gives c4 = 0, c3 = 0, c2 = 1 and c1 = 44, so the result is Chr256(44) &amp;
    ''' Chr256(1) &amp; Chr256(0) &amp; Chr256(0).
    ''' </summary>
    Private Function CvS(ByVal int As Integer) As String
        Dim c4, c3, c2, c1 As Integer
        ' 16777216, 65536 and 256 are 256^3, 256^2 and 256. After each step the remainder is below
        ' the divisor just used, so each digit is 0 to 255 for non-negative input.
        c4 = int \ 16777216 '16^6
        int = int - (c4 * 16777216)
        c3 = int \ 65536  '16^4
        int = int - (c3 * 65536)
        c2 = int \ 256 '16^2
        int = int - (c2 * 256)

        c1 = int ' 16^0
        Return (Chr256(c1)) & (Chr256(c2)) & (Chr256(c3)) & (Chr256(c4))
    End Function

    ''' <summary>
    ''' Closes Form51 if open, clears Form1, unchecks every checkbox and zeroes its XYmarks cell,
    ''' then calls UpdateData so the empty grid and a fresh header are written. With no row 12 mark,
    ''' UpdateData draws no numbers. Tmr1 starts at 100 ms only after the file has been saved.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Ctrl As Control, NumRow, j As Integer
        If My.Forms.Form51.Visible Then My.Forms.Form51.Close()
        ' Button4 stays hidden while the handler runs and is shown again at the end; Buttons 5 to
        ' 7 are left hidden.
        Button4.Visible = False
        ' FirstTime and send are zeroed only when Form1.Button10 is showing.
        If My.Forms.Form1.Button10.Visible Then
            Module1.FirstTime = 0
            Module1.send = 0
        End If
        My.Forms.Form1.clear()
        NumRow = 1
        j = 0
        For Each Ctrl In Me.Controls
            If (Ctrl.GetType Is GetType(checkboxC)) Then
                j = j + 1
                ' Uses 32 directly, the same value as IntCol in UpdateData, so the cell numbering
                ' matches the mapping there.
                If j > 32 Then
                    NumRow = NumRow + 1
                    j = 1
                End If
                Module1.XYmarks(j, NumRow) = 0
                Dim checkBox As checkboxC = Ctrl
                checkBox.Checked = False
            End If
        Next
        ' UpdateData reads the checkbox states, so the boxes must be unchecked before this call
        ' for the cleared grid to be saved.
        UpdateData()
        Module1.Tmr1.Interval = 100
        Module1.Tmr1.Start()
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Button4.Visible = True
    End Sub

    ''' <summary>
    ''' Does nothing while Module1.ShitatHutz is set. While Button2 is visible, it shows a Hebrew
    ''' notice on Form32 instead of printing, and DoEvents lets Form32 paint before returning.
    ''' Otherwise both DefaultPrinter cases call Form1.TurBasisLoto2.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Module1.ShitatHutz Then
            Exit Sub
        End If
        If Button2.Visible Then
            My.Forms.Form32.Label1.Text = "רענן את הטופס לפני הדפסה"
            My.Forms.Form32.Show()
            Application.DoEvents()

        ElseIf Module1.DefaultPrinter Then
            My.Forms.Form1.TurBasisLoto2()
        Else
            My.Forms.Form1.TurBasisLoto2()
        End If
    End Sub

    ''' <summary>
    ''' Runs only when Module1.Explains is set. It copies the button's ToolTip1 text into the shared
    ''' Label93, places it 60 pixels left of and 25 below the button's top-left corner, and shows
    ''' it. Each MouseEnter/MouseLeave pair below follows this pattern with its own offset.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button1)
            Label93.Location = New Point(Button1.Location.X - 60, Button1.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    ''' <summary>
    ''' Hides Label93 regardless of Explains, so the hint still disappears if Explains was switched
    ''' off while hovering.
    ''' </summary>
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button2)
            Label93.Location = New Point(Button2.Location.X - 70, Button2.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button4)
            ' Button4 and Button5 place the hint 150 pixels to the left.
            Label93.Location = New Point(Button4.Location.X - 150, Button4.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button5)
            Label93.Location = New Point(Button5.Location.X - 150, Button5.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button6)
            Label93.Location = New Point(Button6.Location.X - 50, Button6.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button7)
            Label93.Location = New Point(Button7.Location.X - 50, Button7.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button7_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button8)
            ' Button8's hint is the only button hint placed to the right of its control (+10).
            Label93.Location = New Point(Button8.Location.X + 10, Button8.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub Button10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Button10)
            ' Button10 uses the widest button offset, 250 pixels to the left.
            Label93.Location = New Point(Button10.Location.X - 250, Button10.Location.Y + 25)
            Label93.Show()
        End If
    End Sub

    Private Sub Button10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button10.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label8)
            ' The negative Y offset puts the hint 170 pixels above Label8 and 480 to its left;
            ' Label11 and Label323 likewise place theirs above the label.
            Label93.Location = New Point(Label8.Location.X - 480, Label8.Location.Y - 170)
            Label93.Show()
        End If
    End Sub

    Private Sub label8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label10)
            Label93.Location = New Point(Label10.Location.X - 145, Label10.Location.Y + 20)
            Label93.Show()
        End If
    End Sub

    Private Sub label10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label10.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label11)
            Label93.Location = New Point(Label11.Location.X - 480, Label11.Location.Y - 130)
            Label93.Show()
        End If
    End Sub

    Private Sub label11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label11.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label2)
            ' Label2 and Label6 share the same offset, 300 left and 32 below.
            Label93.Location = New Point(Label2.Location.X - 300, Label2.Location.Y + 32)
            Label93.Show()
        End If
    End Sub

    Private Sub label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label3)
            Label93.Location = New Point(Label3.Location.X - 60, Label3.Location.Y + 32)
            Label93.Show()
        End If
    End Sub

    Private Sub label3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label6)
            Label93.Location = New Point(Label6.Location.X - 300, Label6.Location.Y + 32)
            Label93.Show()
        End If
    End Sub

    Private Sub label6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label91_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label91.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label91)
            ' Label91's hint sits 214 pixels left and 40 below, the lowest of the label hints.
            Label93.Location = New Point(Label91.Location.X - 214, Label91.Location.Y + 40)
            Label93.Show()
        End If
    End Sub

    Private Sub label91_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label91.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label90_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label90.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label90)
            Label93.Location = New Point(Label90.Location.X - 120, Label90.Location.Y + 32)
            Label93.Show()
        End If
    End Sub

    Private Sub label90_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label90.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label323_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label323.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label323)
            ' Label323's hint goes 180 left and 130 above the label.
            Label93.Location = New Point(Label323.Location.X - 180, Label323.Location.Y - 130)
            Label93.Show()
        End If
    End Sub

    Private Sub label323_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label323.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label336_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label336.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label336)
            ' The Label336 to Label339 group places hints 20 pixels below, with left offsets of
            ' 90, 110, 150 and 150.
            Label93.Location = New Point(Label336.Location.X - 90, Label336.Location.Y + 20)
            Label93.Show()
        End If
    End Sub

    Private Sub label336_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label336.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label337_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label337.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label337)
            Label93.Location = New Point(Label337.Location.X - 110, Label337.Location.Y + 20)
            Label93.Show()
        End If
    End Sub

    Private Sub label337_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label337.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label338_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label338.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label338)
            Label93.Location = New Point(Label338.Location.X - 150, Label338.Location.Y + 20)
            Label93.Show()
        End If
    End Sub

    Private Sub label338_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label338.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label339_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label339.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label339)
            Label93.Location = New Point(Label339.Location.X - 150, Label339.Location.Y + 20)
            Label93.Show()
        End If
    End Sub

    Private Sub label339_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label339.MouseLeave
        Label93.Hide()
    End Sub

    Private Sub label268_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label268.MouseEnter
        If Module1.Explains Then
            Label93.Text = ToolTip1.GetToolTip(Label268)
            ' Label268's hint goes 350 pixels left and 30 below; leaving the label hides the
            ' shared Label93 like every other pair.
            Label93.Location = New Point(Label268.Location.X - 350, Label268.Location.Y + 30)
            Label93.Show()
        End If
    End Sub

    Private Sub label268_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label268.MouseLeave
        Label93.Hide()
    End Sub
End Class
