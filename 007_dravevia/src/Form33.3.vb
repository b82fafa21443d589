' Turns the checkbox grid and the three digit-pair groups of DataGridView1 into a fixed byte
' layout that it writes back into the open data file, with an optional customer lookup. UpdateData
' first reads the checkboxes into XYmarks. It moves each complete row pair of marks into the grid
' as digit pairs and unchecks what it moved, then copies each grid group into WinBig100 with its
' row count in TozLeKvutsa. Next it checks the number in TextBox1, resolves it against a file of
' 92-byte records, and builds a 165-character header. The marks and groups are written after the
' header offset, the header last, and both files are closed in Finally.
Partial Public Class Form33
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' XYmarks, WinBig100 and TozLeKvutsa are class-level arrays rebuilt on every call, so their
    ''' earlier contents are discarded.
    ''' </summary>
    Public Sub UpdateData()

        Dim Stri1, OneChar, Stri3, rec, Stri5, Stri6 As String
        Dim I1, I2, I3, i4, Reminder, LoopFree, FreeFl2, CheckSum, TotoNo As Integer
        Dim p1, p2, p3 As Integer
        Dim FillWin(50, 1) As Integer
        Dim SizeChars, p5, stTMP As String
        Dim SameTicket As Integer
        Dim Name As String
        Dim Name2 As String
        Dim START As Integer
        Dim I As Integer
        Dim Counter As Integer
        Dim ClientNo As Integer
        Dim TimerTMP As Integer
        Dim TempTotoNo As Integer
        Dim BrokenToto As Integer
        Dim strCR As String
        Dim Chk As Integer
        Dim kvutsatarasim As Integer
        Dim SPC As String
        Dim Num_Game_vert, Num_Game_hor As Integer
        Dim Num_Game_vert_loop, Num_Game_hor_loop As Integer
        Dim Row1, Column1, row2, row3, CheckCreate As Integer
        Dim FileSize, HeaderMarker As Integer


        ' ReDim without Preserve zeroes the whole 51 by 51 array; only rows 1-12 and columns 1-11
        ' are filled below.
        ReDim XYmarks(50, 50)

        Label1.Text = ""
        Num_Game_vert = 12
        Num_Game_hor = 11

        Column1 = 1
        Row1 = 0


        ' Checkboxes are taken in Me.Controls order and laid out column by column, 12 to a column,
        ' so the 13th box becomes row 1 of column 2. Reordering controls on the form changes which
        ' mark each box feeds.
        For Each frmObj As Control In Me.Controls
            If frmObj.GetType Is GetType(checkboxC) Then
                Row1 = Row1 + 1
                If Row1 > Num_Game_vert Then
                    Column1 = Column1 + 1
                    Row1 = 1
                End If
                Dim myCombo As checkboxC = DirectCast(frmObj, CheckBox)
                If myCombo.Checked Then
                    XYmarks(Row1, Column1) = -1
                Else
                    XYmarks(Row1, Column1) = 0
                End If
            End If
        Next

        CheckCreate = 0
        ' Row pairs (8,7), (6,5) and (4,3) feed groups 0, 1 and 2, whose cells sit at grid columns
        ' CheckCreate*5 to CheckCreate*5+3.
        For I3 = 8 To 4 Step -2
            strCR = ""
            Stri6 = ""
            For Column1 = 1 To 10
                ' Each checked column passes 48 plus its zero-based index to Chr256, so columns 1
                ' to 10 give codes 48 to 57.
                If XYmarks(I3, Column1) Then strCR = strCR + Chr256(Column1 - 1 + 48)
                If XYmarks(I3 - 1, Column1) Then Stri6 = Stri6 + Chr256(Column1 - 1 + 48)
            Next
            ' A pair is used only when both rows have a mark. Its marks are then cleared so the
            ' later pass unchecks those boxes, while a half-filled pair stays checked.
            If (strCR <> "") And (Stri6 <> "") Then
                For Column1 = 1 To 10
                    XYmarks(I3, Column1) = 0
                    XYmarks(I3 - 1, Column1) = 0
                Next

                I2 = DataGridView1.RowCount - 1

                ' Scans up from the bottom for the last row with a value in the group's first
                ' column. Setting Column1 to 0 ends the loop, and row2 stays 0 when the group is
                ' empty.
                For Column1 = I2 To 0 Step -1
                    If DataGridView1.Rows(Column1).Cells(CheckCreate * 5 + 1).Value <> "" Then
                        row2 = Column1 + 1
                        Column1 = 0
                    End If
                Next

                ' Adds every combination: marks in columns 2 and 5 of the upper row and column 3
                ' of the lower row give the pairs "1","2" and "4","2".
                For p1 = 1 To Len(strCR)
                    For row3 = 1 To Len(Stri6)
                        For Counter = 0 To I2
                            ' A pair already in the group is skipped, so running again with the
                            ' same marks adds no duplicates.
                            If DataGridView1.Rows(Counter).Cells(CheckCreate * 5 + 1).Value = Mid(strCR, p1, 1) And DataGridView1.Rows(Counter).Cells(CheckCreate * 5 + 2).Value = Mid(Stri6, row3, 1) Then
                                Counter = I2
                                GoTo NEXT_PAIR
                            End If
                        Next

                        ' Grows the grid so that row2 and the row after it exist before writing.
                        If I2 <= row2 + 1 Then
                            I2 = row2
                            DataGridView1.RowCount = I2 + 2
                        End If

                        DataGridView1.Rows(row2).Cells(CheckCreate * 5 + 1).Value = Mid(strCR, p1, 1)
                        DataGridView1.Rows(row2).Cells(CheckCreate * 5 + 2).Value = Mid(Stri6, row3, 1)

                        ' Cells 0 and 3 get a single space; later, a cell 3 holding anything else
                        ' is read as a set flag.
                        DataGridView1.Rows(row2).Cells(CheckCreate * 5 + 0).Value = " "
                        DataGridView1.Rows(row2).Cells(CheckCreate * 5 + 3).Value = " "
                        row2 = row2 + 1
