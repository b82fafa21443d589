' Reads a scanned form from a BMP image taken as three bytes per pixel, and decides which printed
' layout it uses and where its cells lie. One routine checks the header, then tries detectors in a
' fixed order: a bar pattern at the top right, a dark mark with a second mark 104 mm to its right,
' a column found from 113 mm, a bar code down the left, a row of sample points, and red corner
' marks. The first detector that succeeds sets the shared coordinate arrays, FormNo and the
' First/Last ranges, then jumps to Baky, which calls the cell routines. Some paths also paint
' frames into the file.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Results go into class fields, not a return value. FormNo names the layout, with 0 when none
    ''' fits. XYcordinat or W360XYcordinat hold pixel positions, and FirstX, LastX, FirstY and LastY
    ''' bound the cells visited at Baky. FileName is ByRef because a file without the BM signature
    ''' is deleted and the caller's path is then emptied. In most scans a row is counted from the
    ''' top of the image and a column from the left, both from 1.
    ''' </summary>
    Private Sub cordinat(ByRef FileName As String)
        Dim ByteReadStr As Char
        Dim buto, AlphaS As String
        Dim SensColor(,) As Short
        Dim i, j, v, hh, P1, P2, CheckOffsetBackWard, XeNext, YeNext, PanelYNext As Integer
        Dim OffsetOfLine, Exc, Ey As Object
        Dim Level, HeightMm, Sapir, WidthMlimeter, MagneticHight, MagneticHight1 As Single
        Dim Level1, Sens, PointAngle, Angle, Radius As Double
        Dim VerPixel1, VerPixel2, YEndLine, YEndSaya As Integer
        Dim Ex1, Ex2, EyStart, EyEnd, Ey1, Ey1C, MarkXLow, MarkXHigh As Integer
        Dim RowOffset, ColOffset, XStart, YStart, LastYTemp, NoMarks, LinesFound As Integer
        Dim hees, SapirBlak, sapir3 As Integer

        ' FreeFl is a class field. The number is passed to XcordinatBlake, Ycordinat and the other
        ' helpers below, so they read the same open file.
        FreeFl = FreeFile()
        ' In Random mode with a record length of 1, each FileGet and FilePut position is a 1-based
        ' byte offset into the file. FileOpen stands before the Try, so a failure to open does not
        ' reach the Catch at the end.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)
        Try

        ' Bytes 1 and 2 must be "B" and "M", the BMP signature. A file that fails this is closed,
        ' deleted from disk, and the caller's FileName is emptied before the routine returns with
        ' FormNo 0. The later header checks only reject the file and never delete it.
        FileGet(FreeFl, ByteReadStr, 1, True)
        If ByteReadStr <> "B" Then
            FileClose(FreeFl)
            Kill(FileName)
            FileName = ""
            FormNo = 0
            Exit Sub
        End If
        FileGet(FreeFl, ByteReadStr, 2, True)
        If ByteReadStr <> "M" Then
            FileClose(FreeFl)
            Kill(FileName)
            FileName = ""
            FormNo = 0
            Exit Sub
        End If

        ' Each header field is read byte by byte into a four-character string and converted by
        ' CvI. The positions follow the BMP header, counted from 1: bytes 3–6 hold the file size,
        ' 11–14 the start of the pixel data, 19–22 the width, 23–26 the height, and 39–42 and
        ' 43–46 the horizontal and vertical pixels per metre.
        buto = ""
        For i = 3 To 6
            FileGet(FreeFl, ByteReadStr, i, True)
            buto = buto & ByteReadStr
        Next
        FileSize = CvI(buto)
        buto = ""
        For i = 11 To 14
            FileGet(FreeFl, ByteReadStr, i, True)
            buto = buto & ByteReadStr
        Next
        Offset = CvI(buto)
        buto = ""
        For i = 19 To 22
            FileGet(FreeFl, ByteReadStr, i, True)
            buto = buto & ByteReadStr
        Next
        WidthPixels = CvI(buto)
        ' Rejects a header that cannot describe the bytes actually present. The stated size may
        ' not exceed the real length, and the pixel data must start at or after byte 54 (a 14-byte
        ' file header plus a 40-byte info header) and before the end. One row of width × 3 bytes
        ' must also fit. Example: FileSize 1000054 with Offset 54 leaves 1000000 bytes, so any
        ' width above 333333 is refused.
        If FileSize > LOF(FreeFl) OrElse Offset < 54 OrElse Offset >= FileSize OrElse WidthPixels < 1 OrElse WidthPixels > (FileSize - Offset) \ 3 Then
            FileClose(FreeFl)
            FormNo = 0
            Exit Sub
        End If
        ' SensColor is only a scratch buffer for the three bytes of the pixel being tested. Most
        ' scans use row 0 of it; the bar code scan further down indexes it by row number.
        ReDim SensColor(WidthPixels, 2)
        buto = ""
        For i = 23 To 26
            FileGet(FreeFl, ByteReadStr, i, True)
            buto = buto & ByteReadStr
        Next
        HightPixels = CvI(buto)
        ' The height must be positive, so a BMP stored top-down with a negative height is refused.
        ' Each row must hold at least width × 3 bytes. This also keeps the division that yields
        ' WidthBytes below away from zero.
        If HightPixels < 1 OrElse (FileSize - Offset) \ HightPixels < WidthPixels * 3 Then
            FileClose(FreeFl)
            FormNo = 0
            Exit Sub
        End If
        buto = ""
        For i = 39 To 42
            FileGet(FreeFl, ByteReadStr, i, True)
            buto = buto & ByteReadStr
        Next
        HorizPixelsPerMeter = CvI(buto)
        ' Only two scanner resolutions are recognised: 5800–6000 pixels per metre is taken as 150
        ' dpi (150 / 0.0254 ≈ 5906), and 7700–7970 as 200 dpi (≈ 7874). Any other value leaves Dpi
        ' at whatever the field already held, and every Dpi-scaled offset below uses that value.
        If (HorizPixelsPerMeter > 5800) And (HorizPixelsPerMeter < 6000) Then
            Dpi = 150
        ElseIf (HorizPixelsPerMeter > 7700) And (HorizPixelsPerMeter < 7970) Then
            Dpi = 200
        End If
        buto = ""
        For i = 43 To 46
            FileGet(FreeFl, ByteReadStr, i, True)
            buto = buto & ByteReadStr
        Next
        VerticalPixelsPerMeter = CvI(buto)
        If HorizPixelsPerMeter < 1 OrElse VerticalPixelsPerMeter < 1 Then
            FileClose(FreeFl)
            FormNo = 0
            Exit Sub
        End If
        ' The row stride comes from the data size divided by the height rather than from width ×
        ' 3. That way it includes the padding that rounds each BMP row up to a multiple of four
        ' bytes. Example: 1241 pixels × 3 = 3723 bytes, padded to 3724. With 1754 rows the data is
        ' 6531896 bytes, and 6531896 / 1754 gives 3724.
        WidthBytes = (FileSize - Offset) / HightPixels
        ' The resolutions are turned into pixels per millimetre so later distances can be written
        ' in millimetres. At 150 dpi the header gives about 5905 per metre, which is 5.905 per
        ' millimetre. An image 1754 rows tall then has a HeightMm of about 297.
        HorizPixelsPerMlimeter = HorizPixelsPerMeter / 1000
        VerticalPixelsPerMlimeter = VerticalPixelsPerMeter / 1000
        HeightMm = HightPixels / VerticalPixelsPerMlimeter
        ' Level is the distance in millimetres from the top at which the first detector looks for
        ' its bar pattern. It steps through 11, 14, 17, 20, 23 and 26 until a pattern matches.
        Level = 11

        Do
            VerPixel = VerticalPixelsPerMlimeter * Level
            ' The scan covers one row of the right-hand strip of the page. It runs leftwards from
            ' the second-last column to the column 163 mm from the left edge.
            P1 = WidthPixels - 1
            P2 = HorizPixelsPerMlimeter * 163
            ' Every scan locates a pixel with the same formula. A BMP stores its rows bottom-up,
            ' so row r counted from the top starts FileSize − r × WidthBytes bytes into the file;
            ' column P adds (P − 1) × 3, and the 1 makes it a record number. Example: FileSize
            ' 6531950, WidthBytes 3724, row 10 and column 1 give 6531950 − 37240 + 0 + 1 =
            ' 6494711. The formula assumes the pixel data runs to the very end of the file.
            OffsetOfLine = FileSize - VerPixel * WidthBytes + ((P1 - 1) * 3) + 1
            CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + ((P2 - 1) * 3) + 1
            ' Ey follows the column of position i so that bar edges can be stored as columns.
            ' YEndLine is the slot for the next edge and counts down from 37 to 31. Exc is nonzero
            ' while the scan is inside a dark run.
            Ey = P1
            YEndLine = 37
            Exc = 0
            For i = OffsetOfLine To CheckOffsetBackWard Step -3
                FileGet(FreeFl, ByteReadStr, i, True)
                SensColor(0, 0) = Asc(ByteReadStr)

                FileGet(FreeFl, ByteReadStr, i + 1, True)
                SensColor(0, 1) = Asc(ByteReadStr)

                FileGet(FreeFl, ByteReadStr, i + 2, True)
                SensColor(0, 2) = Asc(ByteReadStr)

                ' A pixel counts as dark when all three bytes are below 170, and as light when all
                ' are above 180. Between those limits neither branch runs, so the run state is
                ' kept. Only the first dark pixel of a run is recorded, which is the run's
                ' right-hand edge because the scan moves leftwards.
                If ((SensColor(0, 0) < 170 And SensColor(0, 1) < 170 And SensColor(0, 2) < 170)) Then
                    If Exc = 0 Then
                        XYcordinat(YEndLine, 0) = Ey

                        ' After a hit the scan skips two extra pixels. Here i drops 6 bytes, and
                        ' Next takes off 3 more; Ey drops 2 here and 1 below, so both still point
                        ' at the same pixel. Seven edges fill slots 37 down to 31, and the seventh
                        ' stops the scan.
                        Ey = Ey - 2
                        i = i - (3 * 2)

                        If YEndLine = 31 Then Exit For
                        YEndLine = YEndLine - 1

                        Exc = Exc + 1
                    End If
                ElseIf SensColor(0, 0) > 180 And SensColor(0, 1) > 180 And SensColor(0, 2) > 180 Then
                    If Exc > 0 Then Exc = 0
                End If
                Ey = Ey - 1
            Next
            ' BarCode is built from the six gaps between the seven edges, leftmost pair first,
            ' since slot 31 holds the leftmost edge. At 150 dpi a gap of 5 to 9 pixels is a 1 and
            ' 11 to 17 is a 2. At 200 dpi the limits become 800 \ 150 = 5, 2000 \ 150 = 13 and
            ' 3600 \ 150 = 24. A gap on a limit or outside both ranges adds nothing, so the code
            ' comes out shorter than six characters and matches nothing.
            BarCode = ""
            For YEndLine = 32 To 37
                If ((XYcordinat(YEndLine, 0) - XYcordinat(YEndLine - 1, 0) > Dpi * 4 \ 150) And (XYcordinat(YEndLine, 0) - XYcordinat(YEndLine - 1, 0) < Dpi * 10 \ 150)) Then
                    BarCode = BarCode & "1"
                ElseIf ((XYcordinat(YEndLine, 0) - XYcordinat(YEndLine - 1, 0) > Dpi * 10 \ 150) And (XYcordinat(YEndLine, 0) - XYcordinat(YEndLine - 1, 0) < Dpi * 18 \ 150)) Then
                    BarCode = BarCode & "2"
                End If
            Next
            ' Eight codes are accepted here; the six that have columns below lead to layout 51. The
            ' code stays in BarCode and decides the columns below and the cell set at Baky.
            If (BarCode = "212112") Or (BarCode = "121212") Or (BarCode = "222111") Or (BarCode = "122211") Or (BarCode = "212121") Or (BarCode = "221211") Or (BarCode = "212211") Or (BarCode = "122121") Then
                ' The first reference mark is sought in a column 10 mm left of the leftmost bar
                ' edge. The scan moves up from 10 mm below the bar row to 4 mm above it, since
                ' each step of WidthBytes moves one row up the image. The test ignores the third
                ' byte, so any pixel whose first two bytes are below 170 counts. This column is
                ' kept in XYcordinat(30, 0) as one end of the skew baseline.
                VerPixel1 = VerticalPixelsPerMlimeter * (Level + 10)
                VerPixel2 = VerticalPixelsPerMlimeter * (Level - 4)

                P1 = XYcordinat(31, 0) - CInt(HorizPixelsPerMlimeter * 10)
                XYcordinat(30, 0) = P1
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((P1 - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + ((P1 - 1) * 3) + 1
                YEndSaya = 0

                For i = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170) Then
                        ' Turns a byte position back into its row. FileSize − i is r × WidthBytes
                        ' minus the column bytes, so integer division gives r − 1, and adding 1
                        ' restores r. With the numbers above: (6531950 − 6494711) \ 3724 + 1 =
                        ' 37239 \ 3724 + 1 = 10.
                        YEndSaya = (FileSize - i) \ WidthBytes + 1
                        Exit For
                    End If
                Next
                If YEndSaya = 0 Then Exit Do

                ' The second search runs in the column 154 mm left of the bar edge. It moves
                ' upward from 25 mm below YEndSaya to 10 mm from the top and needs a pixel that is
                ' dark in all three bytes. The row it finds becomes the provisional top edge of
                ' the grid origin in XYcordinat(0, 1).
                VerPixel1 = YEndSaya + CInt(VerticalPixelsPerMlimeter * 25)
                VerPixel2 = VerticalPixelsPerMlimeter * 10
                P1 = XYcordinat(31, 0) - CInt(HorizPixelsPerMlimeter * 154)
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((P1 - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + ((P1 - 1) * 3) + 1
                XYcordinat(0, 1) = 0

                For i = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170 And SensColor(0, 2) < 170) Then
                        XYcordinat(0, 1) = (FileSize - i) \ WidthBytes + 1
                        Exit For
                    End If
                Next
                If XYcordinat(0, 1) = 0 Then Exit Do

                VerPixel1 = XYcordinat(0, 1) - CInt(VerticalPixelsPerMlimeter * 2)
                If VerPixel1 < 1 Then Exit Do
                P1 = XYcordinat(31, 0) - CInt(HorizPixelsPerMlimeter * 160)
                If P1 < 1 Then Exit Do
                P2 = XYcordinat(31, 0) - CInt(HorizPixelsPerMlimeter * 157)
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((P1 - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel1 * WidthBytes + ((P2 - 1) * 3) + 1
                XYcordinat(0, 0) = 0

                For i = OffsetOfLine To CheckOffsetBackWard Step 3
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170) Then
                        ' Turns a byte position back into a 1-based column. Subtracting the row
                        ' start and the 1 of the record number leaves (P − 1) × 3, so dividing by
                        ' 3 and adding 1 gives P.
                        XYcordinat(0, 0) = ((i - (FileSize - VerPixel1 * WidthBytes) - 1) / 3) + 1
                        Exit For
                    End If
                Next

                If XYcordinat(0, 0) = 0 Then Exit Do

                ' The row is then refined in the column just found, scanning upward from 2 mm
                ' below the provisional row to 2 mm above it. XYcordinat(0, 1) is not cleared
                ' first, so when no pixel qualifies the provisional row stays. XYcordinat(1, 0)
                ' keeps this column as the other end of the skew baseline.
                VerPixel1 = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 2)
                VerPixel2 = XYcordinat(0, 1) - CInt(VerticalPixelsPerMlimeter * 2)

                P1 = XYcordinat(0, 0)
                XYcordinat(1, 0) = P1
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((P1 - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + ((P1 - 1) * 3) + 1
                For i = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170) Then
                        XYcordinat(0, 1) = ((FileSize - i) \ WidthBytes) + 1
                        Exit For
                    End If
                Next
                ' The column is refined last, on the row 1.3 mm above the corner. The scan starts
                ' 1.5 mm left of the previous column and runs right to 157 mm left of the bar
                ' edge. From here on, XYcordinat(0, 0) and XYcordinat(0, 1) form the origin to
                ' which every grid offset below is added.
                VerPixel1 = XYcordinat(0, 1) - CInt(VerticalPixelsPerMlimeter * 1.3)
                If VerPixel1 < 1 Then Exit Do
                P1 = XYcordinat(0, 0) - CInt(HorizPixelsPerMlimeter * 1.5)
                If P1 < 1 Then Exit Do
                P2 = XYcordinat(31, 0) - CInt(HorizPixelsPerMlimeter * 157)

                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((P1 - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel1 * WidthBytes + ((P2 - 1) * 3) + 1
                XYcordinat(0, 0) = 0

                For i = OffsetOfLine To CheckOffsetBackWard Step 3
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170) Then
                        XYcordinat(0, 0) = ((i - (FileSize - VerPixel1 * WidthBytes) - 1) / 3) + 1
                        Exit For
                    End If
                Next

                If XYcordinat(0, 0) = 0 Then Exit Do
                ' Fills the row coordinates. The first index of W360XYcordinat is the column and
                ' the second the row, so each of the 29 columns gets the same row positions.
                ' Offsets are 150-dpi pixel counts scaled by Dpi / 150 and cut down by Int; at 200
                ' dpi row 1 lies Int(200 × 35 / 150) = Int(46.67) = 46 pixels below the origin.
                ' Row 17 is skipped, as it is in the 121212 columns below.
                For YeNext = 0 To 28
                    W360XYcordinat(YeNext, 0, 1) = XYcordinat(0, 1)
                    W360XYcordinat(YeNext, 1, 1) = (XYcordinat(0, 1) + Int(Dpi * 35 / 150))
                    W360XYcordinat(YeNext, 2, 1) = (XYcordinat(0, 1) + Int(Dpi * 61 / 150))
                    W360XYcordinat(YeNext, 3, 1) = (XYcordinat(0, 1) + Int(Dpi * 88 / 150))
                    W360XYcordinat(YeNext, 4, 1) = (XYcordinat(0, 1) + Int(Dpi * 115 / 150))
                    W360XYcordinat(YeNext, 5, 1) = (XYcordinat(0, 1) + Int(Dpi * 141 / 150))
                    W360XYcordinat(YeNext, 6, 1) = (XYcordinat(0, 1) + Int(Dpi * 168 / 150))
                    W360XYcordinat(YeNext, 7, 1) = (XYcordinat(0, 1) + Int(Dpi * 195 / 150))
                    W360XYcordinat(YeNext, 8, 1) = (XYcordinat(0, 1) + Int(Dpi * 221 / 150))
                    W360XYcordinat(YeNext, 9, 1) = (XYcordinat(0, 1) + Int(Dpi * 248 / 150))
                    W360XYcordinat(YeNext, 10, 1) = (XYcordinat(0, 1) + Int(Dpi * 275 / 150))
                    W360XYcordinat(YeNext, 11, 1) = (XYcordinat(0, 1) + Int(Dpi * 302 / 150))
                    W360XYcordinat(YeNext, 12, 1) = (XYcordinat(0, 1) + Int(Dpi * 328 / 150))
                    W360XYcordinat(YeNext, 13, 1) = (XYcordinat(0, 1) + Int(Dpi * 355 / 150))
                    W360XYcordinat(YeNext, 14, 1) = (XYcordinat(0, 1) + Int(Dpi * 381 / 150))
                    W360XYcordinat(YeNext, 15, 1) = (XYcordinat(0, 1) + Int(Dpi * 408 / 150))
                    W360XYcordinat(YeNext, 16, 1) = (XYcordinat(0, 1) + Int(Dpi * 435 / 150))
                    W360XYcordinat(YeNext, 18, 1) = (XYcordinat(0, 1) + Int(Dpi * 465 / 150))
                Next

                ' Each code fills the x positions of the columns that exist on its layout. Here
                ' the loop variable XeNext runs over rows, the second index. For 212112, columns
                ' 16 to 28 are set on rows 0 to 16, at offsets from 538 to 840 pixels at 150 dpi.
                If BarCode = "212112" Then
                    For XeNext = 0 To 16
                        W360XYcordinat(16, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 538 / 150))
                        W360XYcordinat(17, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 563 / 150))
                        W360XYcordinat(18, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 587 / 150))
                        W360XYcordinat(19, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 612 / 150))
                        W360XYcordinat(20, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 637 / 150))
                        W360XYcordinat(21, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 662 / 150))
                        W360XYcordinat(22, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 687 / 150))
                        W360XYcordinat(23, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 712 / 150))
                        W360XYcordinat(24, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 734 / 150))
                        W360XYcordinat(25, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 761 / 150))
                        W360XYcordinat(26, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 786 / 150))
                        W360XYcordinat(27, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 811 / 150))
                        W360XYcordinat(28, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 840 / 150))
                    Next
                ElseIf BarCode = "121212" Then
                    ' In the 121212 layout the columns come in groups of six that start at 0, 6,
                    ' 12, 18 and 24. The first column of a group exists only on row 14, the fifth
                    ' is absent from row 18, and the sixth (5, 11, 17, 23) is never set. Baky
                    ' reads columns 1 to 4 of each group and, on row 18, columns 1 to 3.
                    For XeNext = 0 To 18
                        If XeNext <> 17 Then
                            If XeNext = 14 Then
                                W360XYcordinat(0, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 140 / 150))
                            End If
                            W360XYcordinat(1, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 165 / 150))
                            W360XYcordinat(2, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 190 / 150))
                            W360XYcordinat(3, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 215 / 150))
                            If XeNext <> 18 Then
                                W360XYcordinat(4, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 244 / 150))
                            End If
                            If XeNext = 14 Then
                                W360XYcordinat(6, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 289 / 150))
                            End If
                            W360XYcordinat(7, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 314 / 150))
                            W360XYcordinat(8, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 339 / 150))
                            W360XYcordinat(9, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 363 / 150))
                            If XeNext <> 18 Then
                                W360XYcordinat(10, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 392 / 150))
                            End If
                            If XeNext = 14 Then
                                W360XYcordinat(12, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 437 / 150))
                            End If
                            W360XYcordinat(13, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 462 / 150))
                            W360XYcordinat(14, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 487 / 150))
                            W360XYcordinat(15, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 512 / 150))
                            If (XeNext <> 18) Then
                                W360XYcordinat(16, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 541 / 150))
                            End If
                            If (XeNext = 14) Then
                                W360XYcordinat(18, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 586 / 150))
                            End If
                            W360XYcordinat(19, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 611 / 150))
                            W360XYcordinat(20, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 636 / 150))
                            W360XYcordinat(21, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 661 / 150))
                            If (XeNext <> 18) Then
                                W360XYcordinat(22, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 690 / 150))
                            End If
                            If (XeNext = 14) Then
                                W360XYcordinat(24, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 734 / 150))
                            End If
                            W360XYcordinat(25, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 759 / 150))
                            W360XYcordinat(26, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 784 / 150))
                            W360XYcordinat(27, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 809 / 150))
                            If (XeNext <> 18) Then
                                W360XYcordinat(28, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 838 / 150))
                            End If
                        End If
                    Next
                ElseIf BarCode = "222111" Then
                    ' The remaining codes differ only in their columns and rows. 222111 uses
                    ' columns 16 to 28 on rows 0 to 15, 122211 columns 25 to 28 on rows 0 to 15,
                    ' 212121 columns 16 to 28 on rows 0 to 14, and 221211 columns 25 to 28 on rows
                    ' 0 to 14. The Baky loops for FormNo 51 use the same ranges.
                    For XeNext = 0 To 15
                        W360XYcordinat(16, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 537 / 150))
                        W360XYcordinat(17, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 562 / 150))
                        W360XYcordinat(18, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 587 / 150))
                        W360XYcordinat(19, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 612 / 150))
                        W360XYcordinat(20, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 637 / 150))
                        W360XYcordinat(21, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 661 / 150))
                        W360XYcordinat(22, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 686 / 150))
                        W360XYcordinat(23, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 711 / 150))
                        W360XYcordinat(24, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 736 / 150))
                        W360XYcordinat(25, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 760 / 150))
                        W360XYcordinat(26, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 785 / 150))
                        W360XYcordinat(27, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 810 / 150))
                        W360XYcordinat(28, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 838 / 150))
                    Next
                ElseIf BarCode = "122211" Then
                    For XeNext = 0 To 15
                        W360XYcordinat(25, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 759 / 150))
                        W360XYcordinat(26, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 784 / 150))
                        W360XYcordinat(27, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 809 / 150))
                        W360XYcordinat(28, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 838 / 150))
                    Next
                ElseIf BarCode = "212121" Then
                    For XeNext = 0 To 14
                        W360XYcordinat(16, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 536 / 150))
                        W360XYcordinat(17, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 561 / 150))
                        W360XYcordinat(18, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 585 / 150))
                        W360XYcordinat(19, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 610 / 150))
                        W360XYcordinat(20, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 635 / 150))
                        W360XYcordinat(21, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 660 / 150))
                        W360XYcordinat(22, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 685 / 150))
                        W360XYcordinat(23, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 709 / 150))
                        W360XYcordinat(24, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 734 / 150))
                        W360XYcordinat(25, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 759 / 150))
                        W360XYcordinat(26, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 784 / 150))
                        W360XYcordinat(27, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 808 / 150))
                        W360XYcordinat(28, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 838 / 150))
                    Next
                ElseIf BarCode = "221211" Then
                    For XeNext = 0 To 14
                        W360XYcordinat(25, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 759 / 150))
                        W360XYcordinat(26, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 784 / 150))
                        W360XYcordinat(27, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 809 / 150))
                        W360XYcordinat(28, XeNext, 0) = (XYcordinat(0, 0) + Int(Dpi * 838 / 150))
                    Next
                Else
                    ' 212211 and 122121 have no columns here. Like a failed step above, the slip
                    ' goes on to the next detector instead of becoming a layout 51 with no cells.
                    Exit Do
                End If

                ' Skew is corrected only when the two reference rows, the origin row and YEndSaya,
                ' differ by three pixels or more. The slope is their row difference divided by the
                ' distance between the columns where they were found, XYcordinat(30, 0) and
                ' XYcordinat(1, 0). Sens is that slope as an angle in radians.
                If XYcordinat(0, 1) - YEndSaya < 3 And XYcordinat(0, 1) - YEndSaya > -3 Then

                Else
                    Level1 = (XYcordinat(0, 1) - YEndSaya) / (XYcordinat(30, 0) - XYcordinat(1, 0))
                    Sens = Math.Atan(Level1)
                    For YeNext = 0 To 18
                        For XeNext = 0 To 28
                            ' Only cells with a nonzero x are moved. Each one is turned about the
                            ' origin: its angle is measured from the downward y axis as Atan(dx /
                            ' dy), Sens is added, and the point is placed at the same distance
                            ' along the new angle, with Int rounding down. Example: a cell 100
                            ' rows straight below the origin with Sens 0.02 keeps Radius 100 and
                            ' moves to dx = Int(1.9999) = 1, dy = Int(99.98) = 99.
                            If W360XYcordinat(XeNext, YeNext, 0) <> 0 Then
                                Level1 = (W360XYcordinat(XeNext, YeNext, 0) - XYcordinat(0, 0)) / (W360XYcordinat(XeNext, YeNext, 1) - XYcordinat(0, 1))
                                PointAngle = Math.Atan(Level1)
                                Angle = PointAngle + Sens
                                Radius = ((W360XYcordinat(XeNext, YeNext, 0) - XYcordinat(0, 0)) ^ 2 + (W360XYcordinat(XeNext, YeNext, 1) - XYcordinat(0, 1)) ^ 2) ^ 0.5
                                W360XYcordinat(XeNext, YeNext, 0) = XYcordinat(0, 0) + Int(Radius * Math.Sin(Angle))
                                W360XYcordinat(XeNext, YeNext, 1) = XYcordinat(0, 1) + Int(Radius * Math.Cos(Angle))
                            End If
                        Next
                    Next
                End If

                ' Success is reported through the shared fields: layout 51, with cells 0 to 28
                ' across and 0 to 18 down. XYcordinat(18, 1) receives the rotated y of column 15
                ' on row 18, the lowest row set.
                FormNo = 51
                FirstX = 0
                LastX = 28
                FirstY = 0
                LastY = 18

                XYcordinat(LastY, 1) = W360XYcordinat(15, 18, 1)
                GoTo Baky
            End If
            ' Each level that yields no accepted code moves the search 3 mm lower, from 11 mm to
            ' 26 mm; after 26 the loop ends. An Exit Do inside the matched branch ends the loop at
            ' once, so a matching code whose reference marks cannot be found is not tried again at
            ' a lower level.
            If Level = 11 Then
                Level = 14
            ElseIf Level = 14 Then
                Level = 17
            ElseIf Level = 17 Then
                Level = 20
            ElseIf Level = 20 Then
                Level = 23
            ElseIf Level = 23 Then
                Level = 26
            Else
                Exit Do
            End If
        Loop
        ' The origin is cleared before each further detector, so values left by a failed one are
        ' not taken as a result.
        XYcordinat(0, 0) = 0
        XYcordinat(0, 1) = 0
        ' The second detector runs only on pages taller than 245 mm. On the row Level mm from the
        ' top, it looks within the left 30 mm for a dark run 1.4 to 2.6 mm wide. It then checks
        ' the column through the run's centre for a dark stretch 3.4 to 4.7 mm high, and requires
        ' a second dark stretch 1.4 to 2.6 mm high 104 mm to the right.
        If HeightMm > 245 Then
            Level = 6
            Do
                VerPixel = VerticalPixelsPerMlimeter * Level
                P1 = HorizPixelsPerMlimeter * 30
                P2 = HorizPixelsPerMlimeter * 0.4
                ' These offsets use P × 3 + 1, so P is counted from 0 here, unlike the (P − 1) × 3
                ' form used elsewhere. Ex1 and Ex2 are byte offsets within the row of the form 3k
                ' + 1, not pixel numbers.
                OffsetOfLine = FileSize - VerPixel * WidthBytes + (P1 * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (P2 * 3) + 1
                Exc = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step -3
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    ' The scan moves leftwards, so Ex2 marks the rightmost dark pixel of a run and
                    ' Ex1 the first light pixel past its left end. (Ex2 − Ex1) / 3 is then the
                    ' number of dark pixels. Example at 5.905 pixels per mm: a 12-pixel run gives
                    ' 12 / 5.905 ≈ 2.03 mm and stops the scan.
                    If (SensColor(0, 0) < 180 And SensColor(0, 1) < 180 And SensColor(0, 2) < 180) Then
                        If Exc = 0 Then Ex2 = i - (FileSize - VerPixel * WidthBytes)
                        Exc = Exc + 1
                    ElseIf SensColor(0, 0) > 180 And SensColor(0, 1) > 180 And SensColor(0, 2) > 180 Then
                        If Exc > 0 Then
                            Ex1 = i - (FileSize - VerPixel * WidthBytes)
                            Exc = 0
                            WidthMlimeter = (((Ex2 - Ex1) / 3) / HorizPixelsPerMlimeter)
                            If (WidthMlimeter > 1.4 And WidthMlimeter < 2.6) Then
                                Exit For
                            End If
                        End If
                    End If
                Next
                ' The width is worked out again after the loop, because the scan can also end
                ' without an accepted run; the last run that ended then decides, or 0 if none did.
                ' A miss moves Level through 6, 3, 9, 12 and 15 and restarts the pass. After 15
                ' the detector gives up.
                WidthMlimeter = (((Ex2 - Ex1) / 3) / HorizPixelsPerMlimeter)
                If (WidthMlimeter < 1.4 Or WidthMlimeter > 2.6) Then
                    If Level = 6 Then
                        Level = 3
                    ElseIf Level = 3 Then
                        Level = 9
                    ElseIf Level = 9 Then
                        Level = 12
                    ElseIf Level = 12 Then
                        Level = 15
                    Else
                        Exit Do
                    End If
                    Continue Do
                End If

                ' (Ex + 2) / 3 turns a byte offset 3k + 1 into the 1-based pixel k + 1, so
                ' HorizPixel is the middle of the run. That column is then scanned upward from
                ' Level + 5 mm to 1 mm from the top.
                HorizPixel = ((Ex1 + 2) / 3 + (Ex2 + 2) / 3) / 2
                VerPixel1 = VerticalPixelsPerMlimeter * (Level + 5)
                VerPixel2 = VerticalPixelsPerMlimeter * 1
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((HorizPixel - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + ((HorizPixel - 1) * 3) + 1
                AlphaS = ""
                Exc = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)
                    If (SensColor(0, 0) < 180 And SensColor(0, 1) < 180 And SensColor(0, 2) < 180) Then
                        ' Scanning upward, EyStart is the lowest dark row of the mark. EyEnd comes
                        ' from the first light row above it: (FileSize − i) \ WidthBytes without
                        ' the + 1 is that light row minus 1. The height in mm is EyStart − EyEnd +
                        ' 1 rows divided by the vertical pixels per mm.
                        If Exc = 0 Then EyStart = ((FileSize - i) \ WidthBytes) + 1
                        Exc = Exc + 1

                    ElseIf SensColor(0, 0) > 180 And SensColor(0, 1) > 180 And SensColor(0, 2) > 180 Then

                        If Exc > 0 Then
                            EyEnd = (FileSize - i) \ WidthBytes
                            Exc = 0
                            MagneticHight = (EyStart - (EyEnd - 1)) / VerticalPixelsPerMlimeter
                            If MagneticHight > 3.4 And MagneticHight < 4.7 Then
                                Exit For
                            End If
                        End If
                    End If

                Next
                ' Unlike the width test, a mark height outside 3.4 to 4.7 mm ends the detector at
                ' once, without trying another Level.
                MagneticHight = (EyStart - (EyEnd - 1)) / VerticalPixelsPerMlimeter
                If (MagneticHight < 3.4 Or MagneticHight > 4.7) Then
                    Exit Do
                End If
                ' The second mark is sought 104 mm right of the first mark's centre, scanning
                ' upward from Level + 10 mm. It uses a stricter dark limit of 140 and needs a
                ' height of 1.4 to 2.6 mm; failure again ends the detector.
                HorizPixel = ((Ex1 + 2) / 3 + (Ex2 + 2) / 3) / 2 + CInt(HorizPixelsPerMlimeter * 104)
                VerPixel1 = VerticalPixelsPerMlimeter * (Level + 10)
                VerPixel2 = VerticalPixelsPerMlimeter * 1
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((HorizPixel - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + ((HorizPixel - 1) * 3) + 1
                Exc = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 140 And SensColor(0, 1) < 140 And SensColor(0, 2) < 140) Then
                        If Exc = 0 Then Ey1 = ((FileSize - i) \ WidthBytes) + 1
                        Exc = Exc + 1

                    ElseIf SensColor(0, 0) > 180 And SensColor(0, 1) > 180 And SensColor(0, 2) > 180 Then

                        If Exc > 0 Then
                            Ey1C = (FileSize - i) \ WidthBytes
                            Exc = 0
                            MagneticHight1 = (Ey1 - (Ey1C - 1)) / VerticalPixelsPerMlimeter
                            If MagneticHight1 > 1.4 And MagneticHight1 < 2.6 Then
                                Exit For
                            End If
                        End If

                    End If
                Next

                MagneticHight1 = (Ey1 - (Ey1C - 1)) / VerticalPixelsPerMlimeter
                If (MagneticHight1 < 1.4 Or MagneticHight1 > 2.6) Then
                    Exit Do
                End If

                ' The origin is refined from the first mark. On the row three below EyEnd, just
                ' inside the top of the mark, a 12-pixel window is scanned rightwards for the
                ' mark's left edge. The window starts 4 pixels left of the light pixel beside the
                ' run. P counts from 0 here, so (Ex1 + 2) / 3 gives the edge's 1-based column.
                VerPixel = EyEnd + 3
                P1 = ((Ex1 - 1) \ 3) - 4
                P2 = P1 + 12

                OffsetOfLine = FileSize - VerPixel * WidthBytes + (P1 * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (P2 * 3) + 1
                Exc = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step 3
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 180 And SensColor(0, 1) < 180 And SensColor(0, 2) < 180) Then
                        If Exc = 0 Then Ex1 = i - (FileSize - VerPixel * WidthBytes)
                        Exit For
                    End If
                Next
                ' The top edge is found in the column one pixel right of that edge. The scan runs
                ' down from 4 rows above EyEnd to 4 rows below it, since Step −WidthBytes moves
                ' one row down the image. The resulting corner is the origin for every fixed
                ' offset in both layouts below.
                XYcordinat(0, 0) = (Ex1 + 2) / 3
                HorizPixel = XYcordinat(0, 0) + 1
                VerPixel1 = EyEnd - 4
                VerPixel2 = VerPixel1 + 8
                OffsetOfLine = FileSize - VerPixel1 * WidthBytes + ((HorizPixel - 1) * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + ((HorizPixel - 1) * 3) + 1
                Exc = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step -WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    If (SensColor(0, 0) < 180 And SensColor(0, 1) < 180 And SensColor(0, 2) < 180) Then
                        If Exc = 0 Then EyEnd = ((FileSize - i) \ WidthBytes) + 1
                        Exit For

                    End If

                Next
                XYcordinat(0, 1) = EyEnd
                ' A red mark 283.5 mm below the origin, within 2 to 30 mm of the left edge,
                ' decides the layout: with no mark the layout is 55, with a mark it is 52. A page
                ' too short for that row ends the detector. The row is kept in XYcordinat(63, 1)
                ' for the skew test of layout 52.
                VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 283.5)
                If VerPixel > HightPixels Then Exit Do
                XYcordinat(63, 1) = VerPixel
                P1 = HorizPixelsPerMlimeter * 2
                P2 = HorizPixelsPerMlimeter * 30

                OffsetOfLine = FileSize - VerPixel * WidthBytes + (P1 * 3) + 1
                CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (P2 * 3) + 1
                MarkXLow = 0
                Exc = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step 3
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)

                    ' A pixel counts as red when its first two bytes are under 170 and its third
                    ' is over 200; in BMP's blue, green, red order the third byte is red. Setting
                    ' i to the end value stops the loop after this pass.
                    If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170 And SensColor(0, 2) > 200) Then
                        MarkXLow = ((i - (FileSize - VerPixel * WidthBytes) - 1) / 3) + 1
                        i = CheckOffsetBackWard

                    End If
                Next
                If (MarkXLow = 0) Then
                    ' Layout 55 positions are fixed pixel offsets from the origin and are not
                    ' scaled by Dpi. Rows 1 to 3 are header rows 166, 201 and 236 pixels down,
                    ' holding 9, 8 and 3 cells.
                    FormNo = 55
                    W360XYcordinat(1, 1, 0) = XYcordinat(0, 0) + 88
                    W360XYcordinat(1, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(2, 1, 0) = XYcordinat(0, 0) + 122
                    W360XYcordinat(2, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(3, 1, 0) = XYcordinat(0, 0) + 156
                    W360XYcordinat(3, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(4, 1, 0) = XYcordinat(0, 0) + 190
                    W360XYcordinat(4, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(5, 1, 0) = XYcordinat(0, 0) + 224
                    W360XYcordinat(5, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(6, 1, 0) = XYcordinat(0, 0) + 311
                    W360XYcordinat(6, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(7, 1, 0) = XYcordinat(0, 0) + 389
                    W360XYcordinat(7, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(8, 1, 0) = XYcordinat(0, 0) + 466
                    W360XYcordinat(8, 1, 1) = XYcordinat(0, 1) + 166
                    W360XYcordinat(9, 1, 0) = XYcordinat(0, 0) + 544
                    W360XYcordinat(9, 1, 1) = XYcordinat(0, 1) + 166

                    W360XYcordinat(1, 2, 0) = XYcordinat(0, 0) + 122
                    W360XYcordinat(1, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(2, 2, 0) = XYcordinat(0, 0) + 156
                    W360XYcordinat(2, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(3, 2, 0) = XYcordinat(0, 0) + 190
                    W360XYcordinat(3, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(4, 2, 0) = XYcordinat(0, 0) + 224
                    W360XYcordinat(4, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(5, 2, 0) = XYcordinat(0, 0) + 311
                    W360XYcordinat(5, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(6, 2, 0) = XYcordinat(0, 0) + 389
                    W360XYcordinat(6, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(7, 2, 0) = XYcordinat(0, 0) + 466
                    W360XYcordinat(7, 2, 1) = XYcordinat(0, 1) + 201
                    W360XYcordinat(8, 2, 0) = XYcordinat(0, 0) + 544
                    W360XYcordinat(8, 2, 1) = XYcordinat(0, 1) + 201

                    W360XYcordinat(1, 3, 0) = XYcordinat(0, 0) + 389
                    W360XYcordinat(1, 3, 1) = XYcordinat(0, 1) + 236
                    W360XYcordinat(2, 3, 0) = XYcordinat(0, 0) + 466
                    W360XYcordinat(2, 3, 1) = XYcordinat(0, 1) + 236
                    W360XYcordinat(3, 3, 0) = XYcordinat(0, 0) + 544
                    W360XYcordinat(3, 3, 1) = XYcordinat(0, 1) + 236

                    ' Rows 4 to 15 repeat one pattern, starting 392 pixels down. Columns 1–4, 8–16
                    ' and 27–29 sit 24 pixels below the row base, columns 17–26 sit 48 below it,
                    ' and columns 5–7 and 30–32 sit on the base itself. The base then grows by 98,
                    ' or by 99 after rows 6, 8 and 10, so row 5 starts at 490, row 6 at 588 and
                    ' row 7 at 687.
                    RowOffset = 392

                    For YeNext = 4 To 15
                        W360XYcordinat(1, YeNext, 0) = XYcordinat(0, 0) + 47
                        W360XYcordinat(1, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 24
                        W360XYcordinat(2, YeNext, 0) = XYcordinat(0, 0) + 129
                        W360XYcordinat(2, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 24
                        W360XYcordinat(3, YeNext, 0) = XYcordinat(0, 0) + 153
                        W360XYcordinat(3, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 24
                        W360XYcordinat(4, YeNext, 0) = XYcordinat(0, 0) + 177
                        W360XYcordinat(4, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 24

                        W360XYcordinat(5, YeNext, 0) = XYcordinat(0, 0) + 405
                        W360XYcordinat(5, YeNext, 1) = XYcordinat(0, 1) + RowOffset
                        W360XYcordinat(6, YeNext, 0) = XYcordinat(0, 0) + 429
                        W360XYcordinat(6, YeNext, 1) = XYcordinat(0, 1) + RowOffset
                        W360XYcordinat(7, YeNext, 0) = XYcordinat(0, 0) + 453
                        W360XYcordinat(7, YeNext, 1) = XYcordinat(0, 1) + RowOffset

                        ColOffset = 260
                        For XeNext = 1 To 9
                            W360XYcordinat(7 + XeNext, YeNext, 0) = XYcordinat(0, 0) + ColOffset
                            W360XYcordinat(7 + XeNext, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 24
                            ColOffset = ColOffset + 24
                        Next

                        ColOffset = 260
                        For XeNext = 1 To 9
                            W360XYcordinat(16 + XeNext, YeNext, 0) = XYcordinat(0, 0) + ColOffset
                            W360XYcordinat(16 + XeNext, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 48
                            ColOffset = ColOffset + 24
                        Next

                        W360XYcordinat(26, YeNext, 0) = (XYcordinat(0, 0) + 583)
                        W360XYcordinat(26, YeNext, 1) = (XYcordinat(0, 1) + RowOffset + 48)

                        ColOffset = 535
                        For XeNext = 1 To 3
                            W360XYcordinat(26 + XeNext, YeNext, 0) = XYcordinat(0, 0) + ColOffset
                            W360XYcordinat(26 + XeNext, YeNext, 1) = XYcordinat(0, 1) + RowOffset + 24
                            ColOffset = ColOffset + 24
                        Next

                        ColOffset = 535
                        For XeNext = 1 To 3
                            W360XYcordinat(29 + XeNext, YeNext, 0) = XYcordinat(0, 0) + ColOffset
                            W360XYcordinat(29 + XeNext, YeNext, 1) = XYcordinat(0, 1) + RowOffset
                            ColOffset = ColOffset + 24
                        Next

                        If YeNext = 6 Then
                            RowOffset = RowOffset + 99
                        ElseIf YeNext = 8 Then
                            RowOffset = RowOffset + 99
                        ElseIf YeNext = 10 Then
                            RowOffset = RowOffset + 99
                        Else
                            RowOffset = RowOffset + 98
                        End If
                    Next

                    ' Two red marks set the skew for layout 55. One is on the row 392 pixels below
                    ' the origin, kept in XYcordinat(4, 1), and one is 256 mm below, kept in
                    ' XYcordinat(15, 1). MarkXLow is reused for the lower mark, since it was zero
                    ' on entering this branch.
                    XYcordinat(4, 1) = XYcordinat(0, 1) + 392
                    VerPixel = XYcordinat(4, 1)
                    P1 = HorizPixelsPerMlimeter * 2
                    P2 = HorizPixelsPerMlimeter * 30
                    OffsetOfLine = FileSize - VerPixel * WidthBytes + (P1 * 3) + 1
                    CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (P2 * 3) + 1
                    AlphaS = ""
                    Exc = 0
                    For i = OffsetOfLine To CheckOffsetBackWard Step 3
                        FileGet(FreeFl, ByteReadStr, i, True)
                        SensColor(0, 0) = Asc(ByteReadStr)

                        FileGet(FreeFl, ByteReadStr, i + 1, True)
                        SensColor(0, 1) = Asc(ByteReadStr)

                        FileGet(FreeFl, ByteReadStr, i + 2, True)
                        SensColor(0, 2) = Asc(ByteReadStr)

                        If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170 And SensColor(0, 2) > 200) Then
                            MarkXHigh = ((i - (FileSize - VerPixel * WidthBytes) - 1) / 3) + 1
                            i = CheckOffsetBackWard

                        End If
                    Next
                    VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 256)
                    XYcordinat(15, 1) = VerPixel
                    P1 = HorizPixelsPerMlimeter * 2
                    P2 = HorizPixelsPerMlimeter * 30
                    OffsetOfLine = FileSize - VerPixel * WidthBytes + (P1 * 3) + 1
                    CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (P2 * 3) + 1
                    AlphaS = ""
                    Exc = 0
                    For i = OffsetOfLine To CheckOffsetBackWard Step 3
                        FileGet(FreeFl, ByteReadStr, i, True)
                        SensColor(0, 0) = Asc(ByteReadStr)

                        FileGet(FreeFl, ByteReadStr, i + 1, True)
                        SensColor(0, 1) = Asc(ByteReadStr)

                        FileGet(FreeFl, ByteReadStr, i + 2, True)
                        SensColor(0, 2) = Asc(ByteReadStr)

                        If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170 And SensColor(0, 2) > 200) Then
                            MarkXLow = ((i - (FileSize - VerPixel * WidthBytes) - 1) / 3) + 1
                            i = CheckOffsetBackWard

                        End If
                    Next
                    ' Skew is corrected only when both marks were found and their columns differ
                    ' by three pixels or more. The slope is the drift in column per row between
                    ' the marks, and cells are turned about the origin as in layout 51. Here a
                    ' cell is moved when its y is nonzero.
                    If MarkXLow = 0 Or MarkXHigh = 0 Or (MarkXLow - MarkXHigh < 3 And MarkXLow - MarkXHigh > -3) Then

                    Else
                        Level1 = (MarkXLow - MarkXHigh) / (XYcordinat(15, 1) - XYcordinat(4, 1))
                        Sens = Math.Atan(Level1)
                        For YeNext = 1 To 15
                            For XeNext = 1 To 32
                                If W360XYcordinat(XeNext, YeNext, 1) <> 0 Then
                                    Level1 = (W360XYcordinat(XeNext, YeNext, 0) - XYcordinat(0, 0)) / (W360XYcordinat(XeNext, YeNext, 1) - XYcordinat(0, 1))
                                    PointAngle = Math.Atan(Level1)
                                    Angle = PointAngle + Sens
                                    Radius = ((W360XYcordinat(XeNext, YeNext, 0) - XYcordinat(0, 0)) ^ 2 + (W360XYcordinat(XeNext, YeNext, 1) - XYcordinat(0, 1)) ^ 2) ^ 0.5

                                    W360XYcordinat(XeNext, YeNext, 0) = XYcordinat(0, 0) + Int(Radius * Math.Sin(Angle))
                                    W360XYcordinat(XeNext, YeNext, 1) = XYcordinat(0, 1) + Int(Radius * Math.Cos(Angle))
                                End If
                            Next
                        Next
                    End If
                    ' XYcordinat(15, 1) then takes the rotated y of column 20 on row 15 in place
                    ' of the mark row.
                    XYcordinat(15, 1) = W360XYcordinat(20, 15, 1)

                    FormNo = 55

                    FirstX = 1
                    LastX = 32
                    FirstY = 1
                    LastY = 15
                Else

                    ' Layout 52 has three header rows, 129, 155 and 186 pixels below the origin,
                    ' with 10, 8 and 10 cells. Sixty answer rows of 24 cells follow.
                    FormNo = 52

                    W360XYcordinat(1, 1, 0) = XYcordinat(0, 0) + 50
                    W360XYcordinat(1, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(2, 1, 0) = XYcordinat(0, 0) + 121
                    W360XYcordinat(2, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(3, 1, 0) = XYcordinat(0, 0) + 192
                    W360XYcordinat(3, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(4, 1, 0) = XYcordinat(0, 0) + 264
                    W360XYcordinat(4, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(5, 1, 0) = XYcordinat(0, 0) + 335
                    W360XYcordinat(5, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(6, 1, 0) = XYcordinat(0, 0) + 406
                    W360XYcordinat(6, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(7, 1, 0) = XYcordinat(0, 0) + 490
                    W360XYcordinat(7, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(8, 1, 0) = XYcordinat(0, 0) + 520
                    W360XYcordinat(8, 1, 1) = XYcordinat(0, 1) + 129

                    W360XYcordinat(9, 1, 0) = XYcordinat(0, 0) + 549
                    W360XYcordinat(9, 1, 1) = XYcordinat(0, 1) + 129
                    W360XYcordinat(10, 1, 0) = XYcordinat(0, 0) + 579
                    W360XYcordinat(10, 1, 1) = XYcordinat(0, 1) + 129

                    W360XYcordinat(1, 2, 0) = XYcordinat(0, 0) + 121
                    W360XYcordinat(1, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(2, 2, 0) = XYcordinat(0, 0) + 192
                    W360XYcordinat(2, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(3, 2, 0) = XYcordinat(0, 0) + 264
                    W360XYcordinat(3, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(4, 2, 0) = XYcordinat(0, 0) + 335
                    W360XYcordinat(4, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(5, 2, 0) = XYcordinat(0, 0) + 406
                    W360XYcordinat(5, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(6, 2, 0) = XYcordinat(0, 0) + 520
                    W360XYcordinat(6, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(7, 2, 0) = XYcordinat(0, 0) + 549
                    W360XYcordinat(7, 2, 1) = XYcordinat(0, 1) + 155
                    W360XYcordinat(8, 2, 0) = XYcordinat(0, 0) + 579
                    W360XYcordinat(8, 2, 1) = XYcordinat(0, 1) + 155

                    W360XYcordinat(1, 3, 0) = XYcordinat(0, 0) + 50
                    W360XYcordinat(1, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(2, 3, 0) = XYcordinat(0, 0) + 80
                    W360XYcordinat(2, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(3, 3, 0) = XYcordinat(0, 0) + 110
                    W360XYcordinat(3, 3, 1) = XYcordinat(0, 1) + 186

                    W360XYcordinat(4, 3, 0) = XYcordinat(0, 0) + 140
                    W360XYcordinat(4, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(5, 3, 0) = XYcordinat(0, 0) + 170
                    W360XYcordinat(5, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(6, 3, 0) = XYcordinat(0, 0) + 200
                    W360XYcordinat(6, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(7, 3, 0) = XYcordinat(0, 0) + 230
                    W360XYcordinat(7, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(8, 3, 0) = XYcordinat(0, 0) + 260
                    W360XYcordinat(8, 3, 1) = XYcordinat(0, 1) + 186

                    W360XYcordinat(9, 3, 0) = XYcordinat(0, 0) + 290
                    W360XYcordinat(9, 3, 1) = XYcordinat(0, 1) + 186
                    W360XYcordinat(10, 3, 0) = XYcordinat(0, 0) + 320
                    W360XYcordinat(10, 3, 1) = XYcordinat(0, 1) + 186

                    ' Rows 4 to 63 start 252 pixels down and lie 24 pixels apart. One extra pixel
                    ' is added after each row whose number leaves 1 when divided by 4 or by 10;
                    ' when both hold, it is still one. So row 5 is at 276, row 6 at 301, row 9 at
                    ' 373 and row 10 at 398.
                    RowOffset = 252

                    For YeNext = 4 To 63
                        For XeNext = 1 To 24
                            W360XYcordinat(XeNext, YeNext, 1) = XYcordinat(0, 1) + RowOffset
                        Next
                        ' The 24 columns form six groups of four, mostly 18, 24 and 24 pixels
                        ' apart within a group and 30 pixels between groups: 31, 49, 73, 97, then
                        ' 127.
                        W360XYcordinat(1, YeNext, 0) = XYcordinat(0, 0) + 31
                        W360XYcordinat(2, YeNext, 0) = XYcordinat(0, 0) + 49
                        W360XYcordinat(3, YeNext, 0) = XYcordinat(0, 0) + 73
                        W360XYcordinat(4, YeNext, 0) = XYcordinat(0, 0) + 97

                        W360XYcordinat(5, YeNext, 0) = XYcordinat(0, 0) + 127
                        W360XYcordinat(6, YeNext, 0) = XYcordinat(0, 0) + 145
                        W360XYcordinat(7, YeNext, 0) = XYcordinat(0, 0) + 169
                        W360XYcordinat(8, YeNext, 0) = XYcordinat(0, 0) + 193

                        W360XYcordinat(9, YeNext, 0) = XYcordinat(0, 0) + 223
                        W360XYcordinat(10, YeNext, 0) = XYcordinat(0, 0) + 241
                        W360XYcordinat(11, YeNext, 0) = XYcordinat(0, 0) + 265
                        W360XYcordinat(12, YeNext, 0) = XYcordinat(0, 0) + 289

                        W360XYcordinat(13, YeNext, 0) = XYcordinat(0, 0) + 319
                        W360XYcordinat(14, YeNext, 0) = XYcordinat(0, 0) + 337
                        W360XYcordinat(15, YeNext, 0) = XYcordinat(0, 0) + 360
                        W360XYcordinat(16, YeNext, 0) = XYcordinat(0, 0) + 385

                        W360XYcordinat(17, YeNext, 0) = XYcordinat(0, 0) + 415
                        W360XYcordinat(18, YeNext, 0) = XYcordinat(0, 0) + 433
                        W360XYcordinat(19, YeNext, 0) = XYcordinat(0, 0) + 457
                        W360XYcordinat(20, YeNext, 0) = XYcordinat(0, 0) + 481

                        W360XYcordinat(21, YeNext, 0) = XYcordinat(0, 0) + 512
                        W360XYcordinat(22, YeNext, 0) = XYcordinat(0, 0) + 530
                        W360XYcordinat(23, YeNext, 0) = XYcordinat(0, 0) + 554
                        W360XYcordinat(24, YeNext, 0) = XYcordinat(0, 0) + 578

                        RowOffset = RowOffset + 24
                        If YeNext Mod 4 = 1 Or YeNext Mod 10 = 1 Then
                            RowOffset = RowOffset + 1
                        End If
                    Next

                    ' The upper skew mark for layout 52 is sought 250 pixels below the origin. It
                    ' is compared with the mark already found at 283.5 mm, whose column is in
                    ' MarkXLow and whose row is in XYcordinat(63, 1).
                    XYcordinat(4, 1) = XYcordinat(0, 1) + 250
                    VerPixel = XYcordinat(4, 1)
                    P1 = HorizPixelsPerMlimeter * 2
                    P2 = HorizPixelsPerMlimeter * 30

                    OffsetOfLine = FileSize - VerPixel * WidthBytes + (P1 * 3) + 1
                    CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (P2 * 3) + 1
                    AlphaS = ""
                    Exc = 0
                    For i = OffsetOfLine To CheckOffsetBackWard Step 3
                        FileGet(FreeFl, ByteReadStr, i, True)
                        SensColor(0, 0) = Asc(ByteReadStr)
                        AlphaS = AlphaS & Str(Asc(ByteReadStr))

                        FileGet(FreeFl, ByteReadStr, i + 1, True)
                        AlphaS = AlphaS & Str(Asc(ByteReadStr))
                        SensColor(0, 1) = Asc(ByteReadStr)

                        FileGet(FreeFl, ByteReadStr, i + 2, True)
                        AlphaS = AlphaS & Str(Asc(ByteReadStr))
                        SensColor(0, 2) = Asc(ByteReadStr)
                        AlphaS = AlphaS & vbCrLf

                        If (SensColor(0, 0) < 170 And SensColor(0, 1) < 170 And SensColor(0, 2) > 200) Then
                            MarkXHigh = ((i - (FileSize - VerPixel * WidthBytes) - 1) / 3) + 1
                            i = CheckOffsetBackWard

                        End If
                    Next
                    ' The test and rotation match layout 55, here over rows 1 to 63 and columns 1
                    ' to 25. Example: marks at columns 40 and 52 on rows 450 and 1874 give a slope
                    ' of 12 / 1424 ≈ 0.0084, which is also Sens in radians.
                    If MarkXLow = 0 Or MarkXHigh = 0 Or (MarkXLow - MarkXHigh < 3 And MarkXLow - MarkXHigh > -3) Then

                    Else
                        Level1 = (MarkXLow - MarkXHigh) / (XYcordinat(63, 1) - XYcordinat(4, 1))
                        Sens = Math.Atan(Level1)
                        For YeNext = 1 To 63
                            For XeNext = 1 To 25

                                If W360XYcordinat(XeNext, YeNext, 1) <> 0 Then
                                    Level1 = (W360XYcordinat(XeNext, YeNext, 0) - XYcordinat(0, 0)) / (W360XYcordinat(XeNext, YeNext, 1) - XYcordinat(0, 1))
                                    PointAngle = Math.Atan(Level1)
                                    Angle = PointAngle + Sens
                                    Radius = ((W360XYcordinat(XeNext, YeNext, 0) - XYcordinat(0, 0)) ^ 2 + (W360XYcordinat(XeNext, YeNext, 1) - XYcordinat(0, 1)) ^ 2) ^ 0.5

                                    W360XYcordinat(XeNext, YeNext, 0) = XYcordinat(0, 0) + Int(Radius * Math.Sin(Angle))
                                    W360XYcordinat(XeNext, YeNext, 1) = XYcordinat(0, 1) + Int(Radius * Math.Cos(Angle))
                                End If
                            Next
                        Next

                    End If
                    ' XYcordinat(63, 1) is replaced by the rotated y of column 12 on row 63.
                    XYcordinat(63, 1) = W360XYcordinat(12, 63, 1)


                    FormNo = 52
                    FirstX = 1
                    LastX = 24
                    FirstY = 1
                    LastY = 63

                End If
                ' Both layouts jump to Baky, so the surrounding Do repeats only through the
                ' Continue Do of the width test.
                GoTo Baky
            Loop

        End If
        XYcordinat(0, 0) = 0
        XYcordinat(0, 1) = 0

        ' The third detector also runs only on tall pages. XcordinatBlake is started 113 mm from
        ' the left, on the rows 147 mm and 145 mm down, and its result is read from slot 23. The
        ' slot is cleared before each call, the first result is parked in XYcordinat(0, 0), and
        ' the smaller of the two is kept, so a miss on either row leaves 0.
        If HeightMm > 245 Then
            HorizPixel = HorizPixelsPerMlimeter * 113
            VerPixel = VerticalPixelsPerMlimeter * 147
            FirstX = 23
            LastX = 23
            XYcordinat(23, 0) = 0
            XcordinatBlake(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
            XYcordinat(0, 0) = XYcordinat(23, 0)
            VerPixel = VerticalPixelsPerMlimeter * 145
            FirstX = 23
            LastX = 23
            XYcordinat(23, 0) = 0
            XcordinatBlake(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
            If XYcordinat(23, 0) > XYcordinat(0, 0) Then XYcordinat(23, 0) = XYcordinat(0, 0)
            XYcordinat(0, 0) = 0
            ' Only a result beyond pixel 555 is accepted. The column is moved 2.2 mm right, and
            ' columns 22 down to 1 are placed at fixed distances to its left, scaled by Dpi with
            ' integer division. At 200 dpi, column 22 is 5800 \ 150 = 38 pixels to the left.
            If XYcordinat(23, 0) > 555 Then
                XYcordinat(23, 0) = XYcordinat(23, 0) + CInt(HorizPixelsPerMlimeter * 2.2)
                XYcordinat(22, 0) = XYcordinat(23, 0) - Int(Dpi * 29 \ 150)
                XYcordinat(21, 0) = XYcordinat(23, 0) - Int(Dpi * 50 \ 150)
                XYcordinat(20, 0) = XYcordinat(23, 0) - Int(Dpi * 77 \ 150)
                XYcordinat(19, 0) = XYcordinat(23, 0) - Int(Dpi * 103 \ 150)
                XYcordinat(18, 0) = XYcordinat(23, 0) - Int(Dpi * 130 \ 150)
                XYcordinat(17, 0) = XYcordinat(23, 0) - Int(Dpi * 156 \ 150)
                XYcordinat(16, 0) = XYcordinat(23, 0) - Int(Dpi * 183 \ 150)
                XYcordinat(15, 0) = XYcordinat(23, 0) - Int(Dpi * 209 \ 150)
                XYcordinat(14, 0) = XYcordinat(23, 0) - Int(Dpi * 236 \ 150)
                XYcordinat(13, 0) = XYcordinat(23, 0) - Int(Dpi * 262 \ 150)
                XYcordinat(12, 0) = XYcordinat(23, 0) - Int(Dpi * 289 \ 150)
                XYcordinat(11, 0) = XYcordinat(23, 0) - Int(Dpi * 315 \ 150)
                XYcordinat(10, 0) = XYcordinat(23, 0) - Int(Dpi * 343 \ 150)
                XYcordinat(9, 0) = XYcordinat(23, 0) - Int(Dpi * 368 \ 150)
                XYcordinat(8, 0) = XYcordinat(23, 0) - Int(Dpi * 395 \ 150)
                XYcordinat(7, 0) = XYcordinat(23, 0) - Int(Dpi * 422 \ 150)
                XYcordinat(6, 0) = XYcordinat(23, 0) - Int(Dpi * 449 \ 150)
                XYcordinat(5, 0) = XYcordinat(23, 0) - Int(Dpi * 475 \ 150)
                XYcordinat(4, 0) = XYcordinat(23, 0) - Int(Dpi * 501 \ 150)
                XYcordinat(3, 0) = XYcordinat(23, 0) - Int(Dpi * 527 \ 150)
                XYcordinat(2, 0) = XYcordinat(23, 0) - Int(Dpi * 554 \ 150)
                XYcordinat(1, 0) = XYcordinat(23, 0) - Int(Dpi * 581 \ 150)

                ' Rows 0 to 36 are handed to YcordinatBlake along that column, starting 7 mm from
                ' the top.
                HorizPixel = XYcordinat(23, 0)
                VerPixel = VerticalPixelsPerMlimeter * 7
                FirstY = 0
                LastY = 36
                XYcordinat(0, 1) = 0
                YcordinatBlake(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)

                FormNo = 54

                LastX = 23
                LastY = 0
' Start draws a frame around one position and runs twice: first for the row in slot 0, then with
' LastY set to 36. The frame is the ring between a 2.7 mm square and a 1.7 mm square, centred one
' row below the stored position. At 5.905 pixels per mm the sizes come to 16 and 10 pixels, halved
' to 8 and 5, so pixels 5 to 8 away from the centre are painted.
Start:
                InSquareInMilimeter = 1.7
                InHorizSquareInPixels = HorizPixelsPerMlimeter * InSquareInMilimeter
                InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter

                InXUpLeftInPixels = XYcordinat(LastX, 0) - (InHorizSquareInPixels \ 2)
                InYUpLeftInPixels = XYcordinat(LastY, 1) + 1 - (InVerticalSquareInPixels \ 2)

                InXRightDownInPixels = XYcordinat(LastX, 0) + (InHorizSquareInPixels \ 2)
                InYRightDownInPixels = XYcordinat(LastY, 1) + 1 + (InVerticalSquareInPixels \ 2)

                OutSquareInMilimeter = 2.7

                OutHorizSquareInPixels = HorizPixelsPerMlimeter * OutSquareInMilimeter
                OutVerticalSquareInPixels = VerticalPixelsPerMlimeter * OutSquareInMilimeter

                OutXUpLeftInPixels = XYcordinat(LastX, 0) - (OutHorizSquareInPixels \ 2)
                OutYUpLeftInPixels = XYcordinat(LastY, 1) + 1 - (OutVerticalSquareInPixels \ 2)
                OutXRightDownInPixels = XYcordinat(LastX, 0) + (OutHorizSquareInPixels \ 2)
                OutYRightDownInPixels = XYcordinat(LastY, 1) + 1 + (OutVerticalSquareInPixels \ 2)

                For i = OutYUpLeftInPixels To OutYRightDownInPixels
                    For j = OutXUpLeftInPixels To OutXRightDownInPixels
                        If (i > InYUpLeftInPixels) And (i < InYRightDownInPixels) And (j > InXUpLeftInPixels) And (j < InXRightDownInPixels) Then

                        Else
                            ' Painting writes straight into the open image file: the first byte of
                            ' each pixel, blue in BMP order, gets Chr256(255), and the other two
                            ' get Chr256(0). A position below byte 55 is clamped to 55, the first
                            ' byte after a 54-byte header, and a position past FileSize is
                            ' skipped.
                            For v = 1 To 3
                                hh = FileSize - i * WidthBytes + ((j - 1) * 3) + v
                                If hh < 55 Then hh = 55
                                If hh > FileSize Then Continue For
                                If v = 1 Then
                                    ByteReadStr = Chr256(255)
                                    FilePut(FreeFl, ByteReadStr, hh, True)
                                ElseIf v = 2 Then
                                    ByteReadStr = Chr256(0)
                                    FilePut(FreeFl, ByteReadStr, hh, True)
                                ElseIf v = 3 Then
                                    ByteReadStr = Chr256(0)
                                    FilePut(FreeFl, ByteReadStr, hh, True)
                                End If
                            Next
                        End If
                    Next
                Next
                If LastY = 0 Then
                    LastY = 36
                    GoTo Start
                End If
                ' Once both frames are drawn, rows 1 to 36 are moved 7 pixels up before the cells
                ' are read.
                For j = 1 To 36
                    XYcordinat(j, 1) = XYcordinat(j, 1) - 7
                Next
                GoTo Baky

            End If

        End If
        XYcordinat(0, 0) = 0
        XYcordinat(0, 1) = 0

        ' The fourth detector looks for a bar code down the left side. XcordinatBlake, started 15
        ' mm from the left on the row 95 mm down, gives a column in XYcordinat(0, 0). The column 2
        ' mm left of it is then searched from row 10 over 95 mm downwards.
        HorizPixel = HorizPixelsPerMlimeter * 15
        VerPixel = VerticalPixelsPerMlimeter * 95
        FirstX = 0
        LastX = 0

        XYcordinat(0, 0) = 0
        XcordinatBlake(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
        ' The search column must lie right of pixel 1, or this detector is skipped.
        If XYcordinat(0, 0) - CInt(HorizPixelsPerMlimeter * 2) > 1 Then
            HorizPixel = XYcordinat(0, 0) - CInt(HorizPixelsPerMlimeter * 2)
            VerPixel = 10
            Exc = 10
            FirstY = 0
            LastY = 23

            OffsetOfLine = FileSize - VerPixel * WidthBytes + ((HorizPixel - 1) * 3) + 1
            CheckOffsetBackWard = OffsetOfLine - CInt(VerticalPixelsPerMlimeter * 95) * WidthBytes
            ' Up to 24 dark rows are collected in slots 0 to 23. Exc is the row of position i, and
            ' rows up to 12 are ignored. Every search ends at the same row, 95 mm below row 10. A
            ' search that finds nothing leaves its slot as it was and OffsetOfLine unchanged, so
            ' the next search covers the same range.
            For YeNext = FirstY To LastY
                Ey = 0
                Exc = ((FileSize - OffsetOfLine) \ WidthBytes) + 1
                For i = OffsetOfLine To CheckOffsetBackWard Step -WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(Exc, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(Exc, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(Exc, 2) = Asc(ByteReadStr)
                    If Exc > 12 Then
                        If (SensColor(Exc, 0) < 170 And SensColor(Exc, 1) < 170 And SensColor(Exc, 2) < 170) Then
                            XYcordinat(YeNext, 1) = Exc
                            ' After a hit, the next search starts three rows lower. Exc rises
                            ' by 2 here and by 1 below, so it still names the row at OffsetOfLine.
                            OffsetOfLine = i - (WidthBytes * 3)
                            Exc = Exc + 2
                            i = CheckOffsetBackWard
                        End If
                    End If
                    Exc = Exc + 1
                Next

            Next

            ' The code is read from the gaps between the first seven rows, lowest pair first. It
            ' uses / here, so the limits are not rounded: at 200 dpi a 1 needs a gap above 5.33
            ' and below 13.33 pixels.
            BarCode = ""
            For YeNext = 6 To 1 Step -1
                If (XYcordinat(YeNext, 1) - XYcordinat(YeNext - 1, 1) > Dpi * 4 / 150) And (XYcordinat(YeNext, 1) - XYcordinat(YeNext - 1, 1) < Dpi * 10 / 150) Then
                    BarCode = BarCode & "1"
                ElseIf (XYcordinat(YeNext, 1) - XYcordinat(YeNext - 1, 1) > Dpi * 10 / 150) And (XYcordinat(YeNext, 1) - XYcordinat(YeNext - 1, 1) < Dpi * 18 / 150) Then
                    BarCode = BarCode & "2"
                End If
            Next
            ' Only codes 221111 and 212111 select layout 53. Rows 7 to 23 move 1.2 mm down, and
            ' columns 1 to 10 are placed right of the found column at Dpi-scaled distances. The
            ' gap between columns 5 and 6 is about twice the others.
            If (BarCode = "221111") Or (BarCode = "212111") Then
                FormNo = 53
                For YeNext = 7 To 23
                    XYcordinat(YeNext, 1) = XYcordinat(YeNext, 1) + CInt(VerticalPixelsPerMlimeter * 1.2)
                Next
                XYcordinat(1, 0) = XYcordinat(0, 0) + Int(Dpi * 36 \ 150)
                XYcordinat(2, 0) = XYcordinat(0, 0) + Int(Dpi * 63 \ 150)
                XYcordinat(3, 0) = XYcordinat(0, 0) + Int(Dpi * 89 \ 150)
                XYcordinat(4, 0) = XYcordinat(0, 0) + Int(Dpi * 116 \ 150)
                XYcordinat(5, 0) = XYcordinat(0, 0) + Int(Dpi * 142 \ 150)
                XYcordinat(6, 0) = XYcordinat(0, 0) + Int(Dpi * 195 \ 150)
                XYcordinat(7, 0) = XYcordinat(0, 0) + Int(Dpi * 222 \ 150)
                XYcordinat(8, 0) = XYcordinat(0, 0) + Int(Dpi * 249 \ 150)
                XYcordinat(9, 0) = XYcordinat(0, 0) + Int(Dpi * 275 \ 150)
                XYcordinat(10, 0) = XYcordinat(0, 0) + Int(Dpi * 302 \ 150)
                FirstX = 0
                LastX = 10
                GoTo Baky
            End If
        End If

        ' The fifth detector reads a code from sample points near the top left. It first finds the
        ' first pixel with all bytes under 150 in columns 5 to 30 and rows 70 to 250, one column
        ' at a time; these limits are in pixels. YStart is set 1 mm below that pixel. Setting both
        ' loop variables to their end values stops both loops after the current pass.
        XYcordinat(0, 0) = 0
        XYcordinat(0, 1) = 0
        Exc = 0
        For HorizPixel = 5 To 30
            For VerPixel = 70 To 250
                i = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
                FileGet(FreeFl, ByteReadStr, i, True)
                SensColor(Exc, 0) = Asc(ByteReadStr)

                FileGet(FreeFl, ByteReadStr, i + 1, True)
                SensColor(Exc, 1) = Asc(ByteReadStr)

                FileGet(FreeFl, ByteReadStr, i + 2, True)
                SensColor(Exc, 2) = Asc(ByteReadStr)

                If (SensColor(Exc, 0) < 150 And SensColor(Exc, 1) < 150 And SensColor(Exc, 2) < 150) Then
                    XStart = HorizPixel
                    YStart = VerPixel + CInt(VerticalPixelsPerMlimeter * 1.0)
                    XYcordinat(0, 1) = YStart
                    VerPixel = 250
                    HorizPixel = 30
                End If
            Next
        Next
        ' On the YStart row the scan goes right from that column as far as column 50. The first
        ' pixel with any byte above 150 becomes XStart, the column just past the dark mark. If no
        ' pixel qualifies, XStart keeps the column of the dark pixel.
        If YStart <> 0 Then
            For HorizPixel = XStart To 50
                i = FileSize - YStart * WidthBytes + (HorizPixel - 1) * 3 + 1
                FileGet(FreeFl, ByteReadStr, i, True)
                SensColor(Exc, 0) = Asc(ByteReadStr)

                FileGet(FreeFl, ByteReadStr, i + 1, True)
                SensColor(Exc, 1) = Asc(ByteReadStr)

                FileGet(FreeFl, ByteReadStr, i + 2, True)
                SensColor(Exc, 2) = Asc(ByteReadStr)

                If (SensColor(Exc, 0) > 150 Or SensColor(Exc, 1) > 150 Or SensColor(Exc, 2) > 150) Then
                    XStart = HorizPixel
                    HorizPixel = 50
                End If
            Next
        End If
        ' Fourteen sample columns are placed from XStart. Column 0 sits 10 pixels (at 150 dpi) to
        ' its left, or at XStart \ 2 when that would be under 10: at 150 dpi, XStart 20 gives 10
        ' and XStart 15 gives 7. The other samples lie at Dpi-scaled distances to the right.
        XYcordinat(0, 0) = XStart - Int(Dpi * 10 \ 150)
        If XYcordinat(0, 0) < Int(Dpi * 10 \ 150) Then XYcordinat(0, 0) = XStart \ 2
        XYcordinat(1, 0) = XStart + Int(Dpi * 21 \ 150)
        XYcordinat(2, 0) = XStart + Int(Dpi * 58 \ 150)
        XYcordinat(3, 0) = XStart + Int(Dpi * 95 \ 150)
        XYcordinat(4, 0) = XStart + Int(Dpi * 133 \ 150)
        XYcordinat(5, 0) = XStart + Int(Dpi * 170 \ 150)
        XYcordinat(6, 0) = XStart + Int(Dpi * 208 \ 150)
        XYcordinat(7, 0) = XStart + Int(Dpi * 245 \ 150)
        XYcordinat(8, 0) = XStart + Int(Dpi * 282 \ 150)
        XYcordinat(9, 0) = XStart + Int(Dpi * 320 \ 150)
        XYcordinat(10, 0) = XStart + Int(Dpi * 357 \ 150)
        XYcordinat(11, 0) = XStart + Int(Dpi * 395 \ 150)
        XYcordinat(12, 0) = XStart + Int(Dpi * 430 \ 150)
        XYcordinat(13, 0) = XStart + Int(Dpi * 458 \ 150)
        ' Each sample on the YStart row adds 1 when all its bytes are under 150 and 0 otherwise,
        ' giving a 14-character string with sample 0 first.
        BarCode = ""
        For j = 0 To 13
            i = FileSize - YStart * WidthBytes + (XYcordinat(j, 0) - 1) * 3 + 1
            FileGet(FreeFl, ByteReadStr, i, True)
            SensColor(Exc, 0) = Asc(ByteReadStr)

            FileGet(FreeFl, ByteReadStr, i + 1, True)
            SensColor(Exc, 1) = Asc(ByteReadStr)

            FileGet(FreeFl, ByteReadStr, i + 2, True)
            SensColor(Exc, 2) = Asc(ByteReadStr)

            If (SensColor(Exc, 0) < 150 And SensColor(Exc, 1) < 150 And SensColor(Exc, 2) < 150) Then
                BarCode = BarCode & "1"
            Else
                BarCode = BarCode & "0"
            End If
        Next
        ' The sample string selects layout 66, 67 or 68 and its cell ranges. Any other string
        ' gives 0, which leads to the red corner mark search below. FirstX 1, LastX 12 and FirstY
        ' 0 are defaults that some branches override.
        FirstX = 1
        LastX = 12
        FirstY = 0
        If BarCode = "10011000000001" Then
            FormNo = 66
            LastY = 7
        ElseIf BarCode = "10011010100001" Then
            FormNo = 66
            LastY = 7
        ElseIf BarCode = "10011010000001" Then
            FormNo = 66
            LastY = 7
        ElseIf BarCode = "10011011000001" Then
            FormNo = 66
            LastY = 7
        ElseIf BarCode = "10011100000001" Then
            FormNo = 66
            LastY = 7
        ElseIf BarCode = "10011011100001" Then
            FormNo = 66
            LastY = 7
        ElseIf BarCode = "11001000000001" Then
            FormNo = 66
            LastY = 9
            FirstX = 2
            LastX = 11
        ElseIf BarCode = "11001000100001" Then
            FormNo = 66
            LastY = 10
            FirstX = 2
            LastX = 11
        ElseIf BarCode = "10100011000001" Then
            FormNo = 66
            LastY = 12
            FirstX = 2
            LastX = 11
        ElseIf BarCode = "10100101100001" Then
            FormNo = 66
            LastY = 14
            FirstX = 2
            LastX = 11
        ElseIf BarCode = "11001010100001" Then
            FormNo = 67
            LastY = 6
            FirstX = 2
            LastX = 9
        ElseIf BarCode = "11001001100001" Then
            FormNo = 67
            LastY = 7
            FirstX = 2
            LastX = 9
        ElseIf BarCode = "11001010000001" Then
            FormNo = 67
            LastY = 7
            FirstX = 2
            LastX = 10
        ElseIf BarCode = "10101000000001" Then
            FormNo = 68
            LastY = 6
            FirstX = 2
            LastX = 11
        Else
            FormNo = 0
        End If

        ' For a known layout, the rows are found in the column of sample 0, scanning down from row
        ' 70 with no bound but the bottom of the image. Rows up to 72 are skipped. Each pixel with
        ' all bytes under 150 is stored as a row, and the next search starts 16 rows further down:
        ' Exc rises by 15 here and by 1 at the end of the pass.
        If FormNo <> 0 Then
            HorizPixel = XYcordinat(0, 0)
            VerPixel = 70
            ' Exc is the row number of position i, starting at row 70. CheckOffsetBackWard = 0 lets
            ' the scan run down to the start of the file.
            Exc = 70
            OffsetOfLine = FileSize - VerPixel * WidthBytes + ((HorizPixel - 1) * 3) + 1
            CheckOffsetBackWard = 0
            For YeNext = FirstY To LastY
                Ey = 0
                For i = OffsetOfLine To CheckOffsetBackWard Step -WidthBytes
                    FileGet(FreeFl, ByteReadStr, i, True)
                    SensColor(0, 0) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 1, True)
                    SensColor(0, 1) = Asc(ByteReadStr)

                    FileGet(FreeFl, ByteReadStr, i + 2, True)
                    SensColor(0, 2) = Asc(ByteReadStr)
                    If Exc > 72 Then
                        If (SensColor(0, 0) < 150 And SensColor(0, 1) < 150 And SensColor(0, 2) < 150) Then
                            XYcordinat(YeNext, 1) = Exc
                            OffsetOfLine = i - (WidthBytes * 16)
                            Exc = Exc + 15
                            i = CheckOffsetBackWard
                        End If
                    End If
                    Exc = Exc + 1
                    ' When i comes within the first 20 × WidthBytes bytes of the file, near the
                    ' bottom of the image, both loops stop, because i and YeNext are moved to
                    ' their end values. After a hit i is already 0, so this test does not fire.
                    If (i > CheckOffsetBackWard) And (i <= WidthBytes * 20) Then
                        i = CheckOffsetBackWard
                        LastYTemp = YeNext
                        YeNext = LastY
                    End If
                Next
            Next

            ' Every found row is moved 1 mm down. SineLotoBlake is then called with the code,
            ' before the per-code extra rows are added.
            For YeNext = 0 To LastY
                XYcordinat(YeNext, 1) = XYcordinat(YeNext, 1) + CInt(VerticalPixelsPerMlimeter * 1.0)
            Next
            SineLotoBlake(BarCode)

            ' Some codes add rows that the scan cannot find, worked out from rows 1 and 2: a whole
            ' step above row 1, or half a step above and below it. Example: rows 1 and 2 at 300
            ' and 340 give a whole step at 260, and half steps at 280 and 320. LastY grows to
            ' include the added slots, and reading starts at row 1.
            If BarCode = "10011010100001" Then
                XYcordinat(7, 1) = XYcordinat(1, 1) - (XYcordinat(2, 1) - XYcordinat(1, 1))
                LastY = 7

            ElseIf BarCode = "10011010000001" Then
                XYcordinat(7, 1) = XYcordinat(1, 1) - (XYcordinat(2, 1) - XYcordinat(1, 1))
                LastY = 7
            ElseIf BarCode = "10011100000001" Then
                XYcordinat(7, 1) = XYcordinat(1, 1) - (XYcordinat(2, 1) - XYcordinat(1, 1))

                LastY = 7
            ElseIf BarCode = "10011011100001" Then
                XYcordinat(7, 1) = XYcordinat(1, 1) - (XYcordinat(2, 1) - XYcordinat(1, 1))

                LastY = 7

            ElseIf BarCode = "11001000100001" Then
                XYcordinat(11, 1) = XYcordinat(1, 1) - (XYcordinat(2, 1) - XYcordinat(1, 1))
                XYcordinat(12, 1) = XYcordinat(7, 1) + (XYcordinat(2, 1) - XYcordinat(1, 1))
                LastY = 12
            ElseIf BarCode = "10100011000001" Then
                XYcordinat(13, 1) = XYcordinat(1, 1) - ((XYcordinat(2, 1) - XYcordinat(1, 1)) / 2)
                XYcordinat(14, 1) = XYcordinat(1, 1) + ((XYcordinat(2, 1) - XYcordinat(1, 1)) / 2)
                LastY = 14
            ElseIf BarCode = "10100101100001" Then
                XYcordinat(15, 1) = XYcordinat(1, 1) - (XYcordinat(2, 1) - XYcordinat(1, 1)) / 2
                XYcordinat(16, 1) = XYcordinat(1, 1) + (XYcordinat(2, 1) - XYcordinat(1, 1)) / 2
                LastY = 16
            End If
            FirstY = 1

        Else

            ' Otherwise the red corner marks are tried. Ycordinat runs down from row 1 at 75 mm
            ' from the left, then at 137 mm, and its result is read from XYcordinat(0, 1). If both
            ' give 0, there is no layout.
            XYcordinat(0, 0) = 0
            XYcordinat(0, 1) = 0
            Sapir = 75

            HorizPixel = HorizPixelsPerMlimeter * Sapir
            VerPixel = 1
            FirstY = 0
            LastY = 0
            Ycordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)
            If XYcordinat(0, 1) = 0 Then
                Sapir = 137
                HorizPixel = HorizPixelsPerMlimeter * Sapir
                VerPixel = 1

                FirstY = 0
                LastY = 0
                Ycordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)
                If XYcordinat(0, 1) = 0 Then
                    FileClose(FreeFl)
                    FormNo = 0
                    Exit Sub
                End If

            End If

            ' Xcordinat on the row 10 mm below gives the origin column; if it stays 0, the routine
            ' ends. Xcordinat then runs on the row 2 mm below with LastX set to 5, and Ycordinat
            ' runs down the column 2 mm right of the origin with LastY set to 1, ready for the
            ' mark test.
            VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 10)

            HorizPixel = 1
            FirstX = 0
            LastX = 0
            Xcordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
            If XYcordinat(0, 0) = 0 Then
                FileClose(FreeFl)
                FormNo = 0
                Exit Sub
            End If
            VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 2.0)
            HorizPixel = 1
            FirstX = 0
            LastX = 5

            Xcordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)

            HorizPixel = XYcordinat(0, 0) + CInt(HorizPixelsPerMlimeter * 2.0)
            VerPixel = 1
            FirstY = 0
            LastY = 1
            Ycordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)
            ' Columns 1 to 5 on row 1 are tested for a red mark inside a 1.7 mm square. A square
            ' that reaches below the pixel data ends the routine with FormNo 0.
            For XeNext = 1 To 5
                For YeNext = 1 To 1
                    InSquareInMilimeter = 1.7
                    InHorizSquareInPixels = HorizPixelsPerMlimeter * InSquareInMilimeter
                    InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter

                    InXUpLeftInPixels = XYcordinat(XeNext, 0) - (InHorizSquareInPixels \ 2)
                    InYUpLeftInPixels = XYcordinat(YeNext, 1) - (InVerticalSquareInPixels \ 2)

                    InXRightDownInPixels = XYcordinat(XeNext, 0) + (InHorizSquareInPixels \ 2)
                    InYRightDownInPixels = XYcordinat(YeNext, 1) + (InVerticalSquareInPixels \ 2)
                    NoMarks = 0
                    For i = InYUpLeftInPixels To InYRightDownInPixels
                        For j = InXUpLeftInPixels To InXRightDownInPixels
                            For v = 1 To 3
                                hh = FileSize - i * WidthBytes + ((j - 1) * 3) + v
                                If hh < Offset Then
                                    XYcordinat(0, 0) = 0
                                    FileClose(FreeFl)
                                    FormNo = 0
                                    Exit Sub
                                End If
                                FileGet(FreeFl, ByteReadStr, hh, True)
                                If v = 1 Then
                                    hees = Asc(ByteReadStr)
                                ElseIf v = 2 Then
                                    SapirBlak = Asc(ByteReadStr)
                                ElseIf v = 3 Then
                                    sapir3 = Asc(ByteReadStr)
                                End If
                            Next
                            ' A pixel counts toward a mark when its third byte exceeds each of the
                            ' other two by more than 20 and both of those are under 200. Four such
                            ' pixels mark the cell, and the search stops once the count passes 3.
                            If (sapir3 > hees + 20 And sapir3 > SapirBlak + 20) And hees < 200 And SapirBlak < 200 Then NoMarks = NoMarks + 1


                            If NoMarks > 3 Then
                                j = InXRightDownInPixels
                                i = InYRightDownInPixels
                            End If
                        Next
                    Next
                    If NoMarks < 4 Then

                    Else


                        ' A marked cell is recorded in XYmarks and framed with the same ring as
                        ' above. Here, positions at or before Offset or past FileSize are skipped
                        ' rather than clamped.
                        XYmarks(XeNext, YeNext) = True
                        OutSquareInMilimeter = 2.7
                        OutHorizSquareInPixels = HorizPixelsPerMlimeter * OutSquareInMilimeter
                        OutVerticalSquareInPixels = VerticalPixelsPerMlimeter * OutSquareInMilimeter

                        OutXUpLeftInPixels = XYcordinat(XeNext, 0) - (OutHorizSquareInPixels \ 2)
                        OutYUpLeftInPixels = XYcordinat(YeNext, 1) - (OutVerticalSquareInPixels \ 2)
                        OutXRightDownInPixels = XYcordinat(XeNext, 0) + (OutHorizSquareInPixels \ 2)
                        OutYRightDownInPixels = XYcordinat(YeNext, 1) + (OutVerticalSquareInPixels \ 2)
                        For i = OutYUpLeftInPixels To OutYRightDownInPixels
                            For j = OutXUpLeftInPixels To OutXRightDownInPixels
                                If (i > InYUpLeftInPixels) And (i < InYRightDownInPixels) And (j > InXUpLeftInPixels) And (j < InXRightDownInPixels) Then

                                Else
                                    For v = 1 To 3
                                        hh = FileSize - i * WidthBytes + ((j - 1) * 3) + v
                                        If hh <= Offset OrElse hh > FileSize Then Continue For
                                        If v = 1 Then
                                            ByteReadStr = Chr256(255)
                                            FilePut(FreeFl, ByteReadStr, hh, True)
                                        ElseIf v = 2 Then
                                            ByteReadStr = Chr256(0)
                                            FilePut(FreeFl, ByteReadStr, hh, True)
                                        ElseIf v = 3 Then
                                            ByteReadStr = Chr256(0)
                                            FilePut(FreeFl, ByteReadStr, hh, True)
                                        End If
                                    Next
                                End If

                            Next
                        Next
                    End If

                Next
            Next

            ' The marks form a bit pattern: column 1 is worth 1, column 2 worth 2, column 3 worth
            ' 4, and so on. Only 1, 2, 3 and 4 are layouts, and 3 means columns 1 and 2 are both
            ' marked. Any other value, including 0, ends the routine with XYcordinat(0, 0)
            ' cleared.
            FormNo = 0
            If XYmarks(1, 1) Then FormNo = FormNo Or 1
            If XYmarks(2, 1) Then FormNo = FormNo Or 2
            If XYmarks(3, 1) Then FormNo = FormNo Or 4
            If XYmarks(4, 1) Then FormNo = FormNo Or 8
            If XYmarks(5, 1) Then FormNo = FormNo Or 16
            If XYmarks(6, 1) Then FormNo = FormNo Or 32
            If FormNo = 1 Then
                LastX = 26
                LastY = 20
            ElseIf FormNo = 2 Then
                LastX = 40
                LastY = 28
            ElseIf FormNo = 3 Then
                LastX = 21
                LastY = 15
            ElseIf FormNo = 4 Then
                LastX = 12
                LastY = 11
            Else
                XYcordinat(0, 0) = 0
                FileClose(FreeFl)
                Exit Sub
            End If
            ' Xcordinat and Ycordinat run again for the full grid. The counts must match the
            ' layout: slot LastX must be filled and slot LastX + 1 empty, and the same for rows,
            ' or FormNo becomes 0.
            VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 2.0)
            HorizPixel = 1
            FirstX = 0
            Xcordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
            If XYcordinat(LastX, 0) = 0 Or XYcordinat(LastX + 1, 0) > 0 Then
                XYcordinat(0, 0) = 0
                FormNo = 0
                FileClose(FreeFl)
                Exit Sub
            End If

            HorizPixel = XYcordinat(0, 0) + CInt(HorizPixelsPerMlimeter * 2.0)
            VerPixel = 1
            FirstY = 0
            Ycordinat(FreeFl, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)

            If XYcordinat(LastY, 1) = 0 Or XYcordinat(LastY + 1, 1) > 0 Then
                XYcordinat(0, 1) = 0
                FormNo = 0
                FileClose(FreeFl)
                Exit Sub
            End If

            ' DoEvents lets the form handle pending window messages during this long pass.
            Application.DoEvents()
            ' A corner cell is placed one step beyond the grid. Layout 1 adds a column step and a
            ' row step; layout 2 adds a column step and reuses the last row; layout 3 takes its
            ' row step from rows LastY − 4 and LastY − 3. Example for layout 1: columns 25 and 26
            ' at 500 and 530 put column 27 at 560.
            If FormNo = 1 Then
                XYcordinat(LastX + 1, 0) = XYcordinat(LastX, 0) + (XYcordinat(LastX, 0) - XYcordinat(LastX - 1, 0))
                XYcordinat(LastY + 1, 1) = XYcordinat(LastY, 1) + (XYcordinat(LastY, 1) - XYcordinat(LastY - 1, 1))
            ElseIf FormNo = 2 Then
                XYcordinat(LastX + 1, 0) = XYcordinat(LastX, 0) + (XYcordinat(LastX, 0) - XYcordinat(LastX - 1, 0))
                XYcordinat(LastY + 1, 1) = XYcordinat(LastY, 1)
            ElseIf FormNo = 3 Then
                XYcordinat(LastX + 1, 0) = XYcordinat(LastX, 0) + (XYcordinat(LastX, 0) - XYcordinat(LastX - 1, 0))
                XYcordinat(LastY + 1, 1) = XYcordinat(LastY, 1) + (XYcordinat(LastY - 3, 1) - XYcordinat(LastY - 4, 1))
            End If

            ' The corner cell must also carry a red mark, or the layout is refused. The inner
            ' square sizes come from the column tests above. The outer sizes were set when a mark
            ' was found there, and a nonzero FormNo means at least one was.
            InXUpLeftInPixels = XYcordinat(LastX + 1, 0) - (InHorizSquareInPixels \ 2)
            InYUpLeftInPixels = XYcordinat(LastY + 1, 1) - (InVerticalSquareInPixels \ 2)

            InXRightDownInPixels = XYcordinat(LastX + 1, 0) + (InHorizSquareInPixels \ 2)
            InYRightDownInPixels = XYcordinat(LastY + 1, 1) + (InVerticalSquareInPixels \ 2)
            NoMarks = 0
            For i = InYUpLeftInPixels To InYRightDownInPixels
                For j = InXUpLeftInPixels To InXRightDownInPixels
                    For v = 1 To 3
                        hh = FileSize - i * WidthBytes + ((j - 1) * 3) + v
                        If hh < Offset Then
                            XYcordinat(0, 0) = 0
                            FileClose(FreeFl)
                            FormNo = 0
                            Exit Sub
                        End If
                        FileGet(FreeFl, ByteReadStr, hh, True)
                        If v = 1 Then
                            hees = Asc(ByteReadStr)
                        ElseIf v = 2 Then
                            SapirBlak = Asc(ByteReadStr)
                        ElseIf v = 3 Then
                            sapir3 = Asc(ByteReadStr)
                        End If
                    Next
                    If (sapir3 > hees + 20 And sapir3 > SapirBlak + 20) And hees < 200 And SapirBlak < 200 Then NoMarks = NoMarks + 1
                    If NoMarks > 3 Then
                        j = InXRightDownInPixels
                        i = InYRightDownInPixels
                    End If

                Next
            Next
            If NoMarks < 4 Then
                XYcordinat(0, 1) = 0
                FormNo = 0
                FileClose(FreeFl)
                Exit Sub
            End If

            ' The corner mark gets the same frame, with positions clamped to 55 or skipped past
            ' FileSize as in the frames drawn at Start.
            OutXUpLeftInPixels = XYcordinat(LastX + 1, 0) - (OutHorizSquareInPixels \ 2)
            OutYUpLeftInPixels = XYcordinat(LastY + 1, 1) - (OutVerticalSquareInPixels \ 2)
            OutXRightDownInPixels = XYcordinat(LastX + 1, 0) + (OutHorizSquareInPixels \ 2)
            OutYRightDownInPixels = XYcordinat(LastY + 1, 1) + (OutVerticalSquareInPixels \ 2)
            For i = OutYUpLeftInPixels To OutYRightDownInPixels
                For j = OutXUpLeftInPixels To OutXRightDownInPixels
                    If (i > InYUpLeftInPixels) And (i < InYRightDownInPixels) And (j > InXUpLeftInPixels) And (j < InXRightDownInPixels) Then

                    Else
                        For v = 1 To 3
                            hh = FileSize - i * WidthBytes + ((j - 1) * 3) + v
                            If hh < 55 Then hh = 55
                            If hh > FileSize Then Continue For
                            If v = 1 Then
                                ByteReadStr = Chr256(255)
                                FilePut(FreeFl, ByteReadStr, hh, True)
                            ElseIf v = 2 Then
                                ByteReadStr = Chr256(0)
                                FilePut(FreeFl, ByteReadStr, hh, True)
                            ElseIf v = 3 Then
                                ByteReadStr = Chr256(0)
                                FilePut(FreeFl, ByteReadStr, hh, True)
                            End If
                        Next
                    End If

                Next
            Next
        End If

' Every successful detector arrives here. FormNo and BarCode choose which cells are checked, and
' the ranges and coordinates set above say where. CheckAndSine and CheckAndSine360 are each given
' a column index and a row index into those coordinates.
Baky:
        ' Layouts 66 and 67 check column 0 of each row first, then columns FirstX to LastX.
        If FormNo = 66 Then
            For YeNext = FirstY To LastY
                CheckAndSine(0, YeNext)
                For XeNext = FirstX To LastX
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
        End If

        If FormNo = 67 Then
            For YeNext = FirstY To LastY
                CheckAndSine(0, YeNext)
                For XeNext = FirstX To LastX
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
        End If

        ' Layout 53 reads columns 0 to 10 on rows 9 to 23, leaving out row 16, for 221111, and
        ' columns 0 to 5 on rows 16 to 22 for 212111.
        If FormNo = 53 Then
            If BarCode = "221111" Then
                For XeNext = 0 To 10
                    For YeNext = 9 To 23
                        If YeNext <> 16 Then CheckAndSine(XeNext, YeNext)
                    Next
                Next

            ElseIf BarCode = "212111" Then
                For XeNext = 0 To 5
                    For YeNext = 16 To 22
                        CheckAndSine(XeNext, YeNext)
                    Next
                Next
            End If

        End If
        If FormNo = 51 Then

            ' For layout 51, each column is read down its rows first. Then Sine2, SineX or Sine1
            ' is called for row 0, chosen by the column's remainder after division by 3: column 16
            ' leaves 1 and gets Sine2, 17 gets SineX, and 18 gets Sine1. SineST follows for column
            ' 28 at the end.
            If BarCode = "212112" Then
                For XeNext = 16 To 28
                    For YeNext = 0 To 16
                        CheckAndSine360(XeNext, YeNext)
                    Next
                    If XeNext Mod 3 = 1 Then
                        Sine2(XeNext, 0)
                    ElseIf XeNext Mod 3 = 2 Then
                        SineX(XeNext, 0)
                    ElseIf XeNext Mod 3 = 0 Then
                        Sine1(XeNext, 0)
                    End If
                Next
                SineST(28, 0)
            ElseIf BarCode = "121212" Then
                ' In 121212 the groups start at columns 1, 7, 13, 19 and 25. Their four columns
                ' are read on rows 0 to 16 and get Sine2, SineX, Sine1 and SineST in turn. Then
                ' the first three are read on row 18.
                For XeNext = 1 To 25 Step 6

                    For YeNext = 0 To 3
                        For PanelYNext = 0 To 16
                            CheckAndSine360(XeNext + YeNext, PanelYNext)
                        Next
                        If YeNext = 0 Then
                            Sine2(XeNext + YeNext, 0)
                        ElseIf YeNext = 1 Then
                            SineX(XeNext + YeNext, 0)
                        ElseIf YeNext = 2 Then
                            Sine1(XeNext + YeNext, 0)
                        ElseIf YeNext = 3 Then
                            SineST(XeNext + YeNext, 0)
                        End If

                    Next

                    CheckAndSine360(XeNext, 18)
                    CheckAndSine360(XeNext + 1, 18)
                    CheckAndSine360(XeNext + 2, 18)

                Next
            ElseIf BarCode = "222111" Then
                For XeNext = 16 To 28
                    For YeNext = 0 To 15
                        CheckAndSine360(XeNext, YeNext)
                    Next
                    If XeNext Mod 3 = 1 Then
                        Sine2(XeNext, 0)
                    ElseIf XeNext Mod 3 = 2 Then
                        SineX(XeNext, 0)
                    ElseIf XeNext Mod 3 = 0 Then
                        Sine1(XeNext, 0)
                    End If
                Next
                SineST(28, 0)

            ElseIf BarCode = "122211" Then
                ' For the four-column codes, the remainder after division by 25 picks the call, so
                ' columns 25 to 28 get Sine2, SineX, Sine1 and SineST.
                For XeNext = 25 To 28
                    For YeNext = 0 To 15
                        CheckAndSine360(XeNext, YeNext)
                    Next
                    If XeNext Mod 25 = 0 Then
                        Sine2(XeNext, 0)
                    ElseIf XeNext Mod 25 = 1 Then
                        SineX(XeNext, 0)
                    ElseIf XeNext Mod 25 = 2 Then
                        Sine1(XeNext, 0)
                    ElseIf XeNext Mod 25 = 3 Then
                        SineST(XeNext, 0)
                    End If
                Next

            ElseIf BarCode = "212121" Then
                For XeNext = 16 To 28
                    For YeNext = 0 To 14
                        CheckAndSine360(XeNext, YeNext)
                    Next
                    If XeNext Mod 3 = 1 Then
                        Sine2(XeNext, 0)
                    ElseIf XeNext Mod 3 = 2 Then
                        SineX(XeNext, 0)
                    ElseIf XeNext Mod 3 = 0 Then
                        Sine1(XeNext, 0)
                    End If

                Next
                SineST(28, 0)

            ElseIf BarCode = "221211" Then
                For XeNext = 25 To 28
                    For YeNext = 0 To 14
                        CheckAndSine360(XeNext, YeNext)
                    Next
                    If XeNext Mod 25 = 0 Then
                        Sine2(XeNext, 0)
                    ElseIf XeNext Mod 25 = 1 Then
                        SineX(XeNext, 0)
                    ElseIf XeNext Mod 25 = 2 Then
                        Sine1(XeNext, 0)
                    ElseIf XeNext Mod 25 = 3 Then
                        SineST(XeNext, 0)
                    End If
                Next

            End If

        End If

        ' Layout 52 reads the header rows in full, then each answer row in groups of columns 2–4,
        ' 6–8 and so on up to 22–24. The column before each group (1, 5, 9 and so on) is read only
        ' when one of the three after it holds a mark.
        If FormNo = 52 Then
            For XeNext = 1 To 10
                CheckAndSine360(XeNext, 1)
            Next

            For XeNext = 1 To 8
                CheckAndSine360(XeNext, 2)
            Next
            For XeNext = 1 To 10
                CheckAndSine360(XeNext, 3)
            Next
            For YeNext = 4 To 63
                For XeNext = 2 To 22 Step 4
                    CheckAndSine360(XeNext, YeNext)
                    CheckAndSine360(XeNext + 1, YeNext)
                    CheckAndSine360(XeNext + 2, YeNext)
                    If (XYmarks(XeNext, YeNext) Or XYmarks(XeNext + 1, YeNext) Or XYmarks(XeNext + 2, YeNext)) Then
                        CheckAndSine360(XeNext - 1, YeNext)
                    End If
                Next
            Next
        End If
        ' Layout 54 reads columns 21 and 18 on every second row from 4 to 22, column 21 on rows 26
        ' to 33, and the odd columns 5 to 15 on rows 10 to 19.
        If FormNo = 54 Then
            For YeNext = 4 To 22 Step 2
                CheckAndSine(21, YeNext)
                CheckAndSine(18, YeNext)
            Next

            For YeNext = 26 To 33
                CheckAndSine(21, YeNext)
            Next

            For XeNext = 5 To 15 Step 2
                For YeNext = 10 To 19
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
        End If
        ' Layout 55 reads 9, 8 and 3 cells on the header rows and all 32 columns on rows 4 to 15.
        If FormNo = 55 Then

            For XeNext = 1 To 9
                CheckAndSine360(XeNext, 1)
            Next

            For XeNext = 1 To 8
                CheckAndSine360(XeNext, 2)
            Next

            For XeNext = 1 To 3
                CheckAndSine360(XeNext, 3)
            Next

            For YeNext = 4 To 15
                For XeNext = 1 To 32
                    CheckAndSine360(XeNext, YeNext)
                Next
            Next

        End If

        ' Layout 1 mostly reads until the first mark and then stops. On row 1, the even columns
        ' from 22 down to 8 are read until one is marked; setting XeNext to 8 ends the loop,
        ' because Next then takes it to 6.
        If FormNo = 1 Then

            For XeNext = 22 To 8 Step -2
                For YeNext = 1 To 1
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then XeNext = 8
                Next
            Next
            CheckAndSine(22, 2)

            ' On rows 2 and 3, columns 1 to 17 are read from the left until a mark. If one was
            ' found, they are also read from 17 leftwards until a mark, so the first and last
            ' marked cells are found and those between are left unread. LinesFound is an Integer,
            ' so True stores −1, which still tests as true.
            LinesFound = 0
            For XeNext = 1 To 17
                For YeNext = 2 To 2
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then
                        XeNext = 17
                        LinesFound = True
                    End If

                Next
            Next
            If LinesFound Then
                For XeNext = 17 To 1 Step -1
                    For YeNext = 2 To 2

                        CheckAndSine(XeNext, YeNext)
                        If XYmarks(XeNext, YeNext) Then XeNext = 1

                    Next
                Next
            End If

            LinesFound = 0
            For XeNext = 1 To 17
                For YeNext = 3 To 3
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then
                        XeNext = 17
                        LinesFound = True
                    End If
                Next
            Next
            If LinesFound Then
                For XeNext = 17 To 1 Step -1
                    For YeNext = 3 To 3

                        CheckAndSine(XeNext, YeNext)
                        If XYmarks(XeNext, YeNext) Then XeNext = 1

                    Next
                Next
            End If

            ' Rows 17 to 19 follow the same two-sided search over columns 1 to 9.
            For YeNext = 17 To 19
                LinesFound = 0
                For XeNext = 1 To 9
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then
                        XeNext = 9
                        LinesFound = True
                    End If
                Next
                If LinesFound Then
                    For XeNext = 9 To 1 Step -1
                        CheckAndSine(XeNext, YeNext)
                        If XYmarks(XeNext, YeNext) Then XeNext = 1
                    Next
                End If
            Next
            CheckAndSine(1, 15)
            CheckAndSine(2, 15)
            CheckAndSine(1, 14)
            ' Columns 9 down to 1 are each read on rows 4 to 13 until a mark. The first column
            ' with no mark stops the leftward walk, since XeNext = 1 ends the loop at Next.
            For XeNext = 9 To 1 Step -1
                LinesFound = 0
                For YeNext = 4 To 13
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then
                        YeNext = 13
                        LinesFound = True

                    End If
                Next
                If LinesFound = 0 Then
                    XeNext = 1
                End If
            Next

            ' On rows 5 to 20, when column 23 is unmarked, a mark in column 20, 21 or 22 leads to
            ' reading the cells three and six columns to its left (17 and 14, 18 and 15, 19 and
            ' 16). XYmarks(23, row) = 0 compares the Boolean with 0, which holds when it is False.
            For YeNext = 5 To 20
                CheckAndSine(23, YeNext)
                CheckAndSine(20, YeNext)
                If XYmarks(23, YeNext) = 0 And XYmarks(20, YeNext) Then


                    CheckAndSine(17, YeNext)
                    CheckAndSine(14, YeNext)
                End If
                CheckAndSine(21, YeNext)
                If XYmarks(23, YeNext) = 0 And XYmarks(21, YeNext) Then


                    CheckAndSine(18, YeNext)
                    CheckAndSine(15, YeNext)
                End If
                CheckAndSine(22, YeNext)
                If XYmarks(23, YeNext) = 0 And XYmarks(22, YeNext) Then


                    CheckAndSine(19, YeNext)
                    CheckAndSine(16, YeNext)
                End If

            Next

            ' Columns 24 to 26 on rows 4 to 20 are read from the top down to the first mark when
            ' any of rows 1 to 3 in column 26 is marked. They are also read from the bottom up to
            ' the first mark when row 3 is marked.
            LinesFound = 0
            For YeNext = 1 To 3
                CheckAndSine(26, YeNext)
                If XYmarks(26, YeNext) Then LinesFound = LinesFound + 1
            Next

            If LinesFound Then

                For XeNext = 24 To 26
                    For YeNext = 4 To 20
                        CheckAndSine(XeNext, YeNext)
                        If XYmarks(XeNext, YeNext) Then YeNext = 20
                    Next
                Next
            End If
            If XYmarks(26, 3) Then

                For XeNext = 24 To 26
                    For YeNext = 20 To 4 Step -1
                        CheckAndSine(XeNext, YeNext)
                        If XYmarks(XeNext, YeNext) Then YeNext = 4
                    Next
                Next
            End If

            For XeNext = 11 To 13
                For YeNext = 5 To 20
                    CheckAndSine(XeNext, YeNext)
                Next
            Next

        End If


        ' Layout 2 reads no cells and is reported as 0.
        If FormNo = 2 Then FormNo = 0
        ' Layout 3 reads fixed runs on rows 1 and 13 to 15, then the searches below.
        If FormNo = 3 Then
            For XeNext = 12 To 18
                For YeNext = 1 To 1
                    CheckAndSine(XeNext, YeNext)
                Next
            Next

            For XeNext = 12 To 18
                For YeNext = 13 To 13
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
            CheckAndSine(18, 15)

            For XeNext = 1 To 7
                For YeNext = 13 To 13
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
            For XeNext = 12 To 18
                For YeNext = 14 To 14
                    CheckAndSine(XeNext, YeNext)
                Next
            Next

            For XeNext = 2 To 7
                For YeNext = 14 To 14
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
            For XeNext = 1 To 10
                For YeNext = 15 To 15
                    CheckAndSine(XeNext, YeNext)
                Next
            Next
            CheckAndSine(1, 12)

            ' As in layout 1, columns 9 down to 1 are read on rows 2 to 11 until a mark, and an
            ' empty column stops the walk.
            For XeNext = 9 To 1 Step -1
                LinesFound = 0
                For YeNext = 2 To 11
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then YeNext = 11 : LinesFound = True
                Next
                If LinesFound = 0 Then XeNext = 1
            Next
            ' A mark in columns 15 to 17 on rows 2 to 12 leads to reading the cells four columns
            ' to its right and to its left.
            For YeNext = 2 To 12
                For XeNext = 15 To 17
                    CheckAndSine(XeNext, YeNext)
                    If XYmarks(XeNext, YeNext) Then
                        CheckAndSine(XeNext + 4, YeNext)
                        CheckAndSine(XeNext - 4, YeNext)
                    End If
                Next
            Next
        End If

        ' The file is closed here on the normal path. Each early Exit Sub above closes it first,
        ' and the Catch closes it before passing the exception on.
        FileClose(FreeFl)
        Catch
            ' Throw with no argument rethrows the caught exception with its original stack trace.
            FileClose(FreeFl)
            Throw
        End Try
    End Sub
End Class
