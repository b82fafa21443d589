' Finds and marks filled cells on scanned forms saved as 24-bit BMP files, reading and writing
' pixel bytes straight in the open file through FileGet and FilePut. A timer tick calls
' LookForFiles, which uses FinedBmpFiles to pick the lowest-numbered tmp file and passes it to
' MainWork. The scan routines walk one pixel row or column to fill XYcordinat with grid positions.
' The CheckAndSine routines test a small square at each position and draw a frame around cells
' that look marked. All of them share FreeFl, FileSize, WidthBytes and the pixels-per-millimetre
' fields, which must be set before they run.
Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
''' <summary>
''' Read by SineLotoBlake one character per column; a "1" at position n+1 means column n gets a
''' frame.
''' </summary>
Dim BarCode$
Dim VerPixel%
Dim FirstX%
Dim HorizPixel%
Dim FirstY%
''' <summary>
''' Inner (tested) and outer (framed) square sizes; each routine that uses them resets them to 1.7
''' and 2.7 mm before use.
''' </summary>
Dim InSquareInMilimeter!
Dim OutSquareInMilimeter!
Dim InHorizSquareInPixels%
Dim InVerticalSquareInPixels%
Dim InXUpLeftInPixels%
Dim InYUpLeftInPixels%
Dim InXRightDownInPixels%
Dim InYRightDownInPixels%
Dim OutHorizSquareInPixels%
Dim OutVerticalSquareInPixels%
Dim OutXUpLeftInPixels%
Dim OutYUpLeftInPixels%
Dim OutXRightDownInPixels%
Dim OutYRightDownInPixels%
''' <summary>
''' FileSize and WidthBytes build every 1-based pixel address as FileSize - Y*WidthBytes + (X-1)*3 +
''' channel, so row 1 is the last WidthBytes bytes of the file and there must be nothing after the
''' pixel data.
''' </summary>
Dim FileSize%
Dim Offset%
Dim WidthPixels%
Dim WidthBytes%
Dim HightPixels%
Dim HorizPixelsPerMlimeter!
Dim VerticalPixelsPerMlimeter!
''' <summary>
''' XYmarks(x, y) is set to -1 for a cell found marked; XYcordinat(i, 0) holds the X of grid column
''' i and XYcordinat(i, 1) the Y of grid row i, with 0 meaning no edge was found.
''' </summary>
Dim XYmarks%(,)
Dim XYcordinat%(,)
Dim PathName$
''' <summary>
''' Lowest and highest number found in matching file names, filled by FinedBmpFiles.
''' </summary>
Dim FirstScan%
Dim LastScan%
''' <summary>
''' File number of the open BMP used by every FileGet and FilePut here.
''' </summary>
Dim FreeFl%
''' <summary>
''' Upper bounds for the scan loops; the scan routines read these fields and do not take them as
''' parameters.
''' </summary>
Dim LastX%
Dim LastY%
Dim NoOffFiles%
Dim NewFile$

''' <summary>
''' Walks rightwards along pixel row VerPixel from column HorizPixel and stores, for each grid
''' column FirstX..LastX, the counter position where blue and green both fall sharply. After each
''' hit it jumps 2 mm ahead so the same edge is not found twice.
''' </summary>
Private Sub Xcordinat(ByVal FreeFl%, ByVal Offset%, ByRef XYcordinat%(,), ByVal VerPixel%, ByVal HorizPixel%, ByVal FirstX%, ByVal WidthBytes%, ByVal HorizPixelsPerMlimeter!, ByVal WidthPixels%, ByVal FileSize%)
Dim CharOfBmpFile As Char
Dim XCords(WidthPixels, 2) As Int16
' Byte position of pixel (HorizPixel, VerPixel). For example, FileSize 30054, WidthBytes 300,
' VerPixel 10 and HorizPixel 1 give 30054 - 3000 + 0 + 1 = 27055.
Dim OffsetOfLine% = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1