NEXT_PAIR:
                    Next
                Next
            End If
            row2 = 0
            CheckCreate = CheckCreate + 1
        Next

        Column1 = 1
        Row1 = 0

        ' Same walk as the first pass. Within rows 1-8 and columns 1-10, boxes whose mark is now 0
        ' are unchecked, so used pairs disappear from the form.
        For Each frmObj As Control In Me.Controls
            If frmObj.GetType Is GetType(checkboxC) Then
                Row1 = Row1 + 1
                If Row1 > Num_Game_vert Then
                    Column1 = Column1 + 1
                    Row1 = 1
                End If
                Dim myCombo As checkboxC = DirectCast(frmObj, CheckBox)
                If Row1 <= 8 And Column1 <= 10 Then
                    If XYmarks(Row1, Column1) = 0 Then myCombo.Checked = 0
                End If
            End If
        Next

        I2 = DataGridView1.RowCount - 1
        ReDim WinBig100(9, 99), TozLeKvutsa(9)
        CheckCreate = 0
        Do
            ' Finds each group's used row count and stores it for all three of its sections. For
            ' an empty group the count stays 0 and nothing is copied.
            For Column1 = I2 To 0 Step -1
                If DataGridView1.Rows(Column1).Cells(CheckCreate * 5 + 1).Value <> "" Then
                    TozLeKvutsa(CheckCreate * 3 + 1) = Column1 + 1
                    TozLeKvutsa(CheckCreate * 3 + 2) = Column1 + 1
                    TozLeKvutsa(CheckCreate * 3 + 3) = Column1 + 1
                    Column1 = 0
                End If
            Next

            For Column1 = 0 To TozLeKvutsa(CheckCreate * 3 + 1) - 1
                ' Val turns the digit text into 0-9. Cell 3 becomes 1 unless it is a single space,
                ' and cell 0 is reset to a space.
                WinBig100(CheckCreate * 3 + 1, Column1) = Val(DataGridView1.Rows(Column1).Cells(CheckCreate * 5 + 1).Value)
                WinBig100(CheckCreate * 3 + 2, Column1) = Val(DataGridView1.Rows(Column1).Cells(CheckCreate * 5 + 2).Value)
                If DataGridView1.Rows(Column1).Cells(CheckCreate * 5 + 3).Value <> " " Then
                    WinBig100(CheckCreate * 3 + 3, Column1) = 1
                Else
                    WinBig100(CheckCreate * 3 + 3, Column1) = 0
                End If
                DataGridView1.Rows(Column1).Cells(CheckCreate * 5 + 0).Value = " "
            Next
            CheckCreate = CheckCreate + 1
        Loop While CheckCreate <= 2

        FreeFl = FreeFile()
        ' Record length 1 makes every record number a byte position in the file.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)
        Try
        OneChar = " "
        SizeChars = ""
        For I1 = 3 To 6
            ' With StringIsFixedLength the read length follows the length of OneChar, so it must
            ' stay one character. Bytes 3 to 6 hold the header offset FileSize, which CvI decodes.
            FileGet(FreeFl, OneChar, I1, True)
            SizeChars = SizeChars + OneChar
        Next
        FileSize = CvI(SizeChars)
        I1 = FileSize + 1
        FileGet(FreeFl, OneChar, I1, True)
        HeaderMarker = Asc(OneChar)

        ' Mid statements never lengthen Stri1, so every field below is cut at character 165; text
        ' placed at 86 keeps at most 80 characters.
        Stri1 = Space(165)
        Num_Game_vert = 12
        Num_Game_hor = 11

        ' The header is written back at FileSize+1, so byte 1 puts back the value just read there.
        Mid(Stri1, 1, 1) = Chr256(HeaderMarker)
        Mid(Stri1, 2, 2) = VersionChr
        Mid(Stri1, 4, 3) = Chr256(0) & Chr256(0) & Chr256(0)
        ' Bytes 7-15 hold the right-aligned client number, 16-24 the second number, 25 a 1/0 flag
        ' and 26-45 a 20-character name. All stay blank unless filled below.
        Name = Space(9)
        Mid(Stri1, 7, 9) = Name

        Name2 = Space(9)
        Mid(Stri1, 16, 9) = Name2

        ' SameTicket -1 means the flag is set; it also puts a space rather than "-" into the text
        ' at 86.
        SameTicket = -1
        Mid(Stri1, 25, 1) = Chr256(1)
        Stri6 = Space(20)
        Mid(Stri1, 26, 20) = Stri6

        Stri5 = Space(9)
        BrokenToto = 0
        If TextBox1.Text <> "" Then
            ' Right-aligns the entry into nine columns, so "123" becomes six spaces followed by
            ' "123".
            i4 = 10
            For I1 = Len(TextBox1.Text) To 1 Step -1
                i4 = i4 - 1
                Mid(Stri5, i4, 1) = Mid(TextBox1.Text, I1, 1)
            Next I1

            ' Any character outside codes 48-57 marks the entry broken.
            For I1 = 1 To Len(TextBox1.Text)
                If Asc(Mid(TextBox1.Text, I1, 1)) < 48 Or Asc(Mid(TextBox1.Text, I1, 1)) > 57 Then
                    BrokenToto = -1
                End If
            Next I1
        End If

        ' A space right after a non-space inside the padded value also marks it broken.
        If Stri5 <> Space(9) Then
            For I1 = 2 To 9
                If Mid(Stri5, I1, 1) = " " And Mid(Stri5, I1 - 1, 1) <> " " Then
                    BrokenToto = -1
                End If
            Next I1

            If BrokenToto Then
                stTMP = ""
                ' Doubles every space, matching the doubled padding of the display fields. Values
                ' below 10000 are reported in the client position, larger ones in the second
                ' position.
                For I1 = 1 To 9
                    stTMP = stTMP & Mid(Stri5, I1, 1)
                    If Mid(Stri5, I1, 1) = " " Then stTMP = stTMP & " "
                Next I1
                If Val(Stri5) < 10000 Then
                    Mid(Stri1, 86) = Space(3) & stTMP & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח שגוי"
                    Mid(Stri1, 48) = "מספר לקוח שגוי - שידור ללא טוטוקלאב"
                Else
                    Mid(Stri1, 86) = Space(3) & Space(18) & Space(3) & stTMP & Space(1) & "-" & Space(2) & "מספר טוטוקלאב שגוי"
                    Mid(Stri1, 48) = "טוטוקלאב שגוי- שידור ללא טוטוקלאב"
                End If
            Else

                ' The last checkbox (row 12, column 11) clears the flag at byte 25 and writes a
                ' message at 48, but the number is still resolved.
                If XYmarks(Num_Game_vert, Num_Game_hor) Then
                    SameTicket = 0
                    Mid(Stri1, 25, 1) = Chr256(0)
                    Mid(Stri1, 48) = "שידור ללא טוטוקלאב לבקשת הלקוח"
                Else
                    SameTicket = -1
                    Mid(Stri1, 25, 1) = Chr256(1)
                End If

                Name = "c:" & "\" & "turbo" & "\" & "names" & ".txt"
                FreeFl2 = FreeFile()
