' Turns one scanned form into a record appended after the end of its bitmap. MainWork works on
' class-level state (XYmarks, XYcordinat, LastX, LastY, FormNo, BarCode), which is reset at the
' start before cordinat runs on the scan. For form numbers up to 50 it reads a nine-digit number
' from the marks, validates it and looks the customer up in a fixed-record names file. It then
' reopens the bitmap as single-byte records, checks the BM signature and takes the file size from
' the bitmap header. After the image it writes the form code, version, two pixel rows and the
' marks, reshaping forms 51-55, 66 and 67 into form 1-5, 16 and 17 grids, while an unrecognised
' form gets the 165-character text header instead. Because the branches overwrite XYmarks, LastX,
' LastY, FormNo and DayOfTochnia, one call must finish before the next starts.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles one scanned slip. It reads the mark grid and builds the 165-character header in
    ''' HardForm, then appends either that header or the converted mark data after the end of the
    ''' bitmap. Finally it renames the file and raises the scan count in the registry. FileName
    ''' is ByRef and is set to the NewBmp path at the end, so the caller's variable changes too.
    ''' </summary>
    Private Sub MainWork(ByRef FileName As String)
        Dim HardForm As String, B As Integer, CalcCN As String, CN As Integer, ByteOFLine As String, Fil10 As String
        Dim WaitTime As Integer, MarkH As Integer, j As Integer, k As Integer, POLI1 As Integer, Npir As String
        Dim BmpFileName As String, OffScnFiles As Integer, OneLine As String, ZiroFlag As Integer, tempInt As Integer
        Dim Hp1 As String, N As Integer, ToutoclaoNumber As String, ManCode0 As Integer, RegistNum As String, OkFlag As Integer
        Dim cx As Integer, cy As Integer, OuterX As Integer, OuterY As Integer, StartCol As Integer, EndCol As Integer
        Dim CheckDigit As Integer, CheckChar As String, GroupNo As Integer, RowNo As Integer, StartAdd As String, EndAdd As String
        Dim Bits(,) As Integer, Bits256(,) As Integer, Bout(,) As Integer, XYmarksPart(,) As Integer, SmallBits(,) As Integer
        Dim AddBits(,) As Integer, DayBits(,) As Integer, XYmarks256(,) As Integer
        Dim Tochnia() As Integer, X256() As Integer, Y256() As Integer, TotPix() As Integer, Codes() As Integer, XHead() As Integer, YHead() As Integer

        ' ReDim without Preserve clears these class-level arrays, so nothing from the previous
        ' slip is left in them when cordinat runs.
        ReDim XYmarks(50, 63)
        ReDim XYcordinat(63, 1)
        ReDim W360XYcordinat(32, 63, 1)

        Try
            cordinat(FileName)
        Catch ex As Exception
            ' If cordinat throws, FormNo 0 later sends the slip down the error-header path, and
            ' FileClose with no arguments closes every file opened with FileOpen.
            FormNo = 0
            FileClose()
        End Try
        ' An empty FileName after cordinat ends the call at once: nothing is written, renamed or
        ' counted, and the caller's variable keeps its value.
        If FileName = "" Then GoTo jomp1
        FinedBmpFiles()
        LastScan += 1
        If LastScan >= 0 Then
            BmpFileName = "\bmp" & Mid(Str(LastScan), 2) & ".bmp"
        Else
            BmpFileName = "\bmp" & Str(LastScan) & ".bmp"
        End If
        FreeFl = FreeFile()
        ' Record length 1 makes the bitmap an array of single bytes: every FileGet and FilePut
        ' position below is a 1-based byte offset, and each one-character string fills one record.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)
        '=============1 header=============
        HardForm = Space(165)
        ' Only the eleven listed form numbers are handled; any other value is folded into 0, which
        ' later sends the slip down the error-header path.
        If FormNo <> 1 And FormNo <> 2 And FormNo <> 3 And FormNo <> 4 And FormNo <> 51 And FormNo <> 52 And FormNo <> 53 And FormNo <> 54 And FormNo <> 55 And FormNo <> 66 And FormNo <> 67 Then FormNo = 0
        ' Byte 1 holds the output form code: 51 to 55 become 1 to 5, 66 becomes 16 and 67 becomes
        ' 17, while 0 to 4 are kept as they are.
        If FormNo = 51 Then
            Mid(HardForm, 1, 1) = Chr256(1)
        ElseIf FormNo = 52 Then
            Mid(HardForm, 1, 1) = Chr256(2)
        ElseIf FormNo = 53 Then
            Mid(HardForm, 1, 1) = Chr256(3)
        ElseIf FormNo = 54 Then
            Mid(HardForm, 1, 1) = Chr256(4)
        ElseIf FormNo = 55 Then
            Mid(HardForm, 1, 1) = Chr256(5)
        ElseIf FormNo = 66 Then
            Mid(HardForm, 1, 1) = Chr256(16)
        ElseIf FormNo = 67 Then
            Mid(HardForm, 1, 1) = Chr256(17)
        Else
            Mid(HardForm, 1, 1) = Chr256(FormNo)
        End If
        Mid(HardForm, 2, 2) = VersionChr

        ' Header layout: byte 1 form code, 2-3 VersionChr, 4-6 three zero codes, 7-15 customer
        ' number, 16-24 the nine-digit number, 25 a flag, 26-45 a 20-character name; free text
        ' starts at 48 and a display line at 86.
        Mid(HardForm, 4, 3) = Chr256(0) & Chr256(0) & Chr256(0)
        CalcCN = Space(9)
        Mid(HardForm, 7, 9) = CalcCN
        ToutoclaoNumber = Space(9)
        Mid(HardForm, 16, 9) = ToutoclaoNumber
        ZiroFlag = 1
        ' Byte 25 starts as Chr(1) and becomes Chr(0) only when the opt-out mark of forms 1 to 3
        ' is set; ZiroFlag carries the same choice to the display line.
        Mid(HardForm, 25, 1) = Chr(1)
        Npir = Space(20)
        Mid(HardForm, 26, 20) = Npir

        ' The Mid statement never lengthens a string: 86 to 165 is 80 places, so the 46 spaces and
        ' the message fill what fits. This case jumps straight to 45000, which writes all 165
        ' characters after the bitmap.
        If FormNo = 0 Then Mid(HardForm, 86) = Space(46) & "סריקה שגויה" : GoTo 45000

        RegistNum = Space(9)
        OkFlag = 0

        ' Forms above 50 have no number block, so the number scan and customer lookup are skipped
        ' and byte 25 keeps Chr(1).
        If FormNo > 50 Then GoTo 10900
        ' Each of forms 1 to 3 keeps its ten digit columns, 0 to 9, at a different place in the
        ' grid; StartCol and EndCol bound that block.
        If FormNo = 1 Then
            StartCol = 4 : EndCol = 13
        ElseIf FormNo = 2 Then
            StartCol = 16 : EndCol = 25
        ElseIf FormNo = 3 Then
            StartCol = 2 : EndCol = 11
        End If

        j = 0
        cx = 1
