''' <summary>
''' Shows a table of win outcomes for the row selected in Form48's grid, read from a random-access
''' file of 5-byte records. On load, the selected row's four values are copied into the one-row
''' DataGridView2, and FirstRecNituh gives the first record. Records are then read in order, one for
''' each pair of hit count and qualifier count, and only pairs that the current game's rule accepts
''' are kept. The kept pairs fill DataGridView1; the pair matching DataGridView2 is coloured red and
''' scrolled into view. The helpers pack and unpack little-endian 2- and 4-byte integers held in
''' strings, and closing hands focus back to Form48's grid.
''' </summary>
Public Class Form50

    ''' <summary>
    ''' Returns focus to Form48's grid, so the user carries on from the row this window was opened
    ''' for.
    ''' </summary>
    Private Sub Form50Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Form48.DataGridView1.Select()

    End Sub

    Private Sub Form50_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i, SortMax As Integer
        ' Each flag stays 0 unless the game name copied from Form48 matches, which sets it to -1
        ' (all bits set). That lets the flag join the Boolean comparisons in the filter below with
        ' And.
        Dim LottoStyle, HammerStyle, DoubleStyle, MillionerStyle, WinerStyle As Int16

        Label1.Text = Form48.Label1.Text
        Label1.BackColor = Form48.Label1.BackColor

        If Label1.Text = "קינו" Then LottoStyle = -1
        If Label1.Text = "777" Then HammerStyle = -1
        If Label1.Text = "לוטו" Or Label1.Text = "דאבל" Then DoubleStyle = -1
        If Label1.Text = "מיליונר" Then MillionerStyle = -1
        If Label1.Text = "ווינר" Then WinerStyle = -1

        Dim ltr, CurrentRowIndex, Strong, NuberOfStrong, HitToCheck, StrongToCheck As Integer
        ' Form48 must have a current cell when this window loads, because its row supplies all
        ' four values shown and used below.
        CurrentRowIndex = Form48.DataGridView1.CurrentCell.RowIndex
        Form48.DataGridView1.Rows(CurrentRowIndex).Selected = True
        HitToCheck = CType(Form48.DataGridView1.Rows(CurrentRowIndex).Cells(0).Value, Integer)
        StrongToCheck = CType(Form48.DataGridView1.Rows(CurrentRowIndex).Cells(1).Value, Integer)
        Strong = CType(Form48.DataGridView1.Rows(CurrentRowIndex).Cells(2).Value, Integer)
        NuberOfStrong = CType(Form48.DataGridView1.Rows(CurrentRowIndex).Cells(3).Value, Integer)

        DataGridView2.RowCount = 1
        DataGridView2.ColumnCount = 4
        DataGridView2.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue

        DataGridView2.Columns(0).Name = Form48.DataGridView1.Columns(0).Name
        DataGridView2.Columns(1).Name = Form48.DataGridView1.Columns(1).Name
        DataGridView2.Columns(2).Name = Form48.DataGridView1.Columns(2).Name
        DataGridView2.Columns(3).Name = Form48.DataGridView1.Columns(3).Name

        DataGridView2.Columns(0).Width = 68
        DataGridView2.Columns(1).Width = 68
        DataGridView2.Columns(2).Width = 68
        DataGridView2.Columns(3).Width = 68

        For ltr = 0 To 3
            DataGridView2.Columns(ltr).HeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)
            DataGridView2.Columns(ltr).HeaderCell.Style.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
            DataGridView2.Columns(ltr).HeaderCell.Style.ForeColor = Color.Blue
            DataGridView2.Rows(0).Cells(ltr).Style.ForeColor = Color.Red
        Next ltr

        ' A row of 21: Mono draws no text in a cell lower than a whole line of the font.
        DataGridView2.Rows(0).Height = 21
        DataGridView2.DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point)
        DataGridView2.RowHeadersVisible = False
        DataGridView2.EnableHeadersVisualStyles = False
        DataGridView2.TopLeftHeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)

        DataGridView2.Rows(0).Cells(0).Value = HitToCheck
        DataGridView2.Rows(0).Cells(1).Value = StrongToCheck
        DataGridView2.Rows(0).Cells(2).Value = Strong
        DataGridView2.Rows(0).Cells(3).Value = NuberOfStrong
        DataGridView2.Select()
        DataGridView2.Rows(0).Cells(0).Selected = False

        DataGridView1.ColumnCount = 4
        DataGridView1.Rows(0).HeaderCell.Style.BackColor = Color.AliceBlue

        DataGridView1.Columns(0).Name = "ניחושים נכונים"
        DataGridView1.Columns(1).Name = "סוג הזכיה"
        DataGridView1.Columns(2).Name = "סיכוי לזכיה+ באחוזים"
        DataGridView1.Columns(3).Name = "מינימום מקסימום זכיות וזכיות+"

        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.TopLeftHeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)

        For i = 0 To 3
            DataGridView1.Columns(i).HeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)
            DataGridView1.Columns(i).HeaderCell.Style.Font = New Font("Arial", 10, FontStyle.Bold, GraphicsUnit.Point)
            DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            DataGridView1.Columns(i).HeaderCell.Style.ForeColor = Color.Blue

        Next i
        DataGridView1.Columns(0).Width = 56
        DataGridView1.Columns(1).Width = 50
        DataGridView1.Columns(2).Width = 60
        DataGridView1.Columns(3).Width = 90

        For i = 0 To SortMax - 1 Step 1
            DataGridView1.Rows(i).Height = 20
        Next i

        DataGridView1.DefaultCellStyle.Font = New Font("Arial", 12, FontStyle.Bold, GraphicsUnit.Point)
        DataGridView1.RowHeadersVisible = False
        DataGridView1.EnableHeadersVisualStyles = False
        DataGridView1.TopLeftHeaderCell.Style.BackColor = Color.FromArgb(236, 233, 216)

        Dim FileNameTmp As String
        Dim FileNoTmp As Integer
        FileNameTmp = "c:\turbo007\tmp.msg"
        FileNoTmp = FreeFile()
        ' Record length 5 makes record n start at byte (n-1)*5, so each FileGet below reads
        ' exactly one 5-character record into dat5.
        FileOpen(FileNoTmp, FileNameTmp, OpenMode.Random, , , 5)
        Try

        Dim rec5I, hit5, qual5, Nh As Integer
        ' One is subtracted because the counter is incremented before every read, so the first
        ' read lands on the record FirstRecNituh returns.
        rec5I = FirstRecNituh(HitToCheck, NuberOfStrong, StrongToCheck, Strong) - 1
        Dim dat5 As String = Space(5)
        Dim gArr(gMax * SignMax, 3) As String
        Dim MaxPos As Integer
        MaxPos = 1000
        SortMax = 0

        For hit5 = 0 To HitToCheck
            Nh = NuberOfStrong
            ' The qualifier count is capped at both NuberOfStrong and hit5. For example,
            ' HitToCheck 2 and NuberOfStrong 1 visit (0,0), (1,0), (1,1), (2,0) and (2,1), which
            ' is five consecutive records.
            If hit5 < Nh Then Nh = hit5
            For qual5 = 0 To Nh

                rec5I = rec5I + 1
                ' The counter can only be 0 here when the starting record is 0. That case shows
                ' Label2 instead of the table and leaves before anything is read.
                If rec5I = 0 Then
                    Label2.Visible = True
                    DataGridView1.Visible = False
                    FileClose(FileNoTmp)
                    Exit Sub
                End If

                FileGet(FileNoTmp, dat5, rec5I, True)

                ' If the first record's bytes 4-5 hold 0, the whole table is replaced by Label2;
                ' otherwise the grid is made visible.
                If hit5 = 0 And qual5 = 0 Then
                    If CvI2(Mid(dat5, 4, 2)) = 0 Then
                        Label2.Visible = True
                        DataGridView1.Visible = False
                        FileClose(FileNoTmp)
                        Exit Sub
                    Else
                        Label2.Visible = False
                        DataGridView1.Visible = True
                    End If
                End If

                ' And binds tighter than Or, so each line is a separate game rule, and only the
                ' rule whose flag is -1 can pass. For example, under the DoubleStyle rule, hit 5
                ' with qualifier 3 is kept, but hit 7 is not.
                If WinerStyle And qual5 = NuberOfStrong Or _
                      MillionerStyle And qual5 >= 4 And hit5 <= 7 Or _
                      DoubleStyle And qual5 >= 3 And hit5 <= 6 Or _
                      HammerStyle And (qual5 >= 3 Or qual5 = 0) And hit5 <= 17 Or _
                      LottoStyle And (qual5 >= 3 Or qual5 = 0) And hit5 <= 17 Then


                    gArr(SortMax, 0) = hit5
                    gArr(SortMax, 1) = qual5

                    ' Byte 1 is shown as its character code in column 2.
                    gArr(SortMax, 2) = Asc(Mid(dat5, 1, 1))

                    ' Bytes 2-3 and 4-5 are two little-endian 16-bit numbers, shown as "low -
                    ' high" in column 3.
                    gArr(SortMax, 3) = Str(CvI2(Mid(dat5, 2, 2))) + " -" + Str(CvI2(Mid(dat5, 4, 2)))
                    ' The row whose hit and qualifier counts equal DataGridView2's columns 1 and 2
                    ' is remembered, to be coloured red. MaxPos keeps its starting value of 1000
                    ' when no row matches.
                    If hit5 = DataGridView2.Rows(0).Cells(1).Value And _
                        qual5 = DataGridView2.Rows(0).Cells(2).Value _
                        Then MaxPos = SortMax
                    ' When byte 1 is 0 but bytes 4-5 are above 0, "?.0" is shown in place of 0.
                    If Asc(Mid(dat5, 1, 1)) = 0 And CvI2(Mid(dat5, 4, 2)) > 0 Then gArr(SortMax, 2) = "?.0"
                    SortMax = SortMax + 1

                End If


            Next qual5
        Next hit5


        ' The new row at the end shows no value, so it comes after the SortMax rows.
        DataGridView1.RowCount = SortMax + 1
        For i = 0 To SortMax - 1
            DataGridView1.Rows(i).Cells(0).Value = gArr(i, 0)
            DataGridView1.Rows(i).Cells(1).Value = gArr(i, 1)
            DataGridView1.Rows(i).Cells(2).Value = gArr(i, 2)
            DataGridView1.Rows(i).Cells(3).Value = gArr(i, 3)
            ' Only the matched row is red; every other listed row is blue.
            If i = MaxPos Then
                DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Red
                DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Red
                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Red
                DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Red

            Else
                DataGridView1.Rows(i).Cells(0).Style.ForeColor = Color.Blue
                DataGridView1.Rows(i).Cells(1).Style.ForeColor = Color.Blue
                DataGridView1.Rows(i).Cells(2).Style.ForeColor = Color.Blue
                DataGridView1.Rows(i).Cells(3).Style.ForeColor = Color.Blue

            End If
        Next i

        ' Making a row 8 further down current scrolls the matched row into view with rows after
        ' it. For example, MaxPos 15 with SortMax 20 gives 23, which is clamped to the last row,
        ' 19. Matches in the first 11 rows need no scrolling.
        If MaxPos > 10 AndAlso MaxPos < SortMax Then
            MaxPos = MaxPos + 8
            If MaxPos > SortMax - 1 Then MaxPos = SortMax - 1
            DataGridView1.CurrentCell = DataGridView1.Rows(MaxPos).Cells(0)
            DataGridView1.Rows(MaxPos).Cells(0).Selected = False
        End If

        Finally
            ' The file is closed here on every path through the Try, including when a read throws.
            FileClose(FileNoTmp)
        End Try
        DataGridView1.Select()
        DataGridView1.Rows(0).Cells(0).Selected = False

    End Sub

    ''' <summary>
    ''' Splits a value into a high byte (value \ 256) and a low byte, and passes them to Chr256 low
    ''' first. For example, 4660 gives 52, then 18.
    ''' </summary>
    Private Function CvS2(ByVal int As Integer) As String
        Dim k1, k2 As Integer
        k1 = int \ 256
        int = int - k1 * 256
        k2 = int
        CvS2 = Chr256(k2) & Chr256(k1)
    End Function

    ''' <summary>
    ''' Reads a little-endian 16-bit number from the first two characters: the codes 52 and 18 give
    ''' 52 + 18*256 = 4660.
    ''' </summary>
    Private Function CvI2(ByRef dat2 As String) As Integer
        Dim int1, int2 As Integer
        int1 = Asc(Mid(dat2, 1, 1))
        int2 = Asc(Mid(dat2, 2, 1))
        CvI2 = int1 + int2 * 256
    End Function


    ''' <summary>
    ''' Splits a value into four base-256 digits and passes them to Chr256 lowest first, matching
    ''' the order CvI reads.
    ''' </summary>
    Private Function CvS(ByVal int As Integer) As String
        Dim k1, k2, k3, k4 As Integer
        k4 = int \ 16777216
        int = int - k4 * 16777216
        k3 = int \ 65536
        int = int - k3 * 65536
        k2 = int \ 256
        int = int - k2 * 256
        k1 = int
        CvS = Chr256(k1) & Chr256(k2) & Chr256(k3) & Chr256(k4)
    End Function

    ''' <summary>
    ''' Rebuilds a 32-bit number from four characters, lowest byte first, each weighted by 256
    ''' raised to its position.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim int1, int2, int3, int4 As Integer
        int1 = Asc(Mid(dat4, 1, 1))
        int2 = Asc(Mid(dat4, 2, 1))
        int3 = Asc(Mid(dat4, 3, 1))
        int4 = Asc(Mid(dat4, 4, 1))
        CvI = int1 + int2 * 256 + int3 * 65536 + int4 * 16777216
    End Function

End Class