LABELACC:
                ' Retries the open without limit. Near midnight it first waits for
                ' DateAndTime.Timer to wrap to 0, since a target taken just before midnight would
                ' never be reached. TimerTMP is Integer, so the pause is rounded to whole seconds.
                Try
                    FileOpen(FreeFl2, Name, OpenMode.Random, , , 92)
                Catch
                    Application.DoEvents()
                    Do While TimeOfDay > #11:59:55 PM#
                        Application.DoEvents()
                    Loop
                    TimerTMP = DateAndTime.Timer + 1.5
                    Do Until DateAndTime.Timer > TimerTMP
                        Application.DoEvents()
                    Loop
                    GoTo LABELACC
                End Try

                rec = Space(92)

                ' Values under 10000 are used directly as record numbers; larger ones must pass
                ' the check digit and are then looked up.
                If Val(Stri5) < 10000 Then
                    ClientNo = Val(Stri5)
                    TotoNo = 0
                Else
                    Name2 = Stri5
                    CheckSum = 0
                    ' Check digit over the nine right-aligned characters. Positions 8, 6, 4 and 2
                    ' are doubled, with a two-digit result summed through Str (16 gives 1+6);
                    ' positions 7, 5, 3 and 1 are added. The inner decrement plus Next steps by
                    ' two. For "123456782" the sum is 38, Chk is 2 and the last digit matches; a
                    ' sum ending in 0 gives Chk 10, compared as "0".
                    For i4 = Len(Name2) - 1 To 1 Step -1
                        Reminder = Val(Mid(Name2, i4, 1)) * 2
                        If Reminder > 9 Then
                            Reminder = Val(Mid(Str(Reminder), 2, 1)) + Val(Mid(Str(Reminder), 3, 1))
                        End If
                        CheckSum = CheckSum + Reminder
                        If i4 > 1 Then
                            i4 = i4 - 1
                            CheckSum = CheckSum + Val(Mid(Name2, i4, 1))
                        End If
                    Next i4

                    Chk = 10 - (CheckSum Mod 10)
                    SPC = Mid(Str(Chk), Len(Str(Chk)), 1)
                    If Mid(Name2, Len(Name2), 1) = SPC Then
                        TotoNo = Val(Name2)
                        ClientNo = 0
                    Else
                        Mid(Stri1, 86) = Space(3) & Space(18) & Space(3) & Name2 & Space(1) & "-" & Space(2) & "מספר טוטוקלאב שגוי"
                        Mid(Stri1, 48) = "טוטוקלאב שגוי- שידור ללא טוטוקלאב"

                        GoTo LABEL_TOTO_BAD
                    End If

                    TempTotoNo = 0
                    ' Linear scan of the records. Bytes 5-8 of each, read with CvI, are compared
                    ' with the number, and a matching record number becomes ClientNo; records that
                    ' fail to read are skipped.
                    Do While Not EOF(FreeFl2)
                        TempTotoNo = TempTotoNo + 1
                        Try
                            FileGet(FreeFl2, rec, TempTotoNo, True)
                            If CvI(Mid(rec, 5, 4)) = TotoNo Then
                                ClientNo = TempTotoNo
                                GoTo LABEL_ERR1
                            End If
                        Catch
                        End Try
                    Loop
                    ' No record matched, so the entered number is still written at 16-24 and shown
                    ' at 86, without a name.
                    Name2 = Stri5
                    Mid(Stri1, 16, 9) = Name2

                    stTMP = ""
                    For I1 = 1 To 9
                        stTMP = stTMP & Mid(Name2, I1, 1)
                        If Mid(Name2, I1, 1) = " " Then stTMP = stTMP & " "
                    Next

                    Name2 = stTMP

                    If SameTicket Then
                        stTMP = " "
                    Else
                        stTMP = "-"
                    End If

                    Mid(Stri1, 86) = Space(3) & Space(18) & Space(3) & Name2 & Space(1) & stTMP

                    GoTo LABEL_TOTO_BAD
                End If