10000:
        ' Rows 1 to 9 give the nine digits, j being the digit position. i starts at -1 so the
        ' first column of the block yields 0 and the tenth 9; on form 2 a mark in column 19 gives
        ' i = 3.
        j = j + 1 : N = 0 : i = -1
        For cy = StartCol To EndCol
            ' A set mark holds -1, so N counts marks negatively: one mark leaves N at -1, two or
            ' more push it below -1.
            N = N + XYmarks(cx, cy)
            i = i + 1
            If XYmarks(cx, cy) Then Mid(RegistNum, j, 1) = Mid(Str(i), 2)
        Next cy
        ' With several marks in a row the digit just written is replaced by a space and OkFlag is
        ' raised, so the row counts as an error instead of taking the last mark.
        If N < -1 Then Mid(RegistNum, j, 1) = " " : OkFlag = -1
        cx = cx + 1
        If cx <= 9 Then GoTo 10000
        ' No digit marked at all means the slip has no number: the lookup is skipped and the
        ' header keeps its blank number fields.
        If RegistNum = Space(9) Then GoTo 10900
        ' Leading blanks are allowed but a blank after a digit is not: "   123456" passes, while
        ' "12 345678" raises OkFlag.
        For j = 2 To 9
            If Mid(RegistNum, j, 1) = " " And Mid(RegistNum, j - 1, 1) <> " " Then OkFlag = -1
        Next j
        If OkFlag Then
            ' Hp1 repeats the number for the display line with each blank doubled, the same
            ' doubling the customer number's leading blanks get further down.
            Hp1 = ""
            For j = 1 To 9
                Hp1 = Hp1 & Mid(RegistNum, j, 1)
                If Mid(RegistNum, j, 1) = " " Then Hp1 = Hp1 & " "
            Next j
            ' A blank first position means fewer than nine digits, which the code treats as a
            ' customer number; a full nine-digit entry is treated as the number for bytes 16-24.
            ' Each case writes its own pair of error texts at 86 and 48.
            If Mid(RegistNum, 1, 1) = " " Then
                Mid(HardForm, 86) = Space(3) & Hp1 & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח שגוי"
                Mid(HardForm, 48) = "מספר לקוח שגוי - שידור ללא טוטוקלאב"
            Else
                Mid(HardForm, 86) = Space(3) & Space(18) & Space(3) & Hp1 & Space(1) & "-" & Space(2) & "מספר טוטוקלאב שגוי"
                Mid(HardForm, 48) = "טוטוקלאב שגוי- שידור ללא טוטוקלאב"
            End If
            GoTo 10900
        End If

        ' And binds tighter than Or, so this reads as three form-specific pairs: row 1 column 14
        ' on form 1, 27 on form 2 or 12 on form 3. A mark there clears ZiroFlag and byte 25 and
        ' writes a fixed text at 48.
        If XYmarks(1, 14) And (FormNo = 1) Or XYmarks(1, 27) And (FormNo = 2) Or XYmarks(1, 12) And (FormNo = 3) Then
            ZiroFlag = 0
            Mid(HardForm, 25, 1) = Chr(0)
            Mid(HardForm, 48) = "שידור ללא טוטוקלאב לבקשת הלקוח"
        Else
            ZiroFlag = -1
            Mid(HardForm, 25, 1) = Chr(1)
        End If
        ' The names file is read as fixed 92-byte records; the short-number branch below uses the
        ' entered number directly as a record number.
        FileName2 = "c:\turbo\names.txt"
        FreeFl2 = FreeFile()

        ' Opening is retried with no upper bound, so a names file that cannot be opened holds the
        ' method here while DoEvents keeps the form responsive.
        Do
            Try
                FileOpen(FreeFl2, FileName2, OpenMode.Random, , , 92)
            Catch
                ' DateAndTime.Timer counts seconds since midnight and restarts at 0, so this waits
                ' out the last five seconds of the day; otherwise a deadline past 86400 would not
                ' be reached and the pause below would run until the next day.
                Do : Application.DoEvents() : Loop While TimeOfDay > #11:59:55 PM#
                ' WaitTime is an Integer, so the deadline is rounded: at 100.2 seconds it becomes
                ' 102, and at 100.9 it is also 102. The pause is therefore about one to two
                ' seconds.
                WaitTime = DateAndTime.Timer + 1.5
                Do While DateAndTime.Timer <= WaitTime : Application.DoEvents() : Loop
                Continue Do
            End Try
            Exit Do
        Loop

        ' OneLine must be exactly one record long: FileGet with StringIsFixedLength True reads as
        ' many characters as the string already holds.
        OneLine = Space(92)

        ' A short number is taken as the customer number and used below as the record number; Val
        ' skips the leading blanks, so "     4521" gives CN = 4521.
        If Mid(RegistNum, 1, 1) = " " Then
            CN = Val(RegistNum)
            ManCode0 = 0
        Else
            ToutoclaoNumber = RegistNum : tempInt = 0
            ' Check of the ninth digit: the body also lowers j, so j visits 8, 6, 4, 2, doubling
            ' those digits (a two-digit result is summed, 14 gives 1 + 4) and adding digits 7, 5,
            ' 3, 1 as they are. For 12345678 the sum is 7+7+3+5+8+3+4+1 = 38.
            For j = Len(ToutoclaoNumber) - 1 To 1 Step -1
                N = Val(Mid(ToutoclaoNumber, j, 1)) * 2
                If N > 9 Then N = Val(Mid(Str(N), 2, 1)) + Val(Mid(Str(N), 3, 1))
                tempInt = tempInt + N
                If j > 1 Then
                    j = j - 1
                    tempInt = tempInt + Val(Mid(ToutoclaoNumber, j, 1))
                End If
            Next j
            ' With a sum of 38, CheckDigit is 10 - 8 = 2, so 123456782 passes. CheckChar takes the
            ' last character of Str, so a sum ending in 0 gives CheckDigit 10 and expects "0".
            CheckDigit = 10 - (tempInt Mod 10)
            CheckChar = Mid(Str(CheckDigit), Len(Str(CheckDigit)), 1)
            ' A wrong check digit gets the same error texts as a malformed nine-digit number and
            ' skips the lookup; bytes 16-24 stay blank.
            If Mid(ToutoclaoNumber, Len(ToutoclaoNumber), 1) <> CheckChar Then
                Mid(HardForm, 86) = Space(3) & Space(18) & Space(3) & ToutoclaoNumber & Space(1) & "-" & Space(2) & "מספר טוטוקלאב שגוי"
                Mid(HardForm, 48) = "טוטוקלאב שגוי- שידור ללא טוטוקלאב"
                GoTo 10900
            End If
            ManCode0 = Val(ToutoclaoNumber)
            '========== find customer ==========
            CN = 0
            i = 0
            ' Records are scanned from 1 until end of file, comparing bytes 5-8 as read by CvI
            ' with the entered number; the first match wins and its record number becomes CN. A
            ' record that fails is skipped, and the search goes on.
            Do While Not EOF(FreeFl2)
                i = i + 1
                Try
                    FileGet(FreeFl2, OneLine, i, True)
                    If CvI(Mid(OneLine, 5, 4)) = ManCode0 Then
                        CN = i
                        GoTo 20400
                    End If
                Catch
                End Try
            Loop
            ' No record has this number: it still goes into bytes 16-24 and the display line, with
            ' "-" after it when the opt-out mark was set, but CN stays 0 and no name is filled.
            ToutoclaoNumber = RegistNum
            Mid(HardForm, 16, 9) = ToutoclaoNumber
            If ZiroFlag Then
                Hp1 = " "
            Else
                Hp1 = "-"
            End If
            Mid(HardForm, 86) = Space(3) & Space(18) & Space(3) & ToutoclaoNumber & Space(1) & Hp1
            GoTo 10900
        End If
20400:
        ' Reached from the short-number branch or a successful search. Record CN is read again and
        ' accepted only if its first four bytes equal CvS(CN); a mismatch or a read error is
        ' reported as an unknown customer.
        If CN > 0 Then
            Try
                FileGet(FreeFl2, OneLine, CN, True)
                If CvS(CN) = Mid(OneLine, 1, 4) Then
                    ' Adding 1000000000 forces ten digits, and Mid from 3 drops Str's leading
                    ' space and the 1, leaving nine zero-padded digits: 4521 gives " 1000004521"
                    ' and then "000004521".
                    CalcCN = Mid(Str(1000000000 + CvI(Mid(OneLine, 1, 4))), 3)
                    ToutoclaoNumber = Mid(Str(1000000000 + CvI(Mid(OneLine, 5, 4))), 3)
                    If Val(ToutoclaoNumber) <> 0 Then Mid(HardForm, 16, 9) = ToutoclaoNumber Else Mid(HardForm, 16, 9) = Space(9)
                    Npir = Mid(OneLine, 9, 20)
                    Mid(HardForm, 25, 20) = Npir
                    For j = 1 To 9
                        ' The first nonzero digit, at position j, sets the header field to j-1
                        ' spaces plus the digits, still nine characters, and CalcCN to twice as
                        ' many spaces; j = 9 ends the loop. For "000004521", j is 6: header "
                        ' 4521", CalcCN ten spaces then "4521".
                        If Mid(CalcCN, j, 1) <> "0" Then Mid(HardForm, 7, 9) = Space(j - 1) & Mid(CalcCN, j) : CalcCN = Space(2 * (j - 1)) & Mid(CalcCN, j) : j = 9
                    Next j
                    ' A stored number of zero shows as 18 blanks on the display line; bytes 16-24
                    ' were already blanked.
                    If ToutoclaoNumber = "000000000" Then ToutoclaoNumber = Space(18)
                    Npir = Mid(OneLine, 9, 20)
                    ' Leading blanks of the stored name are dropped for the display line only; the
                    ' copy written at 25 keeps them.
                    For j = 1 To 20
                        If Mid(Npir, j, 1) <> " " Then Npir = Mid(Npir, j) : j = 20
                    Next j
                    If ZiroFlag Then
                        Hp1 = " "
                    Else
                        Hp1 = "-"
                    End If
                    ' Display line from 86: three blanks, padded customer number, three blanks,
                    ' the nine-digit number, a blank, "-" for opt-out or a blank, two blanks and
                    ' the name; the Mid statement drops whatever passes 165.
                    Mid(HardForm, 86) = Space(3) & CalcCN & Space(3) & ToutoclaoNumber & Space(1) & Hp1 & Space(2) & Npir
                    GoTo 10900
                End If
                ' Record CN exists but holds another number: CN itself is padded the same way and
                ' shown with the unknown-customer text.
                CalcCN = Mid(Str(1000000000 + CN), 3)
                For j = 1 To 9
                    If Mid(CalcCN, j, 1) <> "0" Then Mid(HardForm, 7, 9) = Space(j - 1) & Mid(CalcCN, j) : CalcCN = Space(2 * (j - 1)) & Mid(CalcCN, j) : j = 9
                Next j
                Mid(HardForm, 86) = Space(3) & CalcCN & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח לא קיים"
                Mid(HardForm, 48) = "מספר לקוח לא קיים"
            Catch
                ' Reading record CN failed; the output is the same unknown-customer line.
                CalcCN = Mid(Str(1000000000 + CN), 3)
                For j = 1 To 9
                    If Mid(CalcCN, j, 1) <> "0" Then Mid(HardForm, 7, 9) = Space(j - 1) & Mid(CalcCN, j) : CalcCN = Space(2 * (j - 1)) & Mid(CalcCN, j) : j = 9
                Next j
                Mid(HardForm, 86) = Space(3) & CalcCN & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח לא קיים"
                Mid(HardForm, 48) = "מספר לקוח לא קיים"
            End Try
        End If