Dim CheckOffset%, XCordCounter%, XFoundedCordinat%
' End of the scan, computed once from the starting position: the row start plus WidthBytes less
' (HorizPixel+1)*3, which stops short of the row's end.
Dim CheckOffsetBackWard% = OffsetOfLine + WidthBytes - (HorizPixel + 1) * 3
' Counter 1 is column HorizPixel, so stored values count pixels from the starting column.
XCordCounter = 0
For WorkingX = FirstX To LastX
XFoundedCordinat = 0
For CheckOffset = OffsetOfLine To CheckOffsetBackWard Step 3
XCordCounter = XCordCounter + 1
If XCordCounter > WidthPixels Then
' Setting the loop variable to its limit makes Next step past it and end the inner loop; the same
' trick ends a scan after a hit.
CheckOffset = CheckOffsetBackWard
Else
FileGet(FreeFl, CharOfBmpFile, CheckOffset, True)
XCords(XCordCounter, 0) = Asc(CharOfBmpFile)
FileGet(FreeFl, CharOfBmpFile, CheckOffset + 1, True)
XCords(XCordCounter, 1) = Asc(CharOfBmpFile)
FileGet(FreeFl, CharOfBmpFile, CheckOffset + 2, True)
XCords(XCordCounter, 2) = Asc(CharOfBmpFile)
If XCordCounter > 10 Then
' An edge needs at least 10 pixels read. It is found when the pixel 4 back is over 50 brighter in
' both blue and green, e.g. B 230 and G 220 falling to 120 and 110.
If XCords(XCordCounter - 4, 0) - XCords(XCordCounter, 0) > 50 And XCords(XCordCounter - 4, 1) - XCords(XCordCounter, 1) > 50 Then
XFoundedCordinat = XCordCounter
' Moves the next start 2 mm of pixels ahead; the counter moves one pixel less because the next
' pass adds one before reading.
OffsetOfLine = CheckOffset + CInt(HorizPixelsPerMlimeter * 2) * 3
XCordCounter = XCordCounter + CInt(HorizPixelsPerMlimeter * 2) - 1
CheckOffset = CheckOffsetBackWard
End If
End If
End If
Next CheckOffset
' Once the counter has run past the row width, the outer loop is forced to end and the remaining
' XYcordinat entries keep their old values.
If XCordCounter <= WidthPixels Then XYcordinat(WorkingX, 0) = XFoundedCordinat Else WorkingX = LastX

Next WorkingX


End Sub

''' <summary>
''' Same edge search as Xcordinat, but down column HorizPixel from row VerPixel, filling
''' XYcordinat(i, 1) for grid rows FirstY..LastY.
''' </summary>
Private Sub Ycordinat(ByVal FreeFl%, ByVal Offset%, ByRef XYcordinat%(,), ByVal VerPixel%, ByVal HorizPixel%, ByVal FirstY%, ByVal WidthBytes%, ByVal VerticalPixelsPerMlimeter!, ByVal HightPixels%, ByVal FileSize%)
Dim CharOfBmpFile As Char
Dim YCords(HightPixels, 2) As Int16
Dim OffsetOfLine% = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1

Dim CheckOffset%, YCordCounter%, YFoundedCordinat%
YCordCounter = 0
For WorkingY = FirstY To LastY
YFoundedCordinat = 0
' Subtracting WidthBytes moves to row Y+1 in this numbering; the walk stops at Offset.
For CheckOffset = OffsetOfLine To Offset Step -WidthBytes
YCordCounter = YCordCounter + 1
If YCordCounter > HightPixels Then
CheckOffset = Offset
Else
FileGet(FreeFl, CharOfBmpFile, CheckOffset, True)
YCords(YCordCounter, 0) = Asc(CharOfBmpFile)
FileGet(FreeFl, CharOfBmpFile, CheckOffset + 1, True)
YCords(YCordCounter, 1) = Asc(CharOfBmpFile)
FileGet(FreeFl, CharOfBmpFile, CheckOffset + 2, True)
YCords(YCordCounter, 2) = Asc(CharOfBmpFile)
If YCordCounter > 10 Then
If YCords(YCordCounter - 4, 0) - YCords(YCordCounter, 0) > 50 And YCords(YCordCounter - 4, 1) - YCords(YCordCounter, 1) > 50 Then
YFoundedCordinat = YCordCounter
' Skips 2 mm of rows beyond the hit before the search for the next grid row.
OffsetOfLine = CheckOffset - CInt(VerticalPixelsPerMlimeter * 2) * WidthBytes
YCordCounter = YCordCounter + CInt(VerticalPixelsPerMlimeter * 2) - 1
CheckOffset = Offset
End If
End If
End If
Next CheckOffset
If YCordCounter <= HightPixels Then XYcordinat(WorkingY, 1) = YFoundedCordinat Else WorkingY = LastY