LABEL_ERR1:

                If ClientNo > 0 Then
                    Try
                        FileGet(FreeFl2, rec, ClientNo, True)
                        ' A record counts only if its bytes 1-4 equal CvS of its own record
                        ' number. Otherwise, or on a read error, the number is reported as not
                        ' found.
                        If CvS(ClientNo) = Mid(rec, 1, 4) Then
                            ' Str puts a leading space before positive values, and that space
                            ' counts toward the nine-column padding.
                            Name = Space(9 - Len(Str(CvI(Mid(rec, 1, 4))))) & Str(CvI(Mid(rec, 1, 4))) 'num of links

                            Name2 = Space(9 - Len(Str(CvI(Mid(rec, 5, 4))))) & Str(CvI(Mid(rec, 5, 4))) 'num of toto
                            If Val(Name2) = 0 Then Name2 = Space(9)

                            Mid(Stri1, 16, 9) = Name2
                            p5 = Mid(rec, 9, 20)
                            Mid(Stri1, 26, 20) = p5

                            ' Finds the first non-space. Bytes 7-15 keep single padding, while the
                            ' display copy gets two spaces per pad position; setting i4 to 9 ends
                            ' the loop.
                            For i4 = 1 To 9
                                If Mid(Name, i4, 1) <> " " Then
                                    Mid(Stri1, 7, 9) = Space(i4 - 1) & Mid(Name, i4)
                                    Name = Space(2 * (i4 - 1)) & Mid(Name, i4)
                                    i4 = 9
                                End If
                            Next i4

                            If Name2 = Space(9) Then Name2 = Space(18)

                            p5 = Mid(rec, 9, 20)

                            ' Strips leading spaces from the 20-character name before it goes at
                            ' the end of the display text.
                            For i4 = 1 To 20
                                If Mid(p5, i4, 1) <> " " Then
                                    p5 = Mid(p5, i4)
                                    i4 = 20
                                End If
                            Next i4

                            If SameTicket Then
                                stTMP = " "
                            Else
                                stTMP = "-"
                            End If

                            For i4 = 1 To 9
                                If Mid(Name2, i4, 1) <> " " Then
                                    Mid(Stri1, 16, 9) = Space(i4 - 1) & Mid(Name2, i4)
                                    Name2 = Space(2 * (i4 - 1)) & Mid(Name2, i4)
                                    i4 = 9
                                End If
                            Next i4
                            Mid(Stri1, 86) = Space(3) & Name & Space(3) & Name2 & Space(1) & stTMP & Space(2) & p5
                            GoTo LABEL_TOTO_BAD
                        Else
                            ' Adding 1000000000, then dropping the sign space and the leading 1,
                            ' gives nine zero-padded digits. ClientNo 42 yields "000000042",
                            ' written as seven spaces and "42" at byte 7 and with fourteen spaces
                            ' in the display.
                            Name = Mid(Str(1000000000 + ClientNo), 3)
                            For i4 = 1 To 9
                                If Mid(Name, i4, 1) <> "0" Then
                                    Mid(Stri1, 7, 9) = Space(i4 - 1) & Mid(Name, i4)
                                    Name = Space(2 * (i4 - 1)) & Mid(Name, i4)
                                    i4 = 9
                                End If
                            Next i4
                            Mid(Stri1, 86) = Space(3) & Name & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח לא קיים"
                            Mid(Stri1, 48) = "מספר לקוח לא קיים"
                        End If
                    Catch
                        Name = Mid(Str(1000000000 + ClientNo), 3)
                        For i4 = 1 To 9
                            If Mid(Name, i4, 1) <> "0" Then
                                Mid(Stri1, 7, 9) = Space(i4 - 1) & Mid(Name, i4)
                                Name = Space(2 * (i4 - 1)) & Mid(Name, i4)
                                i4 = 9
                            End If
                        Next i4
                        Mid(Stri1, 86) = Space(3) & Name & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח לא קיים"
                        Mid(Stri1, 48) = "מספר לקוח לא קיים"
                    End Try
                End If
            End If
        End If