10900:
        ByteOFLine = " "
        ' Every path except FormNo 0 arrives here. Bytes 1 and 2 must be "B" and "M", the bitmap
        ' signature; anything else closes the file and End stops the whole application, not just
        ' this call.
        FileGet(FreeFl, ByteOFLine, 1, True)
        If ByteOFLine <> "B" Then
            FileClose(FreeFl)
            End
        End If
        FileGet(FreeFl, ByteOFLine, 2, True)
        If ByteOFLine <> "M" Then
            FileClose(FreeFl)
            End
        End If
        Fil10 = ""
        For j = 3 To 6
            FileGet(FreeFl, ByteOFLine, j, True)
            Fil10 = Fil10 & ByteOFLine
        Next j
        ' Bytes 3 to 6 are the bitmap header's four-byte file-size field; CvI turns them into
        ' FileSize, so FileSize + 1 is the first byte after the image.
        FileSize = CvI(Fil10)
        B = FileSize + 1
        ' Here only the form code and the two version characters go to FileSize+1 to FileSize+3;
        ' each converting branch later overwrites the first of them with its new code.
        FilePut(FreeFl, CStr(Chr256(FormNo)), B, True)
        For j = 1 To 2
            B = B + 1
            FilePut(FreeFl, Mid(VersionChr, j, 1), B, True)
        Next j
        ' The mark data follows a 165-byte slot: MarkH fills FileSize+166 to +169, POLI1 +170 to
        ' +173, and the grid bytes start at FileSize+174.
        B = FileSize + 165
        If FormNo = 1 Then
            ' MarkH is a pixel row taken from XYcordinat(0, 1) and moved by whole millimetres per
            ' form: VerticalPixelsPerMeter / 1000 is pixels per millimetre, so at 11811 pixels per
            ' metre 3 mm is CInt(35.433) = 35 pixels. Forms 51, 53, 54 and other form-66 codes use
            ' row 1.
            MarkH = XYcordinat(0, 1) - CInt(3 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 2 Then
            MarkH = XYcordinat(0, 1) - CInt(5 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 51 Then
            MarkH = 1
        ElseIf FormNo = 52 Then
            MarkH = XYcordinat(0, 1) + CInt(14 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 53 Then
            MarkH = 1
        ElseIf FormNo = 54 Then
            MarkH = 1
        ElseIf FormNo = 55 Then
            MarkH = XYcordinat(0, 1) + CInt(14 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 3 Then
            MarkH = XYcordinat(0, 1) - CInt(2 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 4 Then
            MarkH = XYcordinat(0, 1) - CInt(2 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 66 And BarCode = "10100011000001" Then
            MarkH = XYcordinat(0, 1) - CInt(3 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 66 And BarCode = "10100101100001" Then
            MarkH = XYcordinat(0, 1) - CInt(3 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 66 Then
            MarkH = 1
        ElseIf FormNo = 67 Then
            MarkH = XYcordinat(0, 1) - CInt(3 * VerticalPixelsPerMeter / 1000)
        Else
            MarkH = XYcordinat(0, 1) - CInt(2 * VerticalPixelsPerMeter / 1000)
        End If
        ' CvS gives four characters for the value, written one per byte record.
        Fil10 = CvS(MarkH)
        For j = 1 To 4
            B = B + 1
            FilePut(FreeFl, Mid(Fil10, j, 1), B, True)
        Next j

        If FormNo = 1 Then
            ' POLI1 is a second pixel row measured from XYcordinat(LastY, 1), with LastY as it
            ' stands before the form branches below change it.
            POLI1 = XYcordinat(LastY, 1) + CInt(7 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 2 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(9 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 51 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(20 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 52 Then
            POLI1 = XYcordinat(LastY, 1) - CInt(2 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 53 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(50 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 54 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(7 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 55 Then
            POLI1 = XYcordinat(LastY, 1) - CInt(2 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 3 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(7 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 4 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(7 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 66 And BarCode = "10100011000001" Then
            ' These two form-66 codes use fixed grid rows 12 and 14 instead of LastY; any other
            ' form-66 code gets the fixed value 700.
            POLI1 = XYcordinat(12, 1) + CInt(4 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 66 And BarCode = "10100101100001" Then
            POLI1 = XYcordinat(14, 1) + CInt(4 * VerticalPixelsPerMeter / 1000)
        ElseIf FormNo = 66 Then
            POLI1 = 700
        ElseIf FormNo = 67 Then
            POLI1 = XYcordinat(LastY, 1) + CInt(4 * VerticalPixelsPerMeter / 1000)
        Else
            POLI1 = XYcordinat(LastY, 1) + CInt(4 * VerticalPixelsPerMeter / 1000)
        End If

        Fil10 = CvS(POLI1)
        For j = 1 To 4
            B = B + 1
            FilePut(FreeFl, Mid(Fil10, j, 1), B, True)
        Next j
        ' Bits, Bits256 and Bout are cleared for every slip; Bits256 has room for the 360
        ' positions of eight marks that the 52 branch fills.
        ReDim Bits(7, 255)
        ReDim Bits256(7, 360)
        ReDim Bout(1, 1)
        ' Form 51 becomes form-1 grids of 26 columns by 21 rows: the marks are shifted right and
        ' down into a fresh array and each grid goes out as 546 bytes of 1 or 0.
        If FormNo = 51 Then
            ReDim XYmarksPart(13, 17)
            LastX = 26 : LastY = 21
            ' Bar code 121212 has five four-column blocks; OuterX runs 25, 19, 13, 7, 1, right to
            ' left, and each block becomes its own 546-byte grid, 2730 bytes in all.
            If BarCode = "121212" Then
                For OuterX = 25 To 0 Step -6
                    For cx = 10 To 13
                        For cy = 1 To 17
                            ' Only columns 10 to 13 of XYmarksPart are filled in this branch; the
                            ' rest stay zero from the ReDim, so each grid holds four mark columns
                            ' at grid columns 20 to 23, rows 5 to 21.
                            XYmarksPart(cx, cy) = XYmarks(OuterX + cx - 10, cy)
                        Next cy
                    Next cx
                    ' Bout is re-created for each block so no marks carry over from the previous
                    ' block.
                    ReDim Bout(50, 51)
                    For cx = 1 To 13
                        For cy = 1 To 17
                            Bout(cx + 10, cy + 4) = XYmarksPart(cx, cy)
                        Next cy
                    Next cx
                    ' Row 18 of the block's first three columns becomes three marks in grid row 1,
                    ' at columns 20, 18 and 16 in that order.
                    Bout(20, 1) = XYmarks(OuterX, 18)
                    Bout(18, 1) = XYmarks(OuterX + 1, 18)
                    Bout(16, 1) = XYmarks(OuterX + 2, 18)
                    For cy = 1 To LastY
                        For cx = 1 To LastX
                            B = B + 1
                            If Bout(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                            FilePut(FreeFl, ByteOFLine, B, True)
                        Next cx
                    Next cy
                Next OuterX
            Else
                ' Any other bar code gives one block: scan columns 16 to 28, rows 1 to 17, placed
                ' at grid columns 11 to 23 and rows 5 to 21.
                For cx = 1 To 13
                    For cy = 1 To 17
                        XYmarksPart(cx, cy) = XYmarks(cx + 15, cy)
                    Next cy
                Next cx
                ' XYmarks is re-created as the output grid; from here the scan marks exist only in
                ' XYmarksPart.
                ReDim XYmarks(50, 51)
                For cx = 1 To 13
                    For cy = 1 To 17
                        XYmarks(cx + 10, cy + 4) = XYmarksPart(cx, cy)
                    Next cy
                Next cx
                For cy = 1 To LastY
                    For cx = 1 To LastX
                        B = B + 1
                        If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                        FilePut(FreeFl, ByteOFLine, B, True)
                    Next cx
                Next cy
            End If
            ' The record is relabelled: byte FileSize+1 gets the form-1 code in place of 51.
            FormNo = 1
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        ElseIf FormNo = 53 Then
            ' Form 53 becomes form-3 grids of 21 columns by 15 rows, 315 bytes each, with 33 marks
            ' per block packed three to a row.
            ReDim SmallBits(5, 22)
            If BarCode = "221111" Then
                ' Bar code 221111 holds four blocks of 5 by 7 marks: OuterY 0 and 8 pick the row
                ' band and OuterX 0 and 5 the column band, so blocks go out in the order (0,0),
                ' (0,5), (8,0), (8,5).
                For OuterY = 0 To 8 Step 8
                    For OuterX = 0 To 5 Step 5
                        For cx = 1 To 5
                            For cy = 9 To 15
                                SmallBits(cx, cy) = XYmarks(OuterX + cx, OuterY + cy)
                            Next cy
                        Next cx
                        ReDim Bout(50, 51)
                        ' Marks are read row by row, five per row, and laid at grid columns 17,
                        ' 16, 15 from row 2; when j reaches 14 it wraps to 17 on the next row.
                        j = 17 : i = 2
                        For cy = 9 To 15
                            For cx = 1 To 5
                                Bout(j, i) = SmallBits(cx, cy)
                                j = j - 1
                                If j = 14 Then j = 17 : i = i + 1
                                ' In the last source row only the first three marks are taken:
                                ' setting cx to 5 makes Next end the loop, giving 6 × 5 + 3 = 33
                                ' marks, exactly grid rows 2 to 12.
                                If cy = 15 And cx = 3 Then cx = 5
                            Next cx
                        Next cy
                        LastX = 21 : LastY = 15
                        For cy = 1 To LastY
                            For cx = 1 To LastX
                                B = B + 1
                                If Bout(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                                FilePut(FreeFl, ByteOFLine, B, True)
                            Next cx
                        Next cy
                    Next OuterX
                Next OuterY
            ElseIf BarCode = "212111" Then
                ' Bar code 212111 has a single block in scan rows 16 to 22; they go to SmallBits
                ' rows 9 to 15 so the same packing applies, this time into XYmarks itself.
                For cx = 0 To 5
                    For cy = 16 To 22
                        SmallBits(cx, cy - 7) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 17 : i = 2
                For cy = 9 To 15
                    For cx = 1 To 5
                        XYmarks(j, i) = SmallBits(cx, cy)
                        j = j - 1
                        If j = 14 Then j = 17 : i = i + 1
                        If cy = 15 And cx = 3 Then cx = 5
                    Next cx
                Next cy
                LastX = 21 : LastY = 15
                For cy = 1 To LastY
                    For cx = 1 To LastX
                        B = B + 1
                        If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                        FilePut(FreeFl, ByteOFLine, B, True)
                    Next cx
                Next cy
            End If
            FormNo = 3
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        ElseIf FormNo = 52 Then
            ' Form 52: six groups of columns cx-1 to cx+2, for cx = 22, 18, 14, 10, 6, 2, each
            ' over rows 4 to 63, give positions 1 to 360 in that order; position 61 is group cx =
            ' 18, row 4.
            i = 0
            For cx = 22 To 2 Step -4
                For cy = 4 To 63
                    i = i + 1
                    For k = 0 To 4
                        Bits256(k, i) = 0
                    Next k
                    ' Bits 4 to 7 of each position take its four marks; bits 0 to 3 stay 0.
                    Bits256(4, i) = XYmarks(cx - 1, cy)
                    Bits256(5, i) = XYmarks(cx, cy)
                    Bits256(6, i) = XYmarks(cx + 1, cy)
                    Bits256(7, i) = XYmarks(cx + 2, cy)
                Next cy
            Next cx
            ' X256(2..12) takes 11 head marks: row 1 columns 6 down to 1, then row 2 columns 5
            ' down to 1.
            ReDim X256(12)
            i = 1
            For cx = 6 To 1 Step -1
                i = i + 1
                X256(i) = XYmarks(cx, 1)
            Next cx
            For cx = 5 To 1 Step -1
                i = i + 1
                X256(i) = XYmarks(cx, 2)
            Next cx

            ' Tochnia(1..7) takes row 1 columns 10 to 7 and row 2 columns 8 to 6; Tochnia(0)
            ' becomes their sum.
            ReDim Tochnia(7)
            i = 0
            For cx = 10 To 7 Step -1
                i = i + 1
                Tochnia(i) = XYmarks(cx, 1)
            Next cx
            For cx = 8 To 6 Step -1
                i = i + 1
                Tochnia(i) = XYmarks(cx, 2)
            Next cx
            For i = 1 To 7
                Tochnia(0) = Tochnia(0) + Tochnia(i)
            Next i
            ' With none of the seven marked, BringTochniaNumber is called with DayOfTochnia and
            ' the entry at the index it then holds is set.
            If Tochnia(0) = 0 Then
                BringTochniaNumber(DayOfTochnia)
                Tochnia(DayOfTochnia) = -1
            End If
            ' Y256(1..10) is row 3 read from column 10 down to column 1.
            ReDim Y256(20)
            For cx = 10 To 1 Step -1
                Y256(11 - cx) = XYmarks(cx, 3)
            Next cx
            ' The output grid starts empty: column 39 rows 2-12 take X256, row 1 columns 1-20 take
            ' Y256 (only 1-10 can be set), and row 1 columns 27 down to 21 take Tochnia 1 to 7.
            ReDim XYmarks(50, 51)
            For cy = 2 To 12
                XYmarks(39, cy) = X256(cy)
            Next cy
            For cx = 1 To 20
                XYmarks(cx, 1) = Y256(cx)
            Next cx
            For j = 1 To 7
                XYmarks(28 - j, 1) = Tochnia(j)
            Next j
            cy = 1
            ' Each position with a mark in its last three columns gets a row of its own from
            ' row 2 on. Only 32 rows fit. A 33rd ends the loop, and positions past it are
            ' not written.
            For i = 1 To 360
                If Bits256(5, i) Or Bits256(6, i) Or Bits256(7, i) Then
                    cy = cy + 1
                    If cy > 33 Then Exit For
                    ' Columns 5 to 8 take the position's four marks; columns 17 down to 11 repeat
                    ' Tochnia 1 to 7 on every written row.
                    For cx = 5 To 8
                        XYmarks(cx, cy) = Bits256(cx - 1, i)
                    Next cx
                    ' Columns 9 and 10 hold the position number as low and high byte: position 300
                    ' gives 300 Mod 256 = 44 and 300 \ 256 = 1.
                    XYmarks(9, cy) = i Mod 256
                    XYmarks(10, cy) = i \ 256
                    For cx = 1 To 7
                        XYmarks(18 - cx, cy) = Tochnia(cx)
                    Next cx
                End If
            Next i
            ' The grid is 40 by 34, but in rows 2 to 33 the loop jumps from column 18 to 38, so
            ' those rows write 20 bytes and rows 1 and 34 write 40: 720 bytes in all, unused rows
            ' as zeros.
            LastX = 40
            LastY = 34
            For cy = 1 To LastY
                For cx = 1 To LastX
                    If cy >= 2 And cy <= 33 Then
                        If cx = 18 Then cx = 38
                    End If
                    B = B + 1
                    ' In those rows columns 9 and 10 go out as byte values 0 to 255, not as 1 or 0
                    ' flags.
                    If cy >= 2 And cy <= 33 And (cx = 9 Or cx = 10) Then
                        ByteOFLine = Chr256(XYmarks(cx, cy))
                    ElseIf XYmarks(cx, cy) Then
                        ByteOFLine = Chr256(1)
                    Else
                        ByteOFLine = Chr256(0)
                    End If
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
            FormNo = 2
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        ElseIf FormNo = 54 Then
            ' Form 54 copies rows 0 to 51 of the scan grid into Bout and rebuilds XYmarks as a 12
            ' by 11 grid, 132 bytes.
            ReDim Bout(50, 51)
            For cx = 0 To 50
                For cy = 0 To 51
                    Bout(cx, cy) = XYmarks(cx, cy)
                Next cy
            Next cx
            ReDim XYmarks(50, 51)
            i = 0
            ' Even rows 4 to 22 give ten entries: column 18 goes to grid column 9 and column 21 to
            ' column 10, rows 1 to 10; rows 26 to 33 of column 21 then fill column 11, rows 1 to
            ' 8.
            For cy = 4 To 22 Step 2
                i = i + 1
                XYmarks(9, i) = Bout(18, cy)
                XYmarks(10, i) = Bout(21, cy)
            Next cy
            For cy = 1 To 8
                XYmarks(11, cy) = Bout(21, cy + 25)
            Next cy
            ' Rows 10 to 19 give grid rows 1 to 10; in each, every second scan column from 5 to 15
            ' goes to grid columns 3 to 8.
            For cy = 10 To 19
                j = 2
                For cx = 5 To 15 Step 2
                    j = j + 1
                    XYmarks(j, cy - 9) = Bout(cx, cy)
                Next cx
            Next cy
            LastX = 12 : LastY = 11
            For cy = 1 To LastY
                For cx = 1 To LastX
                    B = B + 1
                    If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
            ' Three column pairs of the new grid, (8, 7), (6, 5) and (4, 3), form groups 0, 1 and
            ' 2; group g owns entries 3g+1 to 3g+3 of TotPix and AddBits.
            ReDim AddBits(9, 99)
            ReDim TotPix(9)
            GroupNo = 0
            For cx = 8 To 4 Step -2
                StartAdd = "" : EndAdd = ""
                For cy = 1 To 10
                    ' StartAdd gets one character per marked row of the first column and EndAdd
                    ' per marked row of the second, coded cy - 1 + 48 and read back with Val.
                    If XYmarks(cx, cy) Then StartAdd = StartAdd & Chr256(cy - 1 + 48)
                    If XYmarks(cx - 1, cy) Then EndAdd = EndAdd & Chr256(cy - 1 + 48)
                Next cy
                ' When both columns have marks, each start row is paired with each end row and the
                ' three arrays grow together, the third entry 0. Start rows 2 and 5 with end row 3
                ' give pairs (1, 2) and (4, 2), count 2; at most 100 pairs fit entries 0 to 99.
                If StartAdd <> "" And EndAdd <> "" Then
                    For i = 1 To Len(StartAdd)
                        For j = 1 To Len(EndAdd)
                            AddBits(GroupNo * 3 + 1, TotPix(GroupNo * 3 + 1)) = Val(Mid(StartAdd, i, 1))
                            AddBits(GroupNo * 3 + 2, TotPix(GroupNo * 3 + 2)) = Val(Mid(EndAdd, j, 1))
                            AddBits(GroupNo * 3 + 3, TotPix(GroupNo * 3 + 3)) = 0
                            TotPix(GroupNo * 3 + 1) = TotPix(GroupNo * 3 + 1) + 1
                            TotPix(GroupNo * 3 + 2) = TotPix(GroupNo * 3 + 2) + 1
                            TotPix(GroupNo * 3 + 3) = TotPix(GroupNo * 3 + 3) + 1
                        Next j
                    Next i
                End If
                ' Each array goes out as a count byte, Chr of the pair count, then all 100 entries
                ' as one character each (Str(5) is " 5", Mid from 2 gives "5"): 303 bytes per
                ' group, 909 for the three.
                B = B + 1
                ByteOFLine = Chr(TotPix(GroupNo * 3 + 1))
                FilePut(FreeFl, ByteOFLine, B, True)
                For cy = 0 To 99
                    B = B + 1
                    ByteOFLine = Mid(Str(AddBits(GroupNo * 3 + 1, cy)), 2)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cy
                B = B + 1
                ByteOFLine = Chr(TotPix(GroupNo * 3 + 2))
                FilePut(FreeFl, ByteOFLine, B, True)
                For cy = 0 To 99
                    B = B + 1
                    ByteOFLine = Mid(Str(AddBits(GroupNo * 3 + 2, cy)), 2)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cy
                B = B + 1
                ByteOFLine = Chr(TotPix(GroupNo * 3 + 3))
                FilePut(FreeFl, ByteOFLine, B, True)
                For cy = 0 To 99
                    B = B + 1
                    ByteOFLine = Mid(Str(AddBits(GroupNo * 3 + 3, cy)), 2)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cy
                GroupNo = GroupNo + 1
            Next cx
            FormNo = 4
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        ElseIf FormNo = 55 Then
            ' Form 55 is rebuilt in the 40 by 34 layout of form 52. XHead(2..10) takes row 1
            ' columns 5 to 1 and row 2 columns 4 to 1.
            ReDim XHead(20)
            j = 1
            For cx = 5 To 1 Step -1
                j = j + 1
                XHead(j) = XYmarks(cx, 1)
            Next cx
            For cx = 4 To 1 Step -1
                j = j + 1
                XHead(j) = XYmarks(cx, 2)
            Next cx
            ' YHead(2..12) takes row 1 columns 9 to 6, row 2 columns 8 to 5 and row 3 columns 3 to
            ' 1.
            ReDim YHead(12)
            i = 1
            For cx = 9 To 6 Step -1
                i = i + 1
                YHead(i) = XYmarks(cx, 1)
            Next cx
            For cx = 8 To 5 Step -1
                i = i + 1
                YHead(i) = XYmarks(cx, 2)
            Next cx
            For cx = 3 To 1 Step -1
                i = i + 1
                YHead(i) = XYmarks(cx, 3)
            Next cx
            ReDim Codes(32)
            ReDim DayBits(7, 32)
            ' DayOfTochnia is reset here; the first row that needs it fills it through
            ' BringTochniaNumber and later rows reuse it while it is nonzero.
            DayOfTochnia = 0
            RowNo = 0
            For cy = 4 To 15
                RowNo = RowNo + 1
                For k = 0 To 3
                    Bits256(k, RowNo) = 0
                Next k
                Bits256(4, RowNo) = XYmarks(1, cy)
                Bits256(5, RowNo) = XYmarks(2, cy)
                Bits256(6, RowNo) = XYmarks(3, cy)
                Bits256(7, RowNo) = XYmarks(4, cy)
                ' Rows 4 to 15 each encode a number by marks: columns 5-7 count 300, 200, 100,
                ' columns 8-16 count 90 down to 10, columns 17-25 count 9 down to 1, all added.
                ' Marks in columns 6, 13 and 22 give 200 + 40 + 4 = 244.
                i = 0
                For k = 5 To 7
                    If XYmarks(k, cy) Then i = i + (8 - k) * 100
                Next k
                For k = 8 To 16
                    If XYmarks(k, cy) Then i = i + (17 - k) * 10
                Next k
                For k = 17 To 25
                    If XYmarks(k, cy) Then i = i + (26 - k)
                Next k
                tempInt = 0
                ' Columns 26 to 32 go reversed into DayBits 7 to 1, and tempInt counts how many
                ' are marked.
                For k = 26 To 32
                    If XYmarks(k, cy) Then tempInt = tempInt + 1
                    DayBits(33 - k, RowNo) = XYmarks(k, cy)
                Next k

                ' Only 1 to 360 is kept; a blank row or a sum above 360, such as 300 + 200,
                ' becomes code 0. A kept row with none of columns 26 to 32 marked gets the
                ' DayOfTochnia entry set.
                If i >= 1 And i <= 360 Then
                    Codes(RowNo) = i
                    If tempInt = 0 Then
                        If DayOfTochnia = 0 Then BringTochniaNumber(DayOfTochnia)
                        DayBits(DayOfTochnia, RowNo) = -1
                    End If
                Else
                    Codes(RowNo) = 0
                End If
            Next cy
            ' Like form 52: YHead fills column 39 and XHead row 1; rows 2 to 13 take the twelve
            ' rows with marks in columns 5-8, the code's low and high byte in 9 and 10, and
            ' DayBits 1 to 7 in columns 17 down to 11.
            ReDim XYmarks(50, 51)
            For cy = 2 To 12
                XYmarks(39, cy) = YHead(cy)
            Next cy
            For cx = 1 To 20
                XYmarks(cx, 1) = XHead(cx)
            Next cx
            cy = 1
            For RowNo = 1 To 12
                cy = cy + 1
                For cx = 5 To 8
                    XYmarks(cx, cy) = Bits256(cx - 1, RowNo)
                Next cx
                XYmarks(9, cy) = Codes(RowNo) Mod 256
                XYmarks(10, cy) = Codes(RowNo) \ 256
                For cx = 1 To 7
                    XYmarks(18 - cx, cy) = DayBits(cx, RowNo)
                Next cx
            Next RowNo
            ' Written as the same 720 bytes as form 52, with rows 14 to 33 zero, then relabelled
            ' as form 5.
            LastX = 40
            LastY = 34
            For cy = 1 To LastY
                For cx = 1 To LastX
                    If cy >= 2 And cy <= 33 Then
                        If cx = 18 Then cx = 38
                    End If
                    B = B + 1
                    If cy >= 2 And cy <= 33 And (cx = 9 Or cx = 10) Then
                        ByteOFLine = Chr256(XYmarks(cx, cy))
                    ElseIf XYmarks(cx, cy) Then
                        ByteOFLine = Chr256(1)
                    Else
                        ByteOFLine = Chr256(0)
                    End If
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
            FormNo = 5
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        ElseIf FormNo = 2 Then
            ' Form 2 is written twice: first the scan grid as LastY rows of LastX bytes, then a 0
            ' separator byte, then the marks regrouped as positions of eight bytes.
            For cy = 1 To LastY
                For cx = 1 To LastX
                    B = B + 1
                    If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
            B = B + 1
            ByteOFLine = Chr(0)
            FilePut(FreeFl, ByteOFLine, B, True)

            ReDim Bits(7, 255)
            i = 0
            ' Four groups of eight columns, starting at 29, 20, 11 and 2, each over rows 2 to 33,
            ' give 128 positions; positions 129 to 255 stay zero, and this part is 255 × 8 = 2040
            ' bytes.
            For cx = 29 To 2 Step -9
                For cy = 2 To 33
                    i = i + 1
                    For j = 0 To 7
                        Bits(j, i) = XYmarks(cx + j, cy)
                    Next j
                Next cy
            Next cx
            For cy = 1 To 255
                Hp1 = ""
                For cx = 0 To 7
                    B = B + 1
                    If Bits(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                    FilePut(FreeFl, ByteOFLine, B, True)
                    If ByteOFLine = Chr(0) Then
                        Hp1 = Hp1 & "0"
                    Else
                        Hp1 = Hp1 & "1"
                    End If
                Next cx
            Next cy
        ElseIf FormNo = 66 Then
            ' Form 66 becomes a form-16 grid of 32 columns by 13 rows, laid out by BarCode. Each
            ' layout first copies the scan marks into XYmarks256, because XYmarks is then
            ' re-created empty; an unlisted bar code writes the scan grid unchanged.
            If BarCode = "10011000000001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                ' The first stream takes row 1 from column 4 plus rows 2 to 4 in full, 37 marks,
                ' ten per row into grid columns 11 to 20 from row 2: rows 2, 3 and 4 full and 7 in
                ' row 5.
                j = 11 : i = 2
                For cy = 1 To 4
                    For cx = 1 To 10
                        If cy = 1 And cx < 4 Then cx = 4
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                ' The second stream takes columns 11 and 12 of rows 1 to 4 from column 12 of row
                ' 1, seven marks: the first at (32, 2), the rest in pairs at columns 31 and 32 of
                ' rows 3, 4 and 5.
                j = 32 : i = 2
                For cy = 1 To 4
                    For cx = 11 To 12
                        If cy = 1 And cx < 12 Then cx = 12
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 33 Then j = 31 : i = i + 1
                    Next cx
                Next cy
                ' Fixed marks for this bar code, set on every slip of it.
                XYmarks(27, 1) = -1 : XYmarks(26, 9) = -1
                ' Rows 5 to 7 (columns 4-10, 1-10 and 1-3, 20 places) are flattened into row 9
                ' columns 1 to 20; only set marks are copied and tempInt counts them.
                j = 1 : tempInt = 0
                For cx = 4 To 10
                    If XYmarks256(cx, 5) Then XYmarks(j, 9) = XYmarks256(cx, 5) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 1 To 10
                    If XYmarks256(cx, 6) Then XYmarks(j, 9) = XYmarks256(cx, 6) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 1 To 3
                    If XYmarks256(cx, 7) Then XYmarks(j, 9) = XYmarks256(cx, 7) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                ' With no mark in those rows, columns 5 and 6 of row 9 are set instead.
                If tempInt = 0 Then XYmarks(6, 9) = -1 : XYmarks(5, 9) = -1

            ElseIf BarCode = "10011010100001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 4
                    For cx = 1 To 10
                        If cy = 1 And cx < 4 Then cx = 4
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                j = 32 : i = 2
                For cy = 1 To 4
                    For cx = 11 To 12
                        If cy = 1 And cx < 12 Then cx = 12
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 33 Then j = 31 : i = i + 1
                    Next cx
                Next cy
                XYmarks(27, 1) = -1 : XYmarks(27, 9) = -1
                ' Row 6 holds choices: column 2 sets (32, 13), and the first marked of columns 5
                ' to 9 sets row 13 column 1, 3, 5, 7 or 9; with none marked, row 13 gets no choice
                ' mark.
                If XYmarks256(2, 6) Then XYmarks(32, 13) = -1
                If XYmarks256(5, 6) Then
                    XYmarks(1, 13) = -1
                ElseIf XYmarks256(6, 6) Then
                    XYmarks(3, 13) = -1
                ElseIf XYmarks256(7, 6) Then
                    XYmarks(5, 13) = -1
                ElseIf XYmarks256(8, 6) Then
                    XYmarks(7, 13) = -1
                ElseIf XYmarks256(9, 6) Then
                    XYmarks(9, 13) = -1
                End If
                j = 1 : tempInt = 0
                For cx = 4 To 10
                    If XYmarks256(cx, 7) Then XYmarks(j, 9) = XYmarks256(cx, 7) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(6, 9) = -1 : XYmarks(5, 9) = -1

            ElseIf BarCode = "10011010000001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 4
                    For cx = 1 To 10
                        If cy = 1 And cx < 4 Then cx = 4
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                j = 32 : i = 2
                For cy = 1 To 4
                    For cx = 11 To 12
                        If cy = 1 And cx < 12 Then cx = 12
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 33 Then j = 31 : i = i + 1
                    Next cx
                Next cy
                XYmarks(27, 1) = -1
                ' Row 5 is a single choice among columns 4 to 9, mapped to row 9 columns 28, 25,
                ' 29, 30, 31 or 32; the first marked wins and an empty row falls back to column
                ' 28.
                If XYmarks256(4, 5) Then
                    XYmarks(28, 9) = -1
                ElseIf XYmarks256(5, 5) Then
                    XYmarks(25, 9) = -1
                ElseIf XYmarks256(6, 5) Then
                    XYmarks(29, 9) = -1
                ElseIf XYmarks256(7, 5) Then
                    XYmarks(30, 9) = -1
                ElseIf XYmarks256(8, 5) Then
                    XYmarks(31, 9) = -1
                ElseIf XYmarks256(9, 5) Then
                    XYmarks(32, 9) = -1
                Else
                    XYmarks(28, 9) = -1
                End If
                If XYmarks256(2, 6) Then XYmarks(32, 13) = -1
                If XYmarks256(5, 6) Then
                    XYmarks(1, 13) = -1
                ElseIf XYmarks256(6, 6) Then
                    XYmarks(3, 13) = -1
                ElseIf XYmarks256(7, 6) Then
                    XYmarks(5, 13) = -1
                ElseIf XYmarks256(8, 6) Then
                    XYmarks(7, 13) = -1
                ElseIf XYmarks256(9, 6) Then
                    XYmarks(9, 13) = -1
                End If
                j = 1 : tempInt = 0
                For cx = 4 To 10
                    If XYmarks256(cx, 7) Then XYmarks(j, 9) = XYmarks256(cx, 7) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(6, 9) = -1 : XYmarks(5, 9) = -1

            ElseIf BarCode = "10011011000001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 4
                    For cx = 1 To 10
                        If cy = 1 And cx < 4 Then cx = 4
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                j = 32 : i = 2
                For cy = 1 To 4
                    For cx = 11 To 12
                        If cy = 1 And cx < 12 Then cx = 12
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 33 Then j = 31 : i = i + 1
                    Next cx
                Next cy
                ' Same layout as the first form-66 code, with the fixed row-1 mark at column 22
                ' instead of 27.
                XYmarks(22, 1) = -1 : XYmarks(26, 9) = -1
                j = 1 : tempInt = 0
                For cx = 4 To 10
                    If XYmarks256(cx, 5) Then XYmarks(j, 9) = XYmarks256(cx, 5) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 1 To 10
                    If XYmarks256(cx, 6) Then XYmarks(j, 9) = XYmarks256(cx, 6) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 1 To 3
                    If XYmarks256(cx, 7) Then XYmarks(j, 9) = XYmarks256(cx, 7) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(6, 9) = -1 : XYmarks(5, 9) = -1

            ElseIf BarCode = "10011100000001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 4
                    For cx = 1 To 10
                        If cy = 1 And cx < 4 Then cx = 4
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                j = 32 : i = 2
                For cy = 1 To 4
                    For cx = 11 To 12
                        If cy = 1 And cx < 12 Then cx = 12
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 33 Then j = 31 : i = i + 1
                    Next cx
                Next cy
                XYmarks(22, 1) = -1 : XYmarks(27, 9) = -1
                If XYmarks256(2, 6) Then XYmarks(32, 13) = -1
                If XYmarks256(5, 6) Then
                    XYmarks(1, 13) = -1
                ElseIf XYmarks256(6, 6) Then
                    XYmarks(3, 13) = -1
                ElseIf XYmarks256(7, 6) Then
                    XYmarks(5, 13) = -1
                ElseIf XYmarks256(8, 6) Then
                    XYmarks(7, 13) = -1
                ElseIf XYmarks256(9, 6) Then
                    XYmarks(9, 13) = -1
                End If
                j = 1 : tempInt = 0
                For cx = 4 To 10
                    If XYmarks256(cx, 7) Then XYmarks(j, 9) = XYmarks256(cx, 7) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(6, 9) = -1 : XYmarks(5, 9) = -1

            ElseIf BarCode = "10011011100001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 4
                    For cx = 1 To 10
                        If cy = 1 And cx < 4 Then cx = 4
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                j = 32 : i = 2
                For cy = 1 To 4
                    For cx = 11 To 12
                        If cy = 1 And cx < 12 Then cx = 12
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 33 Then j = 31 : i = i + 1
                    Next cx
                Next cy
                XYmarks(22, 1) = -1
                If XYmarks256(4, 5) Then
                    XYmarks(28, 9) = -1
                ElseIf XYmarks256(5, 5) Then
                    XYmarks(25, 9) = -1
                ElseIf XYmarks256(6, 5) Then
                    XYmarks(29, 9) = -1
                ElseIf XYmarks256(7, 5) Then
                    XYmarks(30, 9) = -1
                ElseIf XYmarks256(8, 5) Then
                    XYmarks(31, 9) = -1
                ElseIf XYmarks256(9, 5) Then
                    XYmarks(32, 9) = -1
                Else
                    XYmarks(28, 9) = -1
                End If
                If XYmarks256(2, 6) Then XYmarks(32, 13) = -1
                If XYmarks256(5, 6) Then
                    XYmarks(1, 13) = -1
                ElseIf XYmarks256(6, 6) Then
                    XYmarks(3, 13) = -1
                ElseIf XYmarks256(7, 6) Then
                    XYmarks(5, 13) = -1
                ElseIf XYmarks256(8, 6) Then
                    XYmarks(7, 13) = -1
                ElseIf XYmarks256(9, 6) Then
                    XYmarks(9, 13) = -1
                End If
                j = 1 : tempInt = 0
                For cx = 4 To 10
                    If XYmarks256(cx, 7) Then XYmarks(j, 9) = XYmarks256(cx, 7) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(6, 9) = -1 : XYmarks(5, 9) = -1

            ElseIf BarCode = "11001000000001" Then
                ReDim XYmarks256(12, 9)
                For cx = 1 To 12
                    For cy = 1 To 9
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                ' These codes use a wider stream: rows 1 to 7, columns 2 to 11, 70 marks, ten per
                ' row into columns 11 to 20 of grid rows 2 to 8.
                j = 11 : i = 2
                For cy = 1 To 7
                    For cx = 2 To 11
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                XYmarks(17, 1) = -1 : XYmarks(27, 9) = -1
                j = 1 : tempInt = 0
                For cx = 2 To 11
                    If XYmarks256(cx, 8) Then XYmarks(j, 9) = XYmarks256(cx, 8) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 2 To 11
                    If XYmarks256(cx, 9) Then XYmarks(j, 9) = XYmarks256(cx, 9) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(7, 9) = -1 : XYmarks(6, 9) = -1

            ElseIf BarCode = "11001000100001" Then
                ReDim XYmarks256(12, 12)
                For cx = 1 To 12
                    For cy = 1 To 12
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 7
                    For cx = 2 To 11
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                XYmarks(16, 1) = -1
                ' Column 7 of row 8 chooses between (29, 9) and the default (28, 9).
                If XYmarks256(7, 8) Then XYmarks(29, 9) = -1 Else XYmarks(28, 9) = -1
                If XYmarks256(3, 10) Then
                    XYmarks(1, 13) = -1
                ElseIf XYmarks256(5, 10) Then
                    XYmarks(2, 13) = -1
                ElseIf XYmarks256(7, 10) Then
                    XYmarks(3, 13) = -1
                End If
                j = 1 : tempInt = 0
                For cx = 2 To 11
                    If XYmarks256(cx, 11) Then XYmarks(j, 9) = XYmarks256(cx, 11) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 2 To 11
                    If XYmarks256(cx, 12) Then XYmarks(j, 9) = XYmarks256(cx, 12) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(7, 9) = -1 : XYmarks(6, 9) = -1

            ElseIf BarCode = "10100011000001" Then
                ReDim XYmarks256(12, 14)
                For cx = 1 To 12
                    For cy = 1 To 14
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 7
                    For cx = 2 To 11
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                ' Row 11 picks one of the row-1 marks at columns 8 to 11 from its columns 2, 4 and
                ' 6, falling back to column 11.
                If XYmarks256(2, 11) Then
                    XYmarks(8, 1) = -1
                ElseIf XYmarks256(4, 11) Then
                    XYmarks(9, 1) = -1
                ElseIf XYmarks256(6, 11) Then
                    XYmarks(10, 1) = -1
                Else
                    XYmarks(11, 1) = -1
                End If
                If XYmarks256(4, 12) Then XYmarks(29, 13) = -1
                ' Row 8 columns 3-10 and row 9 columns 2-10 are copied set or not into row 13
                ' columns 1 to 17.
                j = 1
                For cx = 3 To 10
                    XYmarks(j, 13) = XYmarks256(cx, 8)
                    j = j + 1
                Next cx
                For cx = 2 To 10
                    XYmarks(j, 13) = XYmarks256(cx, 9)
                    j = j + 1
                Next cx
                XYmarks(27, 9) = -1
                j = 1 : tempInt = 0
                For cx = 2 To 11
                    If XYmarks256(cx, 13) Then XYmarks(j, 9) = XYmarks256(cx, 13) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 2 To 11
                    If XYmarks256(cx, 14) Then XYmarks(j, 9) = XYmarks256(cx, 14) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(7, 9) = -1 : XYmarks(6, 9) = -1

            ElseIf BarCode = "10100101100001" Then
                ReDim XYmarks256(12, 16)
                For cx = 1 To 12
                    For cy = 1 To 16
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                j = 11 : i = 2
                For cy = 1 To 7
                    For cx = 2 To 11
                        XYmarks(j, i) = XYmarks256(cx, cy)
                        j = j + 1
                        If j = 21 Then j = 11 : i = i + 1
                    Next cx
                Next cy
                If XYmarks256(3, 9) Then
                    XYmarks(8, 1) = -1
                ElseIf XYmarks256(5, 9) Then
                    XYmarks(9, 1) = -1
                ElseIf XYmarks256(7, 9) Then
                    XYmarks(10, 1) = -1
                Else
                    XYmarks(11, 1) = -1
                End If
                If XYmarks256(7, 8) Then XYmarks(29, 9) = -1 Else XYmarks(28, 9) = -1
                j = 1
                For cx = 3 To 10
                    XYmarks(j, 13) = XYmarks256(cx, 12)
                    j = j + 1
                Next cx
                For cx = 2 To 10
                    XYmarks(j, 13) = XYmarks256(cx, 13)
                    j = j + 1
                Next cx
                If XYmarks256(9, 14) Then XYmarks(29, 13) = -1
                j = 1 : tempInt = 0
                For cx = 2 To 11
                    If XYmarks256(cx, 15) Then XYmarks(j, 9) = XYmarks256(cx, 15) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                For cx = 2 To 11
                    If XYmarks256(cx, 16) Then XYmarks(j, 9) = XYmarks256(cx, 16) : tempInt = tempInt + 1
                    j = j + 1
                Next cx
                If tempInt = 0 Then XYmarks(7, 9) = -1 : XYmarks(6, 9) = -1
            End If
            ' Every form-66 result goes out as 32 by 13 = 416 bytes and is relabelled as form 16.
            LastX = 32
            LastY = 13
            For cy = 1 To LastY
                For cx = 1 To LastX
                    B = B + 1
                    If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
            FormNo = 16
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        ElseIf FormNo = 67 Then
            ' Form 67 becomes a form-17 grid of 25 by 7, 175 bytes. Here scan row 1 columns 2-9 go
            ' to row 2 columns 9-16, row 2 columns 2-8 to row 7 columns 18-24, and rows 3 to 6
            ' keep their row with the same +7 shift.
            If BarCode = "11001010100001" Then
                ReDim XYmarks256(12, 6)
                For cx = 1 To 12
                    For cy = 1 To 6
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                For cx = 2 To 9
                    XYmarks(cx + 7, 2) = XYmarks256(cx, 1)
                Next cx
                For cx = 2 To 8
                    XYmarks(cx + 16, 7) = XYmarks256(cx, 2)
                Next cx
                For cy = 3 To 6
                    For cx = 2 To 9
                        XYmarks(cx + 7, cy) = XYmarks256(cx, cy)
                    Next cx
                Next cy
            ElseIf BarCode = "11001001100001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                ' Row 1 is a choice among columns 2, 4, 6 and 8, stored at row 2 columns 18 to 21;
                ' when none of the first three is marked column 21 is set, so the last choice is
                ' also the default.
                If XYmarks256(2, 1) Then XYmarks(18, 2) = -1
                If XYmarks256(4, 1) Then XYmarks(19, 2) = -1
                If XYmarks256(6, 1) Then XYmarks(20, 2) = -1
                If XYmarks256(8, 1) Then XYmarks(21, 2) = -1
                If XYmarks(18, 2) = 0 And XYmarks(19, 2) = 0 And XYmarks(20, 2) = 0 Then XYmarks(21, 2) = -1
                For cx = 2 To 9
                    XYmarks(cx + 7, 2) = XYmarks256(cx, 2)
                Next cx
                For cx = 2 To 8
                    XYmarks(cx + 16, 7) = XYmarks256(cx, 3)
                Next cx
                For cy = 4 To 7
                    For cx = 2 To 9
                        XYmarks(cx + 7, cy - 1) = XYmarks256(cx, cy)
                    Next cx
                Next cy
            ElseIf BarCode = "11001010000001" Then
                ReDim XYmarks256(12, 7)
                For cx = 1 To 12
                    For cy = 1 To 7
                        XYmarks256(cx, cy) = XYmarks(cx, cy)
                    Next cy
                Next cx
                ReDim XYmarks(50, 51)
                If XYmarks256(2, 1) Then XYmarks(18, 2) = -1
                If XYmarks256(4, 1) Then XYmarks(19, 2) = -1
                If XYmarks256(6, 1) Then XYmarks(20, 2) = -1
                If XYmarks256(8, 1) Then XYmarks(21, 2) = -1
                If XYmarks256(10, 1) Then XYmarks(24, 2) = -1
                ' Same scheme with a fifth choice, column 10 to column 24, which is also the
                ' default when the first four are empty; row 2 gives only columns 2 and 3 here.
                If XYmarks(18, 2) = 0 And XYmarks(19, 2) = 0 And XYmarks(20, 2) = 0 And XYmarks(21, 2) = 0 Then XYmarks(24, 2) = -1
                For cx = 2 To 3
                    XYmarks(cx + 7, 2) = XYmarks256(cx, 2)
                Next cx
                For cx = 2 To 8
                    XYmarks(cx + 16, 7) = XYmarks256(cx, 3)
                Next cx
                For cy = 4 To 7
                    For cx = 2 To 9
                        XYmarks(cx + 7, cy - 1) = XYmarks256(cx, cy)
                    Next cx
                Next cy
            End If
            LastX = 25
            LastY = 7
            For cy = 1 To LastY
                For cx = 1 To LastX
                    B = B + 1
                    If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
            FormNo = 17
            ByteOFLine = Chr256(FormNo)
            FilePut(FreeFl, ByteOFLine, FileSize + 1, True)
        Else
            ' The remaining forms, 1, 3 and 4, need no reshaping: the scan grid goes out as it
            ' stands, LastY rows of LastX bytes.
            For cy = 1 To LastY
                For cx = 1 To LastX
                    B = B + 1
                    If XYmarks(cx, cy) Then ByteOFLine = Chr(1) Else ByteOFLine = Chr(0)
                    FilePut(FreeFl, ByteOFLine, B, True)
                Next cx
            Next cy
        End If
        ' Skips the text-header write, which only the FormNo 0 path uses.
        GoTo 45100

45000:
        ' FormNo 0 path: the size is read as on the main path but the signature is not checked,
        ' and all 165 HardForm characters go out from FileSize+1, one per byte record.
        Fil10 = ""
        ByteOFLine = " "
        For j = 3 To 6
            FileGet(FreeFl, ByteOFLine, j, True)
            Fil10 = Fil10 & ByteOFLine
        Next j
        FileSize = CvI(Fil10)
        B = FileSize
        For j = 1 To 165
            B = B + 1
            FilePut(FreeFl, Mid(HardForm, j, 1), B, True)
        Next j

45100:
        FileClose(FreeFl)
        PathName = ""
        ' PathName becomes the text before the last backslash of FileName; setting j to 1 stops
        ' the backward scan at the first backslash met, so d1\d2\x.bmp gives d1\d2.
        For j = Len(FileName) To 1 Step -1
            If Mid(FileName, j, 1) = "\" Then PathName = Mid(FileName, 1, j - 1) : j = 1
        Next j
        FinedBmpFiles()
        LastScan += 1
        ' Str puts a leading space before non-negative numbers, which Mid from 2 removes: 7 gives
        ' "\bmp7.bmp". A negative number has its minus sign instead, so -3 gives "\bmp-3.bmp".
        If LastScan >= 0 Then
            BmpFileName = "\bmp" & Mid(Str(LastScan), 2) & ".bmp"
        Else
            BmpFileName = "\bmp" & Str(LastScan) & ".bmp"
        End If

        ' A failed rename is ignored: the scan keeps its old name while the counter below is still
        ' raised.
        Try
            Rename(FileName, PathName & BmpFileName)
        Catch
        End Try

        ' The counter is read, raised and written back; GetValue returns the Nothing default when
        ' the value is missing, which becomes 0 in the Integer, so the first slip stores 1.
        OffScnFiles = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "NoOffScnFiles", Nothing)
        OffScnFiles += 1
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "NoOffScnFiles", OffScnFiles)
        ' The names file, opened only for forms up to 50, is closed here and nowhere else in this
        ' method.
        FileClose(FreeFl)
        FileClose(FreeFl2)
        FreeFl = FreeFile()
        ' Opening for Output creates the file or empties it, and closing it at once leaves NewBmp
        ' empty; errors are ignored, and the ByRef FileName keeps this path either way.
        FileName = "c:\turbo\NewBmp"
        Try
            FileOpen(FreeFl, FileName, OpenMode.Output)
            FileClose(FreeFl)
        Catch
        End Try
jomp1:
    End Sub

End Class