Next WorkingY


End Sub

    ''' <summary>
    ''' Counts the BMP files in PathName whose name is GroupOfFile, then a number, then ".bmp", and
    ''' records the smallest and largest number in FirstScan and LastScan.
    ''' </summary>
    Public Sub FinedBmpFiles(ByVal GroupOfFile$)

        Dim FirstDotI%
        Dim NameFinded$
        ' Start values chosen so that the first accepted number replaces both of them.
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        Application.DoEvents()

        NameFinded = Dir(PathName & "\" & GroupOfFile & "*.bmp")
        ' With no match at all, both bounds become 50000.
        If NameFinded = "" Then
            FirstScan = 50000 : LastScan = 50000
        Else
            FirstDotI = InStr(NameFinded, ".")
            ' A name is rejected unless its first three characters equal GroupOfFile, at least one
            ' character comes before the dot, and the extension starts with "bmp"; the empty Then
            ' branch does the skipping.
            If Mid(NameFinded, 1, 3) <> GroupOfFile Or FirstDotI < 5 Or Mid(NameFinded, FirstDotI + 1, 3) <> "bmp" Then
            Else
                NoOffFiles = NoOffFiles + 1
                ' Val reads the text between the prefix and the dot: in "tmp12.bmp" the dot is at
                ' 6, Mid(name, 4, 2) is "12", and the result is 12.
                If Val(Mid(NameFinded, 4, FirstDotI - 4)) > LastScan Then LastScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
                If Val(Mid(NameFinded, 4, FirstDotI - 4)) < FirstScan Then FirstScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
            End If
            Application.DoEvents()
            ' The first Dir call takes the pattern and each later Dir() returns the next match,
            ' which is why the test is repeated before the loop.
            NameFinded = Dir()


            Do While NameFinded <> ""
                FirstDotI = InStr(NameFinded, ".")
                If Mid(NameFinded, 1, 3) <> GroupOfFile Or FirstDotI < 5 Or Mid(NameFinded, FirstDotI + 1, 3) <> "bmp" Then
                Else
                    NoOffFiles = NoOffFiles + 1
                    If Val(Mid(NameFinded, 4, FirstDotI - 4)) > LastScan Then LastScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
                    If Val(Mid(NameFinded, 4, FirstDotI - 4)) < FirstScan Then FirstScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
                End If
                Application.DoEvents()
                NameFinded = Dir()
            Loop
        End If
    End Sub




    ''' <summary>
    ''' Picks the lowest-numbered tmp file. If it exists, it sets PlansInFlow to -1 and processes it
    ''' through MainWork; otherwise it sets PlansInFlow to 0.
    ''' </summary>
    Public Sub LookForFiles()
        Dim Chektmp$
        Dim NameTmp$
        Dim FullPathNameTmp$
        NameTmp = "nothing" : Chektmp = "?" : FullPathNameTmp = ""
        FinedBmpFiles("tmp")
        ' Str puts a leading space before a number that is not negative, so Mid(..., 2) removes
        ' it: 7 gives " 7" and then "tmp7.bmp".
        If FirstScan >= 0 Then
            NameTmp = "tmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Else
            NameTmp = "tmp" & Str(FirstScan) & ".bmp"
        End If


        FullPathNameTmp = PathName & "\" & NameTmp
        Chektmp = Dir(FullPathNameTmp)
        ' Dir returns only the file name, so it is compared with the bare name; no match, for
        ' example with 50000 after an empty search, means there is nothing to process.
        If Chektmp <> NameTmp Then
            PlansInFlow = 0
        Else
            PlansInFlow = -1
            Call MainWork(FullPathNameTmp)
        End If
    End Sub

''' <summary>
''' Decides whether grid cell (x, y) is marked by testing a 1.7 mm square around its centre. If it
''' is, it sets XYmarks and paints a frame between that square and a 2.7 mm square.
''' </summary>
Public Sub CheckAndSine(ByVal x%, ByVal y%)
Dim Char2chek As Char
Dim NoMarks%
Dim BHard%
Dim RGB%
Dim G%
Dim R%

InSquareInMilimeter = 1.7
' The float-to-integer assignment rounds: at 11.8 px/mm, 1.7 mm gives 20 pixels, the half-size is
' 10, and the square spans 21 pixels.
InHorizSquareInPixels = HorizPixelsPerMlimeter * InSquareInMilimeter
InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter
InXUpLeftInPixels = XYcordinat(x, 0) - (InHorizSquareInPixels \ 2)
InYUpLeftInPixels = XYcordinat(y, 1) - (InVerticalSquareInPixels \ 2)

InXRightDownInPixels = XYcordinat(x, 0) + (InHorizSquareInPixels \ 2)
InYRightDownInPixels = XYcordinat(y, 1) + (InVerticalSquareInPixels \ 2)

' Each pixel is three bytes in blue, green, red order, read one byte at a time.
For YC = InYUpLeftInPixels To InYRightDownInPixels
        For XC = InXUpLeftInPixels To InXRightDownInPixels
            For RGB = 1 To 3
                FileGet(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                If RGB = 1 Then BHard = Asc(Char2chek)
                If RGB = 2 Then G = Asc(Char2chek)
                If RGB = 3 Then R = Asc(Char2chek)
            Next RGB
            ' A pixel counts as a mark if red is below 120, or it is greyish (all channels below
            ' 200 with red no more than 30 above green or blue), or blue exceeds both green and
            ' red by over 30.
            If R < 120 Then
                NoMarks = NoMarks + 1
            ElseIf BHard < 200 And G < 200 And R < 200 And R - G < 30 And R - BHard < 30 Then
                NoMarks = NoMarks + 1
            ElseIf BHard > G + 30 And BHard > R + 30 Then
                NoMarks = NoMarks + 1
            End If
            ' Four counted pixels are enough. Forcing XC and YC to their limits ends both loops
            ' early.
            If NoMarks > 3 Then
                XC = InXRightDownInPixels
                YC = InYRightDownInPixels
            End If
        Next XC
    Next YC

' With fewer than four, the method returns and the image and XYmarks are left unchanged.
If NoMarks < 4 Then Exit Sub Else XYmarks(x, y) = -1

OutSquareInMilimeter = 2.7
OutHorizSquareInPixels = HorizPixelsPerMlimeter * OutSquareInMilimeter
OutVerticalSquareInPixels = VerticalPixelsPerMlimeter * OutSquareInMilimeter
OutXUpLeftInPixels = XYcordinat(x, 0) - (OutHorizSquareInPixels \ 2)
OutYUpLeftInPixels = XYcordinat(y, 1) - (OutVerticalSquareInPixels \ 2)

OutXRightDownInPixels = XYcordinat(x, 0) + (OutHorizSquareInPixels \ 2)
OutYRightDownInPixels = XYcordinat(y, 1) + (OutVerticalSquareInPixels \ 2)

For YC = OutYUpLeftInPixels To OutYRightDownInPixels
        For XC = OutXUpLeftInPixels To OutXRightDownInPixels
            ' Pixels inside the inner square are skipped, so only the band between the two squares
            ' is drawn.
            If YC >= InYUpLeftInPixels And YC <= InYRightDownInPixels And XC >= InXUpLeftInPixels And XC <= InXRightDownInPixels Then
            Else
                For RGB = 1 To 3
                    ' In blue, green, red order this writes Chr256(0), Chr256(255), Chr256(0), so
                    ' only the green byte is set high.
                    If RGB = 1 Then Char2chek = Chr256(0)
                    If RGB = 2 Then Char2chek = Chr256(255)
                    If RGB = 3 Then Char2chek = Chr256(0)
                    If RGB = 1 Then FilePut(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                    If RGB = 2 Then FilePut(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                    If RGB = 3 Then FilePut(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                Next RGB
            End If
        Next XC
    Next YC

End Sub

''' <summary>
''' Same test and frame as CheckAndSine, but it takes both centre coordinates for the cell from
''' W360XYcordinat(x, y, ...), indexed by both x and y.
''' </summary>
Public Sub CheckAndSine360(ByVal x%, ByVal y%)
Dim Char2chek As Char
Dim NoMarks%
Dim BHard%
Dim RGB%
Dim G%
Dim R%

InSquareInMilimeter = 1.7
InHorizSquareInPixels = HorizPixelsPerMlimeter * InSquareInMilimeter
InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter
InXUpLeftInPixels = W360XYcordinat(x, y, 0) - (InHorizSquareInPixels \ 2)
InYUpLeftInPixels = W360XYcordinat(x, y, 1) - (InVerticalSquareInPixels \ 2)

InXRightDownInPixels = W360XYcordinat(x, y, 0) + (InHorizSquareInPixels \ 2)
InYRightDownInPixels = W360XYcordinat(x, y, 1) + (InVerticalSquareInPixels \ 2)

For YC = InYUpLeftInPixels To InYRightDownInPixels
        For XC = InXUpLeftInPixels To InXRightDownInPixels
            For RGB = 1 To 3
                FileGet(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                If RGB = 1 Then BHard = Asc(Char2chek)
                If RGB = 2 Then G = Asc(Char2chek)
                If RGB = 3 Then R = Asc(Char2chek)
            Next RGB
            If R < 120 Then
                NoMarks = NoMarks + 1
            ElseIf BHard < 200 And G < 200 And R < 200 And R - G < 30 And R - BHard < 30 Then
                NoMarks = NoMarks + 1
            ElseIf BHard > G + 30 And BHard > R + 30 Then
                NoMarks = NoMarks + 1
            End If
            If NoMarks > 3 Then
                XC = InXRightDownInPixels
                YC = InYRightDownInPixels
            End If
        Next XC
    Next YC

If NoMarks < 4 Then Exit Sub Else XYmarks(x, y) = -1

OutSquareInMilimeter = 2.7
OutHorizSquareInPixels = HorizPixelsPerMlimeter * OutSquareInMilimeter
OutVerticalSquareInPixels = VerticalPixelsPerMlimeter * OutSquareInMilimeter
OutXUpLeftInPixels = W360XYcordinat(x, y, 0) - (OutHorizSquareInPixels \ 2)
OutYUpLeftInPixels = W360XYcordinat(x, y, 1) - (OutVerticalSquareInPixels \ 2)

OutXRightDownInPixels = W360XYcordinat(x, y, 0) + (OutHorizSquareInPixels \ 2)
OutYRightDownInPixels = W360XYcordinat(x, y, 1) + (OutVerticalSquareInPixels \ 2)

For YC = OutYUpLeftInPixels To OutYRightDownInPixels
        For XC = OutXUpLeftInPixels To OutXRightDownInPixels
            If YC >= InYUpLeftInPixels And YC <= InYRightDownInPixels And XC >= InXUpLeftInPixels And XC <= InXRightDownInPixels Then
            Else
                For RGB = 1 To 3
                    If RGB = 1 Then Char2chek = Chr256(0)
                    If RGB = 2 Then Char2chek = Chr256(255)
                    If RGB = 3 Then Char2chek = Chr256(0)
                    If RGB = 1 Then FilePut(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                    If RGB = 2 Then FilePut(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                    If RGB = 3 Then FilePut(FreeFl, Char2chek, FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB), True)
                Next RGB
            End If
        Next XC
    Next YC
End Sub

Public Sub CheckAndSine360tmp(ByVal x%, ByVal y%)
End Sub

    ''' <summary>
    ''' Draws a frame, without any test, around each column of row VerticalC whose character in the
    ''' BarCode field is "1". It reads the field, not the BarBode parameter.
    ''' </summary>
    Public Sub SineLotoBlake(ByVal BarBode$)
        Dim Char2chek As Char
        Dim OffsetOfSquare%
        Dim HorizontalC%
        Dim VerticalC%
        Dim RGB%
        InSquareInMilimeter = 1.7
        InHorizSquareInPixels = HorizPixelsPerMlimeter * InSquareInMilimeter
        InVerticalSquareInPixels = VerticalPixelsPerMlimeter * InSquareInMilimeter


        OutSquareInMilimeter = 2.7
        OutHorizSquareInPixels = HorizPixelsPerMlimeter * OutSquareInMilimeter
        OutVerticalSquareInPixels = VerticalPixelsPerMlimeter * OutSquareInMilimeter


        ' Only the first 14 characters of BarCode are examined; a shorter string gives "" for the
        ' missing positions, so those columns are not drawn.
        For HorizontalC = 0 To 13
            If Mid(BarCode, HorizontalC + 1, 1) = "1" Then
                InXUpLeftInPixels = XYcordinat(HorizontalC, 0) - (InHorizSquareInPixels \ 2)
                ' VerticalC is never assigned here, so every frame uses the row at XYcordinat(0,
                ' 1).
                InYUpLeftInPixels = XYcordinat(VerticalC, 1) - (InVerticalSquareInPixels \ 2)
                InXRightDownInPixels = XYcordinat(HorizontalC, 0) + (InHorizSquareInPixels \ 2)
                InYRightDownInPixels = XYcordinat(VerticalC, 1) + (InVerticalSquareInPixels \ 2)

                OutXUpLeftInPixels = XYcordinat(HorizontalC, 0) - (OutHorizSquareInPixels \ 2)
                OutYUpLeftInPixels = XYcordinat(VerticalC, 1) - (OutVerticalSquareInPixels \ 2)
                OutXRightDownInPixels = XYcordinat(HorizontalC, 0) + (OutHorizSquareInPixels \ 2)
                OutYRightDownInPixels = XYcordinat(VerticalC, 1) + (OutVerticalSquareInPixels \ 2)

                For YC = OutYUpLeftInPixels To OutYRightDownInPixels
                    For XC = OutXUpLeftInPixels To OutXRightDownInPixels
                        If YC >= InYUpLeftInPixels And YC <= InYRightDownInPixels And XC >= InXUpLeftInPixels And XC <= InXRightDownInPixels Then
                        Else
                            For RGB = 1 To 3
                                OffsetOfSquare = FileSize - (YC * WidthBytes) + (((XC - 1) * 3) + RGB)
                                ' The blue byte gets Chr256(0) and the green and red bytes get
                                ' Chr256(255), a different colour from the CheckAndSine frames.
                                If RGB = 1 Then Char2chek = Chr256(0)
                                If RGB = 2 Then Char2chek = Chr256(255)
                                If RGB = 3 Then Char2chek = Chr256(255)
                                If RGB = 1 Then FilePut(FreeFl, Char2chek, OffsetOfSquare, True)
                                If RGB = 2 Then FilePut(FreeFl, Char2chek, OffsetOfSquare, True)
                                If RGB = 3 Then FilePut(FreeFl, Char2chek, OffsetOfSquare, True)

                            Next RGB
                        End If
                    Next XC
                Next YC


            End If
        Next HorizontalC
    End Sub

    ''' <summary>
    ''' End stops the whole application at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Public Sub Tmr1_Tick(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Tmr1.Tick
        ' The timer is stopped while a file may be processed so ticks cannot overlap, and it is
        ' restarted at the end.
        Tmr1.Stop()
        NewFile = Dir("c:\turbo\NewTmp")
        ' Work runs when the trigger file exists or when the last LookForFiles call found a file,
        ' so a batch is drained one file per tick.
        If NewFile = "NewTmp" Or PlansInFlow Then
            Try
                ' Any failure to delete, such as the trigger file being absent when only
                ' PlansInFlow is set, is ignored.
                Kill("c:\turbo\NewTmp")
            Catch EX As Exception

            End Try
            Call LookForFiles()
        End If

        ' Later polls happen every second.
        Tmr1.Interval = 1000
        Tmr1.Start()

    End Sub
    ''' <summary>
    ''' Mirror of Xcordinat that walks leftwards from column HorizPixel toward the row start and
    ''' looks only for a red drop of more than 60.
    ''' </summary>
    Private Sub XcordinatBlake(ByVal FreeFl%, ByVal Offset%, ByRef XYcordinat%(,), ByVal VerPixel%, ByVal HorizPixel%, ByVal FirstX%, ByVal WidthBytes%, ByVal HorizPixelsPerMlimeter!, ByVal WidthPixels%, ByVal FileSize%)
        Dim CharOfBmpFile As Char
        Dim XCords(WidthPixels, 2) As Int16
        Dim OffsetOfLine% = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1

        Dim CheckOffset%, XCordCounter%, XFoundedCordinat%
        ' The stop position is the row's first pixel, column 1.
        Dim CheckOffsetBackWard% = OffsetOfLine - (HorizPixel - 1) * 3
        ' Starting at HorizPixel+1 and counting down makes the counter equal the real column
        ' number of each pixel read.
        XCordCounter = HorizPixel + 1
        For WorkingX = FirstX To LastX
            XFoundedCordinat = 0
            For CheckOffset = OffsetOfLine To CheckOffsetBackWard Step -3
                XCordCounter = XCordCounter - 1
                ' Scanning ends within 10 pixels of the left edge. After that, each later grid
                ' column gets 0 because its pass ends at once.
                If XCordCounter < 10 Then
                    CheckOffset = CheckOffsetBackWard
                Else
                    FileGet(FreeFl, CharOfBmpFile, CheckOffset, True)
                    XCords(XCordCounter, 0) = Asc(CharOfBmpFile)
                    FileGet(FreeFl, CharOfBmpFile, CheckOffset + 1, True)
                    XCords(XCordCounter, 1) = Asc(CharOfBmpFile)
                    FileGet(FreeFl, CharOfBmpFile, CheckOffset + 2, True)
                    XCords(XCordCounter, 2) = Asc(CharOfBmpFile)
                    ' Edge tests begin only after 10 pixels have been read; the pixel 4 to the
                    ' right was read earlier, so a drop such as red 200 to 130 marks the edge.
                    If XCordCounter < HorizPixel - 10 Then
                        If XCords(XCordCounter + 4, 2) - XCords(XCordCounter, 2) > 60 Then
                            XFoundedCordinat = XCordCounter
                            ' Jumps 2 mm further left before the next search.
                            OffsetOfLine = CheckOffset - CInt(HorizPixelsPerMlimeter * 2) * 3
                            XCordCounter = XCordCounter - CInt(HorizPixelsPerMlimeter * 2) + 1
                            CheckOffset = CheckOffsetBackWard
                        End If
                    End If
                End If
            Next CheckOffset
            If XCordCounter <= WidthPixels Then XYcordinat(WorkingX, 0) = XFoundedCordinat Else WorkingX = LastX

        Next WorkingX
    End Sub


    ''' <summary>
    ''' Mirror of Ycordinat that looks only for a red drop of more than 60 between a row and the row
    ''' 4 earlier in the walk.
    ''' </summary>
    Private Sub YcordinatBlake(ByVal FreeFl%, ByVal Offset%, ByRef XYcordinat%(,), ByVal VerPixel%, ByVal HorizPixel%, ByVal FirstY%, ByVal WidthBytes%, ByVal VerticalPixelsPerMlimeter!, ByVal HightPixels%, ByVal FileSize%)
        Dim CharOfBmpFile As Char
        Dim YCords(HightPixels, 2) As Int16
        Dim OffsetOfLine% = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
        ' Starting at VerPixel-1 makes the counter equal the real row number once the first row is
        ' read.
        Dim YCordCounter = VerPixel - 1
        Dim CheckOffset%, YFoundedCordinat%
        For WorkingY = FirstY To LastY
            YFoundedCordinat = 0
            For CheckOffset = OffsetOfLine To Offset Step -WidthBytes
                YCordCounter = YCordCounter + 1
                If YCordCounter > HightPixels Then
                    CheckOffset = Offset
                Else
                    FileGet(FreeFl, CharOfBmpFile, CheckOffset, True)
                    YCords(YCordCounter, 0) = Asc(CharOfBmpFile)
                    FileGet(FreeFl, CharOfBmpFile, CheckOffset + 1, True)
                    YCords(YCordCounter, 1) = Asc(CharOfBmpFile)
                    FileGet(FreeFl, CharOfBmpFile, CheckOffset + 2, True)
                    YCords(YCordCounter, 2) = Asc(CharOfBmpFile)
                    If YCordCounter > 10 Then
                        If YCords(YCordCounter - 4, 2) - YCords(YCordCounter, 2) > 60 Then
                            YFoundedCordinat = YCordCounter
                            OffsetOfLine = CheckOffset - (CInt(VerticalPixelsPerMlimeter * 2) * WidthBytes)
                            YCordCounter = YCordCounter + CInt(VerticalPixelsPerMlimeter * 2) - 1
                            CheckOffset = Offset
                        End If
                    End If
                End If
            Next CheckOffset
            ' After the counter passes HightPixels, the remaining grid rows are left unchanged.
            If YCordCounter <= HightPixels Then XYcordinat(WorkingY, 1) = YFoundedCordinat Else WorkingY = LastY

        Next WorkingY
    End Sub
End Class