' Every path through the checks ends here, so marks, groups and header are written even for a
' broken entry.
LABEL_TOTO_BAD:

        OneChar = ""
        Name = ""
        Stri3 = " "
        ' The header fills FileSize+1 to FileSize+165 and the marks start at FileSize+174, so
        ' FileSize+166 to FileSize+173 are never written.
        I1 = FileSize + 173


        ' Writes 132 mark bytes column by column, 1 for set and 0 for clear, at FileSize+174 to
        ' FileSize+305.
        For Num_Game_hor_loop = 1 To Num_Game_hor
            For Num_Game_vert_loop = 1 To Num_Game_vert
                I1 = I1 + 1
                If XYmarks(Num_Game_vert_loop, Num_Game_hor_loop) Then
                    Stri3 = Chr256(1)
                Else
                    Stri3 = Chr256(0)
                End If
                FilePut(FreeFl, Stri3, I1, True)
            Next Num_Game_vert_loop
        Next Num_Game_hor_loop


        ' Each group writes three sections of one count byte plus 100 entries, 303 bytes per group
        ' and 909 in all, right after the marks.
        For CheckCreate = 0 To 2

            I1 = I1 + 1
            Stri3 = Chr(TozLeKvutsa(CheckCreate * 3 + 1))
            FilePut(FreeFl, Stri3, I1, True)
            For I2 = 0 To 99
                I1 = I1 + 1
                ' Mid from 2 drops the sign space that Str puts before non-negative values, so a 7
                ' is written as "7".
                Stri3 = Mid(Str(WinBig100(CheckCreate * 3 + 1, I2)), 2)
                FilePut(FreeFl, Stri3, I1, True)
            Next I2

            I1 = I1 + 1
            Stri3 = Chr(TozLeKvutsa(CheckCreate * 3 + 2))
            FilePut(FreeFl, Stri3, I1, True)
            For I2 = 0 To 99
                I1 = I1 + 1
                Stri3 = Mid(Str(WinBig100(CheckCreate * 3 + 2, I2)), 2)
                FilePut(FreeFl, Stri3, I1, True)
            Next I2

            I1 = I1 + 1
            Stri3 = Chr(TozLeKvutsa(CheckCreate * 3 + 3))
            FilePut(FreeFl, Stri3, I1, True)
            For I2 = 0 To 99
                I1 = I1 + 1
                Stri3 = Mid(Str(WinBig100(CheckCreate * 3 + 3, I2)), 2)
                FilePut(FreeFl, Stri3, I1, True)
            Next I2
        Next CheckCreate

        ' The header goes last, one character per byte, at FileSize+1 through FileSize+165.
        I1 = FileSize
        For LoopFree = 1 To 165
            I1 = I1 + 1
            FilePut(FreeFl, Mid(Stri1, LoopFree, 1), I1, True)
        Next LoopFree
        Finally
        ' Closing in Finally releases the data file even when a read or write above throws.
        Call FileClose(FreeFl)
        Call FileClose(FreeFl2)
        End Try

    End Sub

End Class
