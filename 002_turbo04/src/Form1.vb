''' <summary>
''' Reads a 24-bit bitmap scan named on the command line and classifies the printed form it shows by
''' sampling pixel colours at positions given in millimetres. It then files the scan under the next
''' tmpN.bmp name and starts turbo06. Form1_Load checks a lookup bitmap and reads registry settings,
''' connects a WIA scanner if one is wanted, and waits until no turbo05 process remains. It then
''' measures the scan length and calls cordinat, which sets FormNo and BarCode. cordinat reads
''' header fields through CvI and calls Xcordinat, XcordinatBlake, Ycordinat and YcordinatBlake,
''' which use the class fields LastX and LastY as loop bounds and write into the caller's XYcordinat
''' array. Short scans of some forms change the stored scan length and lead to a rescan or a restart
''' of turbo05.
''' </summary>
Public Class Form1

    Dim tmp As String
    Dim procID As Integer
    ''' <summary>
    ''' Filled by Form1_Load from turbo04.bmp. Only indexes 0 to 255 are written, and each must hold
    ''' the character whose code equals its index.
    ''' </summary>
    Dim Chr256(0 To 256) As Char
    Dim FileName As String
    Dim Scaner As String
    ''' <summary>
    ''' Starts at 150 and is changed by cordinat only when the horizontal resolution falls in the
    ''' 150 or 200 dpi ranges. It scales the mark-spacing limits of the first classification stage.
    ''' </summary>
    Dim Dpi As Single = 150
    Dim proc As Process
    Dim processes() As Process
    Dim PathName As String
    ''' <summary>
    ''' FormNo is set by cordinat. Values 51 to 54 and 66 to 68 name layouts found by a specific
    ''' test. Otherwise it is a bit mask of the five marked slots, 0 to 31, or 0 when the grid
    ''' cannot be found.
    ''' </summary>
    Dim FirstScan, LastScan, FormNo As Integer
    ''' <summary>
    ''' LastX and LastY are the upper bounds of the outer loops in the four coordinate helpers, so
    ''' callers must set them before each call.
    ''' </summary>
    Dim FreeFl, LastX, LastY As Integer
    ''' <summary>
    ''' Counts every entry that FinedBmpFiles gets back from Dir, including names that fail its
    ''' format check.
    ''' </summary>
    Dim NoOffFiles As Integer
    ''' <summary>
    ''' Holds the digit string from whichever classification stage ran last. Form1_Load tests it
    ''' after cordinat returns.
    ''' </summary>
    Dim BarCode As String
    ''' <summary>
    ''' Tmr1 ends the process on its first tick. This leaves an error label on screen for the
    ''' interval set just before Start.
    ''' </summary>
    Private WithEvents Tmr1 As New Timer()
    Private WithEvents Tmr2 As New Timer()

    ''' <summary>
    ''' Stopping first keeps a second tick from firing, and End then terminates the whole
    ''' application.
    ''' </summary>
    Private Sub Tmr1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr1.Tick
        Tmr1.Stop()
        End
    End Sub
    ''' <summary>
    ''' Closes the registry-write warning after its interval, while the rest of the program keeps
    ''' running.
    ''' </summary>
    Private Sub Tmr2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tmr2.Tick
        Form2.Close()
    End Sub

    ''' <summary>
    ''' Runs the whole job during form load. It checks turbo04.bmp, reads the command line and
    ''' registry, may connect a scanner and may request a rescan. It then measures and classifies
    ''' the scan, renames it and starts turbo06.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i, j, LongScan, NewScan As Integer
        Dim HeightMm As Single
        Dim VerticalPixelsPerMlimeter As Single
        Dim CmdLine() As String
        Dim BmpFileName As String
        Dim HightPixels, VerticalPixelsPerMeter As Integer
        Dim XYcordinat(,), XYmarks(,) As Integer
        Dim Buf1, bu, Dat3 As String
        Dim RunFl
        Label1.Visible = False

        Dim ScanerFl As Boolean = False
        Dim FreeFl4 As Integer = FreeFile()
        Try
            ' Record length 1 makes each FileGet record number a byte position counted from 1.
            FileOpen(FreeFl4, "c:\turbo007\turbo04.bmp", OpenMode.Random, , , 1)
            Buf1 = " "
            ' Records 54 to 309 must hold the bytes 0 to 255 in order, so record 54 must be 0 and
            ' record 309 must be 255. The first mismatch closes the file, shows the label and
            ' leaves Tmr1 to end the process.
            For j = 54 To 309
                FileGet(FreeFl4, Buf1, j, True)
                Chr256(j - 54) = Buf1

                If (Asc(Buf1) <> (j - 54)) Then
                    FileClose(FreeFl4)
                    Label1.Text = "turbo04.bmp בעייה בקובץ"
                    Label1.Visible = True
                    Tmr1.Interval = 30000
                    Tmr1.Start()
                    Return

                End If
            Next
            FileClose(FreeFl4)
        Catch
            FileClose(FreeFl4)
            Label1.Text = "turbo04.bmp חסר"
            Label1.Visible = True
            Tmr1.Interval = 30000
            Tmr1.Start()
            Return
        End Try

        ' Element 0 is the program path. Joining with ", " and keeping everything after the first
        ' separator yields the remaining arguments.
        CmdLine = Environment.GetCommandLineArgs()
        FileName = ""
        Dim joined As String = String.Join(", ", CmdLine)

        If (joined.IndexOf(", ") > 0) Then
            ' IndexOf is 0-based, and the two separator characters follow it, so the text starts
            ' at 1-based position index + 3. For "a.exe, c:\x.bmp" the index is 5 and Mid starts
            ' at 8, giving "c:\x.bmp".
            FileName = Mid(joined, joined.IndexOf(", ") + 3)
        End If

        Dim strAutoChang As String
        ' A missing value comes back as Nothing, which VB string comparison treats as equal to "".
        ' A first run therefore stores -1. Otherwise Val takes the leading number of the stored
        ' text.
        strAutoChang = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "AutoChangingScan", Nothing)
        If (strAutoChang = "") Then
            LongScan = -1
            Try
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "AutoChangingScan", LongScan)
            Catch ex As Exception

                ' A failed registry write does not stop the run. Form2 shows the warning and Tmr2
                ' closes it after 30 seconds.
                Form2.Label1.Text = "turbo04 - הווינדוס מונע כתיבה לזיכרון - 1"
                Form2.Show()
                Application.DoEvents()
                Tmr2.Interval = 30000
                Tmr2.Start()

            End Try

        Else
            LongScan = Val(strAutoChang)

        End If
        Scaner = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "Scaner", Nothing)
        Dim Device As WIA.Device = Nothing
        ' Late-bound WIA device manager. DeviceInfos is indexed from 1 to Count.
        Dim objWia As Object = CreateObject("WIA.DeviceManager")
        Dim Name As String
        If (Scaner = "CanoScan LiDE 200") Or (Scaner = "CanoScan LiDE 210") Then
            For i = 1 To objWia.DeviceInfos.Count
                If objWia.DeviceInfos(i).Type = WIA.WiaDeviceType.ScannerDeviceType Then
                    Name = objWia.DeviceInfos(i).Properties("Name").Value
                    ' InStr returns a position above 0 when the device name contains the stored
                    ' scanner name. Setting i to Count ends the loop after the first match, and
                    ' ScanerFl records that a device was connected.
                    If InStr(Name, Scaner) Then
                        Device = objWia.DeviceInfos(i).connect
                        i = objWia.DeviceInfos.Count
                        ScanerFl = True
                    End If

                End If
            Next
        End If
        ' Only for the two scanner names tested here and with a file argument. Record length 2
        ' makes record 1 the first two bytes, which must be "BM" for a bitmap.
        If FileName <> "" And (Scaner = "CanoScan LiDE 200" Or Scaner = "CanoScan LiDE 210") Then

            bu = "  "
            FreeFl4 = FreeFile()

            Try
                FileOpen(FreeFl4, FileName, OpenMode.Random, , , 2)
            Catch ex As Exception
                ' If the file cannot be opened, it is deleted where possible, turbo05 is started
                ' with argument 1, and this process ends.
                bu = "Wrong"
                Try
                    Kill(FileName)
                Catch

                End Try
                tmp = "C:\turbo007\turbo05.exe 1"
                procID = Shell(tmp, 1)
                End
            End Try
            FileGet(FreeFl4, bu, 1, True)
            FileClose(FreeFl4)
            ' A valid bitmap skips deletion and the new scan.
            If bu = "BM" Then GoTo ScanProcess
        End If

' Reached by falling through, when there is no file, another scanner is set, or the file is not a
' bitmap. It is also reached by GoTo after a too-short scan. Any failure of the delete is ignored.
CancelFile:

        Try
            Kill(FileName)

        Catch ex As Exception

        End Try

        Call ScanWiaScaner()

ScanProcess:

        Dim PrNo As Integer
        ' Loops without delay until no process named turbo05 is found. Each pass asks only the
        ' last one listed to close its main window.
        Do

            PrNo = 0


            processes = Process.GetProcessesByName("turbo05")
            For Each proc In processes
                PrNo = -1


            Next

            If PrNo <> 0 Then


                Try
                    proc.CloseMainWindow()

                Catch
                End Try
            Else
                Exit Do

            End If
        Loop

        ' Without a file argument there is nothing to classify.
        If FileName = "" Then End


        FreeFl4 = FreeFile()
        FileOpen(FreeFl4, FileName, OpenMode.Random, , , 1)

        ' Header bytes 23–26 hold the height in pixels and 43–46 the vertical pixels per metre.
        ' HeightMm is therefore the scan length in millimetres: 797 rows at 5906 px/m give 797 /
        ' 5.906 ≈ 135 mm.
        Buf1 = " "
        Dat3 = ""
        For j = 23 To 26
            FileGet(FreeFl4, Buf1, j, True)
            Dat3 = Dat3 + Buf1
        Next
        ' CvI reads the four bytes as a little-endian integer.
        HightPixels = CvI(Dat3)
        Buf1 = " "
        Dat3 = ""
        For j = 43 To 46
            FileGet(FreeFl4, Buf1, j, True)
            Dat3 = Dat3 + Buf1
        Next
        VerticalPixelsPerMeter = CvI(Dat3)
        VerticalPixelsPerMlimeter = VerticalPixelsPerMeter / 1000
        HeightMm = HightPixels / VerticalPixelsPerMlimeter
        FileClose(FreeFl4)
        ' XYmarks receives the mark flags and XYcordinat the coordinates: columns in
        ' XYcordinat(n, 0) and rows in XYcordinat(n, 1). Index 51 is needed because YcordinatBlake
        ' fills up to LastY = 51. XYcordinat is passed ByVal, but cordinat writes into the caller's
        ' array elements.
        ReDim XYmarks(50, 51)
        ' Row 0 of XYcordinat is also used as scratch by cordinat. The fresh ReDim gives XYmarks
        ' all zeros, which cordinat relies on for unmarked slots.
        ReDim XYcordinat(51, 1)
        Call cordinat(FileName, XYmarks, XYcordinat)
        ' A scan shorter than 135 mm of one of the listed forms sets the stored length to -1 and
        ' deletes the file. If no scanner device was connected, turbo05 is started with argument 2
        ' and the process ends. Otherwise control jumps back to CancelFile and scans again.
        If HeightMm < 135 Then


            If FormNo = 2 Or FormNo = 52 Or FormNo = 4 Or FormNo = 54 Or FormNo = 55 _
                Or BarCode = "10100011000001" Or BarCode = "10100101100001" _
                Or FormNo = 67 Then

                If ScanerFl = False And (Scaner = "CanoScan LiDE 200" Or Scaner = "CanoScan LiDE 210") Then
                    Kill(FileName)
                    NewScan = -1
                    Call ChangScaningLenth_200_210(NewScan)

                    tmp = "C:\turbo007\turbo05.exe 2"
                    procID = Shell(tmp, 1)

                    End
                Else
                    Kill(FileName)
                    NewScan = -1
                    Call ChangScaningLenth_200_210(NewScan)
                    GoTo CancelFile
                End If
            End If
        ElseIf FormNo = 1 Or FormNo = 51 Or FormNo = 3 Or FormNo = 53 Or FormNo = 66 _
          And BarCode <> "10100011000001" And BarCode <> "10100101100001" Then
            If LongScan <> 0 Then
                NewScan = 0
                Call ChangScaningLenth_200_210(NewScan)

            End If

        End If


        RunFl = 0
        ' RunFl becomes 1 if any turbo06 process exists, and then no new one is started.
        processes = Process.GetProcessesByName("turbo06")
        For Each proc In processes

            RunFl = 1

        Next
        PathName = ""
        ' Walks back to the last backslash and keeps the folder without it. Setting j to 1 ends
        ' the loop. For "c:\scans\a.bmp" PathName is "c:\scans", and a name without a backslash
        ' leaves it empty.
        For j = Len(FileName) To 1 Step -1
            If Mid(FileName, j, 1) = "\" Then
                PathName = Mid(FileName, 1, j - 1)
                j = 1
            End If
        Next

        ' Sets LastScan to the highest tmpN number found in PathName, or to 50000 when there are
        ' none.
        Call FinedBmpFiles()

        ' Str puts a space before non-negative numbers, and Mid from 2 drops it. LastScan 50000
        ' becomes 50001 and the name "\tmp50001.bmp". Negative values keep their minus sign, as in
        ' "\tmp-3.bmp".
        LastScan = LastScan + 1
        If LastScan >= 0 Then
            BmpFileName = "\tmp" + Mid(Str(LastScan), 2) + ".bmp"
        Else
            BmpFileName = "\tmp" + Str(LastScan) + ".bmp"
        End If

        Try
            ' A failed rename, for example when the target already exists, is ignored and the scan
            ' keeps its name.
            Rename(FileName, PathName & BmpFileName)
        Catch

        End Try

        ' Quotes the folder so that a path with spaces reaches turbo06 as one argument.
        tmp = "c:\turbo007\turbo06.exe """ & PathName & """"


        FreeFl4 = FreeFile()
        ' Opening for Output creates the file or empties an existing one. FileName is reused here
        ' and no longer names the scan.
        FileName = "c:\turbo\NewTmp"
        Try
            FileOpen(FreeFl4, FileName, OpenMode.Output)
            FileClose(FreeFl4)

        Catch

        End Try

        ' turbo06 is launched only when none was running and its executable exists. Every branch
        ' then ends the process, directly or through Tmr1.
        If RunFl = 0 Then
            Dim exists As Boolean
            exists = System.IO.File.Exists("c:\turbo007\turbo06.exe")
            If exists = True Then
                Try
                    procID = Shell(tmp, 1)
                Catch ex6 As Exception
                    ' Shows Label1 with whatever text it already holds, then ends the process
                    ' after 30 seconds.
                    Label1.Visible = True

                    Tmr1.Interval = 30000
                    Tmr1.Start()
                    Exit Sub
                End Try
            Else
                Label1.Text = "c:\turbo007\turbo06.exe חסר "
                Label1.Visible = True

                Tmr1.Interval = 30000
                Tmr1.Start()
                Exit Sub


            End If
            End
        Else

            End
        End If

        End
    End Sub

    ''' <summary>
    ''' Lists PathName\tmp*.bmp and sets LastScan to the highest and FirstScan to the lowest number
    ''' between "tmp" and the first dot. FirstScan starts at 100000 so that any smaller number
    ''' replaces it. With no matching entry both become 50000. If every entry fails the format
    ''' check, they stay at 0 and 100000.
    ''' </summary>
    Public Sub FinedBmpFiles()
        Dim NameFinded As String
        Dim FirstDotI As Integer
        LastScan = 0
        FirstScan = 100000
        NoOffFiles = 0
        ' DoEvents here and in the loop lets the form process messages while the directory is
        ' read.
        Application.DoEvents()

        NameFinded = Dir$(PathName & "\tmp*.bmp", vbNormal)
        If NameFinded = "" Then
            FirstScan = 50000
            LastScan = 50000
            Exit Sub
        End If
        NoOffFiles = NoOffFiles + 1
        FirstDotI = InStr(NameFinded, ".")
        ' Rejects names without the tmp prefix, with the first dot before position 5 such as
        ' "tmp.bmp", or with "bmp" not right after that dot.
        If (Mid(NameFinded, 1, 3) <> "tmp") Or ((FirstDotI) < 5) Or (Mid(NameFinded, FirstDotI + 1, 3) <> "bmp") Then

            GoTo FileLoop
        End If

        ' For "tmp12.bmp" the first dot is at 6, so Mid from 4 for 2 characters gives "12".
        ' Non-numeric text gives Val 0.
        If Val(Mid(NameFinded, 4, FirstDotI - 4)) > LastScan Then
            LastScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
        End If
        If Val(Mid(NameFinded, 4, FirstDotI - 4)) < FirstScan Then
            FirstScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
        End If


FileLoop:
        Application.DoEvents()
        ' Dir without arguments continues the search started by the Dir$ call above.
        NameFinded = Dir$()
        While NameFinded <> ""

            NoOffFiles = NoOffFiles + 1
            FirstDotI = InStr(NameFinded, ".")
            If (Mid(NameFinded, 1, 3) <> "tmp") Or ((FirstDotI) < 5) Or (Mid(NameFinded, FirstDotI + 1, 3) <> "bmp") Then

                GoTo FileLoop2
            End If

            If Val(Mid(NameFinded, 4, FirstDotI - 4)) > LastScan Then
                LastScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
            End If
            If Val(Mid(NameFinded, 4, FirstDotI - 4)) < FirstScan Then
                FirstScan = Val(Mid(NameFinded, 4, FirstDotI - 4))
            End If
FileLoop2:
            Application.DoEvents()
            NameFinded = Dir()
        End While

    End Sub
    ''' <summary>
    ''' Builds a little-endian 32-bit value from four characters. Bytes 29, 3, 0, 0 give 29 + 3 ×
    ''' 256 = 797. A fourth byte of 128 or more makes the last product exceed the Integer range and
    ''' raises an overflow.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim n1, n2, n3, n4 As Integer
        n1 = Asc(Mid(dat4, 1, 1))
        n2 = Asc(Mid(dat4, 2, 1))
        n3 = Asc(Mid(dat4, 3, 1))
        n4 = Asc(Mid(dat4, 4, 1))
        CvI = n1 + n2 * 256 + n3 * 65536 + n4 * 16777216
    End Function
    ''' <summary>
    ''' Little-endian 16-bit value: bytes 24 and 0 give 24.
    ''' </summary>
    Private Function CvI2(ByRef dat2 As String) As Integer
        Dim n1, n2 As Integer
        n1 = Asc(Mid(dat2, 1, 1))
        n2 = Asc(Mid(dat2, 2, 1))
        CvI2 = n1 + n2 * 256
    End Function
    ''' <summary>
    ''' Runs a series of detection stages in a fixed order. Each stage that matches sets FormNo,
    ''' closes the file and returns, so earlier stages take priority. XYcordinat is also read and
    ''' written by the helpers and persists between stages. When nothing specific matches, the last
    ''' stage finds the mark grid and sets FormNo to the mask of marked slots.
    ''' </summary>
    Private Sub cordinat(ByRef FileName As String, ByRef XYmarks(,) As Integer, ByVal XYcordinat(,) As Integer)

        Dim FileSize, Offset, WidthPixels, HightPixels, HorizPixelsPerMeter, VerticalPixelsPerMeter, WidthBytes As Integer
        Dim VerPixel, VerPixel1, VerPixel2, HorizPixel, HorizPixel1, OffsetOfLine, CheckOffsetBackWard, Colum, ReplacerT, N As Integer
        Dim NoMark1, NoMark2, NoMark3, NoMark4, NoMark5, NoMark6, FirstK As Integer
        Dim BarX, BarY, FirstX, FirstY, NoMarks, NoLevel, W, Ht, X0, Y0 As Integer
        Dim Dat4, Dat5, Dat6 As Integer
        Dim i, J, k, s, c, u, y As Integer
        Dim HorizPixelsPerMlimeter, VerticalPixelsPerMlimeter, DoubleVal, DoubleVal1, C1, FirstBlake, SecoundBlake, EndSerial, HeightMm As Single
        Dim Buf As String
        Dim V As Char
        Dim mtx(,) As Short
        Dim Bar() As Integer

        ' Header fields by 1-based record: 3–6 file size, 11–14 pixel data offset, 19–22 width and
        ' 23–26 height. Records 39–42 and 43–46 hold the horizontal and vertical pixels per metre.
        Dim FreeFl1 As Integer = FreeFile()
        ' Record length 1, so record numbers are byte positions from 1, as in the pixel formulas
        ' below.
        FileOpen(FreeFl1, FileName, OpenMode.Random, , , 1)
        Buf = ""
        For i = 3 To 6

            FileGet(FreeFl1, V, i, True)
            Buf = Buf & V
        Next
        FileSize = CvI(Buf)
        Buf = ""
        For i = 11 To 14
            FileGet(FreeFl1, V, i, True)
            Buf = Buf & V
        Next
        Offset = CvI(Buf)

        Buf = ""
        For i = 19 To 22
            FileGet(FreeFl1, V, i, True)
            Buf = Buf & V
        Next
        WidthPixels = CvI(Buf)
        Buf = ""
        For i = 23 To 26
            FileGet(FreeFl1, V, i, True)
            Buf = Buf & V
        Next
        HightPixels = CvI(Buf)
        Buf = ""
        For i = 39 To 42
            FileGet(FreeFl1, V, i, True)
            Buf = Buf & V
        Next
        HorizPixelsPerMeter = CvI(Buf)
        ' 150 dpi is about 5906 pixels per metre and 200 dpi about 7874. Other resolutions leave
        ' Dpi unchanged.
        If HorizPixelsPerMeter > 5800 And HorizPixelsPerMeter < 6000 Then
            Dpi = 150
        ElseIf HorizPixelsPerMeter > 7700 And HorizPixelsPerMeter < 7970 Then
            Dpi = 200
        End If
        Buf = ""
        For i = 43 To 46
            FileGet(FreeFl1, V, i, True)
            Buf = Buf & V
        Next
        VerticalPixelsPerMeter = CvI(Buf)

        ' WidthBytes is the bytes per row including padding: pixel bytes divided by height. A
        ' 1240-pixel-wide 24-bit image gives 3720. HorizPixelsPerMlimeter and
        ' VerticalPixelsPerMlimeter are pixels per millimetre, so 5906 px/m gives 5.906.
        WidthBytes = (FileSize - Offset) / HightPixels
        HorizPixelsPerMlimeter = HorizPixelsPerMeter / 1000
        VerticalPixelsPerMlimeter = VerticalPixelsPerMeter / 1000
        ' Scratch pixel store. Most stages use row 0 only, while the vertical mark search indexes
        ' it by row number.
        ReDim mtx(WidthPixels, 2)

        ' The first stage tries rows 11, 14, 17, 20, 23 and 26 mm from the top in turn.
        DoubleVal = 11

        Do
            ' The Single product is rounded when stored in an Integer, so 5.906 × 11 = 64.97 gives
            ' row 65.
            VerPixel = VerticalPixelsPerMlimeter * DoubleVal
            HorizPixel = WidthPixels - 1
            ' Scans from the rightmost column leftwards down to 163 mm, which is 963 pixels at
            ' 5.906 px/mm.
            HorizPixel1 = HorizPixelsPerMlimeter * 163

            ' This addresses a pixel as a 1-based record in a bottom-up 24-bit bitmap. Rows count
            ' from the top starting at 1, columns from the left starting at 1, and each pixel is 3
            ' bytes in blue, green, red order. Row 1, column 1 gives FileSize - WidthBytes + 1,
            ' the first byte of the last row stored in the file. This relies on the pixel data
            ' running to the end of the file.
            OffsetOfLine = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
            CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (HorizPixel1 - 1) * 3 + 1
            Colum = HorizPixel
            N = 37
            ReplacerT = 0
            ' Step -3 moves one pixel left. The first dark pixel of a mark stores its column in
            ' XYcordinat(N, 0), from N = 37 down to 31. Another mark is taken only after a pixel
            ' with all channels above 180, and pixels between 170 and 180 change nothing. The
            ' extra c - 6 and Colum - 2 skip three pixels in step.
            For c = OffsetOfLine To CheckOffsetBackWard Step -3
                FileGet(FreeFl1, V, c, True)
                mtx(0, 0) = Asc(V)
                FileGet(FreeFl1, V, c + 1, True)
                mtx(0, 1) = Asc(V)
                FileGet(FreeFl1, V, c + 2, True)
                mtx(0, 2) = Asc(V)
                If mtx(0, 0) < 170 And mtx(0, 1) < 170 And mtx(0, 2) < 170 Then
                    If ReplacerT = 0 Then 'Krisat alef b-rishona
                        XYcordinat(N, 0) = Colum
                        Colum = Colum - 2     'Move 2 Pixels on from One Mark to The Next One
                        c = c - 6
                        If N = 31 Then Exit For
                        N = N - 1
                        ReplacerT = ReplacerT + 1
                    End If
                ElseIf mtx(0, 0) > 180 And mtx(0, 1) > 180 And mtx(0, 2) > 180 Then
                    If ReplacerT > 0 Then      'Krisat acharona b-Siom Bechol Soref
                        ReplacerT = 0
                    End If
                End If
                Colum = Colum - 1
            Next
            BarCode = ""
            ' The six gaps between the seven recorded columns become digits. At 150 dpi a gap of 5
            ' to 9 pixels gives "1" and 11 to 17 gives "2". At 200 dpi the limits become 5, 13 and
            ' 24. A gap on a limit adds no digit. Columns not found in this row keep values from
            ' earlier rows.
            For N = 32 To 37
                If XYcordinat(N, 0) - XYcordinat(N - 1, 0) > (Dpi * 4 \ 150) And XYcordinat(N, 0) - XYcordinat(N - 1, 0) < (Dpi * 10 \ 150) Then
                    BarCode = BarCode & "1"
                ElseIf XYcordinat(N, 0) - XYcordinat(N - 1, 0) > (Dpi * 10 \ 150) And XYcordinat(N, 0) - XYcordinat(N - 1, 0) < (Dpi * 18 \ 150) Then
                    BarCode = BarCode & "2"

                End If
            Next

            ' Any of these eight spacing codes identifies FormNo 51.
            If BarCode = "212112" Or BarCode = "121212" Or BarCode = "222111" Or BarCode = "122211" _
                Or BarCode = "212121" Or BarCode = "221211" Or BarCode = "212211" Or BarCode = "122121" Then

                FormNo = 51
                FileClose(FreeFl1)
                Exit Sub
            End If
            If DoubleVal = 11 Then
                DoubleVal = 14
            ElseIf DoubleVal = 14 Then
                DoubleVal = 17
            ElseIf DoubleVal = 17 Then
                DoubleVal = 20
            ElseIf DoubleVal = 20 Then
                DoubleVal = 23
            ElseIf DoubleVal = 23 Then
                DoubleVal = 26
            Else
                Exit Do
            End If

        Loop

        ' Looks for a dark block 1.4–2.6 mm wide in rows 6, 3, 9, 12 and 15 mm from the top,
        ' scanning from 30 mm leftwards. NoMark2 and NoMark1 are byte offsets within the row, so
        ' the width is bytes / 3 / HorizPixelsPerMlimeter: 36 bytes at 5.906 give about 2.03 mm.
        DoubleVal = 6
        Do
            VerPixel = VerticalPixelsPerMlimeter * DoubleVal 'Midat ygia bmm shel ANetby
            HorizPixel = HorizPixelsPerMlimeter * 30 'Midat ygia haanetb hachyzI bmm
            HorizPixel1 = HorizPixelsPerMlimeter * 0.4
            OffsetOfLine = FileSize - VerPixel * WidthBytes + (HorizPixel) * 3 + 1
            CheckOffsetBackWard = FileSize - VerPixel * WidthBytes + (HorizPixel1) * 3 + 1
            ReplacerT = 0
            For c = OffsetOfLine To CheckOffsetBackWard Step -3
                FileGet(FreeFl1, V, c, True)
                mtx(0, 0) = Asc(V)
                FileGet(FreeFl1, V, c + 1, True)
                mtx(0, 1) = Asc(V)
                FileGet(FreeFl1, V, c + 2, True)
                mtx(0, 2) = Asc(V)
                If mtx(0, 0) < 140 And mtx(0, 1) < 140 And mtx(0, 2) < 140 Then
                    If ReplacerT = 0 Then       'Krisat alef b-rishona
                        NoMark2 = c - (FileSize - VerPixel * WidthBytes)
                    End If
                    ReplacerT = ReplacerT + 1
                ElseIf mtx(0, 0) > 180 And mtx(0, 1) > 180 And mtx(0, 2) > 180 Then
                    If ReplacerT > 0 Then      'Krisat acharona b-Siom Bechol Soref
                        NoMark1 = c - (FileSize - VerPixel * WidthBytes)
                        ReplacerT = 0
                        FirstBlake = (NoMark2 - NoMark1) / 3 / HorizPixelsPerMlimeter
                        If FirstBlake > 1.4 And FirstBlake < 2.6 Then
                            Exit For
                        End If
                    End If
                End If
            Next
            ' Recomputed because the For can end without a qualifying block. NoMark1 and NoMark2
            ' are not reset between rows, so they then hold the last block seen.
            FirstBlake = (NoMark2 - NoMark1) / 3 / HorizPixelsPerMlimeter
            If FirstBlake < 1.4 Or FirstBlake > 2.6 Then
                If DoubleVal = 6 Then
                    DoubleVal = 3
                ElseIf DoubleVal = 3 Then
                    DoubleVal = 9
                ElseIf DoubleVal = 9 Then
                    DoubleVal = 12
                ElseIf DoubleVal = 12 Then
                    DoubleVal = 15
                Else
                    Exit Do
                End If

            Else
                GoTo ToAdd1
            End If
        Loop
        GoTo ToAdd
ToAdd1:
        ' Byte offsets become 1-based columns through (offset + 2) / 3 and are averaged to the
        ' block centre. Offsets 100 and 136 give 34 and 46, so FirstK is 40.
        FirstK = ((NoMark1 + 2) / 3 + (NoMark2 + 2) / 3) / 2
        ' Scans upwards at the block centre from DoubleVal + 5 mm to 1 mm from the top.
        VerPixel1 = VerticalPixelsPerMlimeter * (DoubleVal + 5)
        VerPixel2 = VerticalPixelsPerMlimeter * 1
        OffsetOfLine = FileSize - VerPixel1 * WidthBytes + (FirstK - 1) * 3 + 1
        CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + (FirstK - 1) * 3 + 1
        ReplacerT = 0
        ' Stepping by +WidthBytes moves one row up, from DoubleVal + 5 mm down to row 1 at the
        ' top. The block's height must be 3.4–4.7 mm.
        For c = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
            FileGet(FreeFl1, V, c, True)
            mtx(0, 0) = Asc(V)
            FileGet(FreeFl1, V, c + 1, True)
            mtx(0, 1) = Asc(V)
            FileGet(FreeFl1, V, c + 2, True)
            mtx(0, 2) = Asc(V)
            If mtx(0, 0) < 140 And mtx(0, 1) < 140 And mtx(0, 2) < 140 Then
                If ReplacerT = 0 Then       'Krisat alef b-rishona

                    ' (FileSize - c) \ WidthBytes + 1 is the row number counted from the top.
                    NoMark3 = (FileSize - c) \ WidthBytes + 1

                End If
                ReplacerT = ReplacerT + 1
            ElseIf mtx(0, 0) > 180 And mtx(0, 1) > 180 And mtx(0, 2) > 180 Then
                If ReplacerT > 0 Then      'Krisat acharona b-Siom Bechol Soref
                    ' This is the row of the light pixel minus 1. With NoMark3 = 90 and light
                    ' found at row 68, NoMark6 is 67 and the height is (90 - 66) / 5.906 ≈ 4.06
                    ' mm, which is accepted.
                    NoMark6 = (FileSize - c) \ WidthBytes
                    ReplacerT = 0
                    SecoundBlake = (NoMark3 - (NoMark6 - 1)) / VerticalPixelsPerMlimeter
                    If SecoundBlake > 3.4 And SecoundBlake < 4.7 Then
                        Exit For
                    End If
                End If
            End If
        Next
        SecoundBlake = (NoMark3 - (NoMark6 - 1)) / VerticalPixelsPerMlimeter

        If SecoundBlake < 3.4 Or SecoundBlake > 4.7 Then
            GoTo ToAdd
        End If

        ' The second check is 104 mm right of the block centre, from DoubleVal + 10 mm upwards. A
        ' dark run of 1.4 to 2.6 mm there makes the form 52.
        FirstK = ((NoMark1 + 2) / 3 + (NoMark2 + 2) / 3) / 2 + CInt(HorizPixelsPerMlimeter * 104)
        VerPixel1 = VerticalPixelsPerMlimeter * (DoubleVal + 10)
        VerPixel2 = VerticalPixelsPerMlimeter * 1
        OffsetOfLine = FileSize - VerPixel1 * WidthBytes + (FirstK - 1) * 3 + 1
        CheckOffsetBackWard = FileSize - VerPixel2 * WidthBytes + (FirstK - 1) * 3 + 1
        ReplacerT = 0
        For c = OffsetOfLine To CheckOffsetBackWard Step WidthBytes
            FileGet(FreeFl1, V, c, True)
            mtx(0, 0) = Asc(V)
            FileGet(FreeFl1, V, c + 1, True)
            mtx(0, 1) = Asc(V)
            FileGet(FreeFl1, V, c + 2, True)
            mtx(0, 2) = Asc(V)
            If mtx(0, 0) < 140 And mtx(0, 1) < 140 And mtx(0, 2) < 140 Then

                If ReplacerT = 0 Then       'Krisat alef b-rishona
                    NoMark5 = (FileSize - c) \ WidthBytes + 1
                End If
                ReplacerT = ReplacerT + 1
            ElseIf mtx(0, 0) > 180 And mtx(0, 1) > 180 And mtx(0, 2) > 180 Then
                If ReplacerT > 0 Then      'Krisat acharona b-Siom Bechol Soref
                    NoMark4 = (FileSize - c) \ WidthBytes
                    ReplacerT = 0
                    EndSerial = (NoMark5 - (NoMark4 - 1)) / VerticalPixelsPerMlimeter
                    If EndSerial > 1.4 And EndSerial < 2.6 Then
                        Exit For
                    End If
                End If
            End If

        Next
        EndSerial = (NoMark5 - (NoMark4 - 1)) / VerticalPixelsPerMlimeter
        If EndSerial < 1.4 Or EndSerial > 2.6 Then
            GoTo ToAdd
        End If

        FormNo = 52
        FileClose(FreeFl1)
        Exit Sub

' Reached whenever a block test fails.
ToAdd:
        HeightMm = HightPixels / VerticalPixelsPerMlimeter
        ' XcordinatBlake searches leftwards from 111 mm along rows 110 mm and 108 mm. The smaller
        ' column of the two is kept in XYcordinat(23, 0), so a 0 from a miss wins. Row 0 is only a
        ' temporary holder and is cleared afterwards.
        HorizPixel = HorizPixelsPerMlimeter * 111
        VerPixel = VerticalPixelsPerMlimeter * 110
        FirstX = 23
        LastX = 23
        XYcordinat(23, 0) = 0
        XcordinatBlake(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize, VerticalPixelsPerMlimeter)
        XYcordinat(0, 0) = XYcordinat(23, 0)
        VerPixel = VerticalPixelsPerMlimeter * 108
        FirstX = 23
        LastX = 23
        XYcordinat(23, 0) = 0
        XcordinatBlake(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize, VerticalPixelsPerMlimeter)
        If XYcordinat(23, 0) > XYcordinat(0, 0) Then XYcordinat(23, 0) = XYcordinat(0, 0)
        XYcordinat(0, 0) = 0
        ' 555 is a pixel column, not millimetres. The red-edge search then runs down from 30 mm at
        ' 2 mm right of that column for up to 52 edges. A 15th edge at index 14 makes the form 54.
        If XYcordinat(23, 0) > 555 Then
            XYcordinat(23, 0) = XYcordinat(23, 0) + CInt(HorizPixelsPerMlimeter * 2)
            HorizPixel = XYcordinat(23, 0)
            VerPixel = VerticalPixelsPerMlimeter * 30
            FirstY = 0
            LastY = 51
            XYcordinat(0, 1) = 0
            YcordinatBlake(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)
            If XYcordinat(14, 1) <> 0 Then
                FormNo = 54
                FileClose(FreeFl1)
                Exit Sub
            End If
        End If

        ' Xcordinat counts positions from its starting pixel, so the result here is relative to
        ' the 15 mm column. It equals an absolute column only when the search starts at column 1.
        HorizPixel = HorizPixelsPerMlimeter * 15
        VerPixel = VerticalPixelsPerMlimeter * 95
        FirstX = 0
        LastX = 0
        XYcordinat(0, 0) = 0
        XcordinatBlake(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize, VerticalPixelsPerMlimeter)
        If XYcordinat(0, 0) - CInt(HorizPixelsPerMlimeter * 2) > 1 Then
            HorizPixel = XYcordinat(0, 0) - CInt(HorizPixelsPerMlimeter * 2)
            VerPixel = 10
            ' VerPixel here is 10 pixels, not millimetres, and ReplacerT is the row number of the
            ' pixel being read: each pass starts it at the row of OffsetOfLine, and after an edge it
            ' jumps three rows together with OffsetOfLine.
            ReplacerT = 10
            FirstY = 0
            LastY = 6
            OffsetOfLine = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
            ' Limits each pass to 25 mm below its start row.
            CheckOffsetBackWard = OffsetOfLine - CInt(VerticalPixelsPerMlimeter * 25) * WidthBytes
            ' Seven passes look for rows where every channel is over 60 darker than two rows
            ' above, and store each row number in XYcordinat(J, 1). After a hit, the next pass
            ' starts three rows below it.
            For J = FirstY To LastY
                Colum = 0
                ReplacerT = ((FileSize - OffsetOfLine) \ WidthBytes) + 1
                For c = OffsetOfLine To CheckOffsetBackWard Step -WidthBytes
                    FileGet(FreeFl1, V, c, True)
                    mtx(ReplacerT, 0) = Asc(V)
                    FileGet(FreeFl1, V, c + 1, True)
                    mtx(ReplacerT, 1) = Asc(V)
                    FileGet(FreeFl1, V, c + 2, True)
                    mtx(ReplacerT, 2) = Asc(V)
                    If ReplacerT > 12 Then
                        If mtx(ReplacerT - 2, 0) - mtx(ReplacerT, 0) > 60 And mtx(ReplacerT - 2, 1) - mtx(ReplacerT, 1) > 60 _
                            And mtx(ReplacerT - 2, 2) - mtx(ReplacerT, 2) > 60 Then
                            XYcordinat(J, 1) = ReplacerT
                            OffsetOfLine = c - WidthBytes * 3
                            ReplacerT = ReplacerT + 2
                            c = CheckOffsetBackWard
                        End If
                    End If
                    ReplacerT = ReplacerT + 1
                Next
            Next
            BarCode = ""
            ' Gaps between successive edge rows, in pixels and not scaled by Dpi, become digits. A
            ' gap of 5 to 9 gives "1" and 11 to 17 gives "2". Codes 221111 and 212111 make the
            ' form 53.
            For J = 6 To 1 Step -1
                If XYcordinat(J, 1) - XYcordinat(J - 1, 1) > 4 And XYcordinat(J, 1) - XYcordinat(J - 1, 1) < 10 Then
                    BarCode = BarCode & "1"
                ElseIf XYcordinat(J, 1) - XYcordinat(J - 1, 1) > 10 And XYcordinat(J, 1) - XYcordinat(J - 1, 1) < 18 Then
                    BarCode = BarCode & "2"
                End If
            Next
            If BarCode = "221111" Or BarCode = "212111" Then
                FormNo = 53
                FileClose(FreeFl1)
                Exit Sub
            End If
        End If

        ' Searches columns 5 to 30 and rows 70 to 250 for the first pixel darker than 150 in all
        ' channels. Setting both loop variables to their last values stops both loops. BarY is 5
        ' rows below that pixel and stays 0 if none is found.
        ReplacerT = 0
        For HorizPixel = 5 To 30
            For VerPixel = 70 To 250
                c = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
                FileGet(FreeFl1, V, c, True)
                mtx(ReplacerT, 0) = Asc(V)
                FileGet(FreeFl1, V, c + 1, True)
                mtx(ReplacerT, 1) = Asc(V)
                FileGet(FreeFl1, V, c + 2, True)
                mtx(ReplacerT, 2) = Asc(V)
                If mtx(ReplacerT, 0) < 150 And mtx(ReplacerT, 1) < 150 And mtx(ReplacerT, 2) < 150 Then
                    BarX = HorizPixel
                    BarY = VerPixel + 5
                    VerPixel = 250
                    HorizPixel = 30
                End If
            Next
        Next
        If BarY <> 0 Then
            ' Walks right along BarY to column 50 and moves BarX to the first pixel with any
            ' channel above 150, the right edge of the dark start mark.
            For HorizPixel = BarX To 50
                c = FileSize - BarY * WidthBytes + (HorizPixel - 1) * 3 + 1
                FileGet(FreeFl1, V, c, True)
                mtx(ReplacerT, 0) = Asc(V)
                FileGet(FreeFl1, V, c + 1, True)
                mtx(ReplacerT, 1) = Asc(V)
                FileGet(FreeFl1, V, c + 2, True)
                mtx(ReplacerT, 2) = Asc(V)
                If mtx(ReplacerT, 0) > 150 Or mtx(ReplacerT, 1) > 150 Or mtx(ReplacerT, 2) > 150 Then
                    BarX = HorizPixel
                    HorizPixel = 50
                End If
            Next
        End If
        ' Fourteen sample columns at fixed pixel offsets from BarX, about 37 pixels apart. Bar(0)
        ' lies 10 to the left, or at half of BarX when that would fall below 10. BarX 15 gives 5,
        ' so Bar(0) becomes 7.
        ReDim Bar(13)
        Bar(0) = BarX - 10
        If Bar(0) < 10 Then Bar(0) = BarX \ 2
        Bar(1) = BarX + 21
        Bar(2) = BarX + 58
        Bar(3) = BarX + 95
        Bar(4) = BarX + 133
        Bar(5) = BarX + 170
        Bar(6) = BarX + 208
        Bar(7) = BarX + 245
        Bar(8) = BarX + 282
        Bar(9) = BarX + 320
        Bar(10) = BarX + 357
        Bar(11) = BarX + 395
        Bar(12) = BarX + 430
        Bar(13) = BarX + 458
        BarCode = ""
        ' Each sample darker than 150 in all channels adds "1" and any other adds "0", giving a
        ' 14-character code.
        For y = 0 To 13
            c = FileSize - BarY * WidthBytes + (Bar(y) - 1) * 3 + 1
            FileGet(FreeFl1, V, c, True)
            mtx(ReplacerT, 0) = Asc(V)
            FileGet(FreeFl1, V, c + 1, True)
            mtx(ReplacerT, 1) = Asc(V)
            FileGet(FreeFl1, V, c + 2, True)
            mtx(ReplacerT, 2) = Asc(V)

            If mtx(ReplacerT, 0) < 150 And mtx(ReplacerT, 1) < 150 And mtx(ReplacerT, 2) < 150 Then 'Mark
                BarCode = BarCode & "1"
            Else
                BarCode = BarCode & "0"
            End If
        Next

        ' Codes in these lists set 66, 67 or 68 and return. Two of the 66 codes are also tested by
        ' Form1_Load.
        If BarCode = "10011000000001" Or BarCode = "10011010100001" Or BarCode = "10011010000001" _
            Or BarCode = "10011011000001" Or BarCode = "10011100000001" Or BarCode = "10011011100001" _
            Or BarCode = "11001000000001" Or BarCode = "11001000100001" Or BarCode = "10100011000001" _
            Or BarCode = "10100101100001" Then   'Q
            FormNo = 66
        ElseIf BarCode = "11001010100001" Or BarCode = "11001001100001" Or BarCode = "11001010000001" Then 'S
            FormNo = 67
        ElseIf BarCode = "10101000000001" Then  'X
            FormNo = 68
        Else
            FormNo = 0
        End If

        If FormNo = 66 Or FormNo = 67 Or FormNo = 68 Then
            FileClose(FreeFl1)
            Exit Sub
        End If

        ' Looks down column 75 mm from row 1 for the first edge, then at 137 mm if none is found.
        ' Without an edge the form is 0.
        DoubleVal1 = 75
        HorizPixel = HorizPixelsPerMlimeter * DoubleVal1
        VerPixel = 1
        FirstY = 0
        LastY = 0
        Ycordinat(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)
        If XYcordinat(0, 1) = 0 Then
            DoubleVal1 = 137
            HorizPixel = HorizPixelsPerMlimeter * DoubleVal1
            VerPixel = 1
            FirstY = 0
            LastY = 0
            Ycordinat(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)

            If XYcordinat(0, 1) = 0 Then
                FileClose(FreeFl1)
                FormNo = 0
                Exit Sub
            End If
        End If
        ' Searches from column 1 along the row 10 mm below that edge. If no edge is found, the
        ' form is 0.
        VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 10)
        HorizPixel = 1
        FirstX = 0
        LastX = 0
        Xcordinat(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
        If XYcordinat(0, 0) = 0 Then
            FileClose(FreeFl1)
            FormNo = 0
            Exit Sub
        End If

        ' LastX = 5 collects six successive edges 2 mm below the first row into XYcordinat(0 to 5,
        ' 0). LastY = 1 then collects two row edges 2 mm right of the first column.
        VerPixel = XYcordinat(0, 1) + CInt(VerticalPixelsPerMlimeter * 2.0)
        HorizPixel = 1
        FirstX = 0
        LastX = 5
        Xcordinat(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstX, WidthBytes, HorizPixelsPerMlimeter, WidthPixels, FileSize)
        HorizPixel = XYcordinat(0, 0) + CInt(HorizPixelsPerMlimeter * 2.0)
        VerPixel = 1
        FirstY = 0
        LastY = 1
        Ycordinat(FreeFl1, Offset, XYcordinat, VerPixel, HorizPixel, FirstY, WidthBytes, VerticalPixelsPerMlimeter, HightPixels, FileSize)

        ' Each slot is a box of 2 mm by 2 mm around its column and row, about 13 × 13 at
        ' 150 dpi. Dat4, Dat6 and Dat5 hold blue, green and red. More than three reddish readings
        ' (red above both others by over 20, blue and green below 200) mark the slot.
        For i = 1 To 5
            For J = 1 To 1
                C1 = 2
                W = HorizPixelsPerMlimeter * C1
                Ht = VerticalPixelsPerMlimeter * C1
                X0 = XYcordinat(i, 0) - W \ 2
                Y0 = XYcordinat(J, 1) - Ht \ 2

                k = XYcordinat(i, 0) + W \ 2
                s = XYcordinat(J, 1) + Ht \ 2
                NoMarks = 0
                For y = Y0 To s
                    For u = X0 To k
                        For NoLevel = 1 To 3
                            c = FileSize - (y) * WidthBytes + (u - 1) * 3 + NoLevel
                            ' A byte before the pixel data means the box runs past the bottom of
                            ' the image, so the grid is treated as not found.
                            If c < Offset Then
                                XYcordinat(0, 0) = 0
                                FileClose(FreeFl1)
                                FormNo = 0
                                Exit Sub
                            End If
                            FileGet(FreeFl1, V, c, True)
                            If NoLevel = 1 Then
                                Dat4 = Asc(V)
                            ElseIf NoLevel = 2 Then
                                Dat6 = Asc(V)
                            ElseIf NoLevel = 3 Then
                                Dat5 = Asc(V)
                            End If

                            ' Blue 90, green 100 and red 200 counts, because red exceeds both by
                            ' over 20 and both stay below 200.
                            If NoLevel = 3 And Dat5 > Dat4 + 20 And Dat5 > Dat6 + 20 _
                                And Dat4 < 200 And Dat6 < 200 Then
                                NoMarks = NoMarks + 1
                                ' Setting the loop variables to their end values stops the box
                                ' scan once four readings are found.
                                If NoMarks > 3 Then
                                    NoLevel = 3
                                    u = k
                                    y = s
                                End If
                            End If
                        Next

                    Next
                Next
                ' Unmarked slots keep the 0 from the caller's ReDim.
                If NoMarks < 4 Then
                Else  'Mark
                    XYmarks(i, J) = -1
                End If
            Next
        Next

        ' Slot 1 adds 1, slot 2 adds 2, slot 3 adds 4, slot 4 adds 8 and slot 5 adds 16. With
        ' slots 1 and 3 marked, FormNo is 5.
        FormNo = 0
        If XYmarks(1, 1) <> 0 Then FormNo = FormNo Or 1
        If XYmarks(2, 1) <> 0 Then FormNo = FormNo Or 2
        If XYmarks(3, 1) <> 0 Then FormNo = FormNo Or 4
        If XYmarks(4, 1) <> 0 Then FormNo = FormNo Or 8
        If XYmarks(5, 1) <> 0 Then FormNo = FormNo Or 16
        FileClose(FreeFl1)
    End Sub
    ''' <summary>
    ''' Fills XYcordinat(FirstX to LastX, 0) with edge positions along row VerPixel, scanning
    ''' rightwards from HorizPixel to the end of the row. Colum counts pixels from the start pixel
    ''' as 1 and is not reset between passes. A pass without an edge stores 0.
    ''' </summary>
    Private Sub Xcordinat(ByVal FreeFl As Integer, ByVal Offset As Integer, ByRef XYcordinat(,) As Integer _
                        , ByVal VerPixel As Integer, ByVal HorizPixel As Integer, ByVal FirstX As Integer, ByVal WidthBytes As Integer _
                        , ByVal HorizPixelsPerMlimeter As Single, ByVal WidthPixels As Integer, ByVal FileSize As Integer)
        Dim mtx(0 To WidthPixels, 0 To 2) As Short
        Dim d, c, c1, x, Colum, x2 As Integer
        Dim V As Char
        c = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
        ' The end offset leaves the scan within the remainder of the same row.
        d = c + WidthBytes - (HorizPixel + 1) * 3
        Colum = 0


        For x = FirstX To LastX

            x2 = 0

            For c1 = c To d Step 3
                Colum = Colum + 1
                If Colum > WidthPixels Then
                    c1 = d
                Else
                    FileGet(FreeFl, V, c1, True)
                    mtx(Colum, 0) = Asc(V)
                    FileGet(FreeFl, V, c1 + 1, True)
                    mtx(Colum, 1) = Asc(V)
                    FileGet(FreeFl, V, c1 + 2, True)
                    mtx(Colum, 2) = Asc(V)
                    If Colum > 10 Then
                        ' An edge is a pixel whose blue and green are each over 50 below the pixel
                        ' 4 columns earlier. Colum > 10 ensures those earlier slots were read.
                        If mtx(Colum - 4, 0) - mtx(Colum, 0) > 50 And mtx(Colum - 4, 1) - mtx(Colum, 1) > 50 Then

                            x2 = Colum
                            ' The next pass starts 2 mm further right, which is 12 pixels or 36
                            ' bytes at 5.906 px/mm. Colum advances by the same amount, so counts
                            ' stay aligned, and the skip stops one mark from being counted twice.
                            c = c1 + CInt(HorizPixelsPerMlimeter * 2) * 3
                            Colum = Colum + CInt(HorizPixelsPerMlimeter * 2) - 1
                            c1 = d

                        End If
                    End If
                End If
            Next
            ' Once past the image width, the outer loop ends and the remaining slots keep their
            ' old values.
            If Colum > WidthPixels Then
                x = LastX
            Else
                XYcordinat(x, 0) = x2
            End If
        Next
    End Sub
    ''' <summary>
    ''' Scans row VerPixel leftwards from column HorizPixel to column 10 for the first pixel whose
    ''' red is over 60 below the pixel 4 columns to its right. It stores that absolute column, or 0,
    ''' in XYcordinat(FirstX, 0), then repeats on a second row and keeps the smaller result.
    ''' </summary>
    Private Sub XcordinatBlake(ByVal FreeFl As Integer, ByVal Offset As Integer, ByRef XYcordinat(,) As Integer _
             , ByVal VerPixel As Integer, ByVal HorizPixel As Integer, ByVal FirstX As Integer, ByVal WidthBytes As Integer _
             , ByVal HorizPixelsPerMlimeter As Single, ByVal WidthPixels As Integer, ByVal FileSize As Integer, ByVal VerticalPixelsPerMlimeter As Single)
        Dim mtx(0 To HorizPixel, 0 To 2) As Short
        Dim d, c, c1, x, Colum, x2 As Integer
        Dim V As Char
        c = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
        d = c - (HorizPixel - 1) * 3
        Colum = HorizPixel + 1
        x = FirstX
        x2 = 0
        For c1 = c To d Step -3
            Colum = Colum - 1
            If Colum < 10 Then
                c1 = d
            Else
                FileGet(FreeFl, V, c1, True)
                mtx(Colum, 0) = Asc(V)
                FileGet(FreeFl, V, c1 + 1, True)
                mtx(Colum, 1) = Asc(V)
                FileGet(FreeFl, V, c1 + 2, True)
                mtx(Colum, 2) = Asc(V)
                ' Skips the first ten columns read, so the column 4 to the right has been filled.
                If Colum < HorizPixel - 10 Then ' Raz Leam
                    If mtx(Colum + 4, 2) - mtx(Colum, 2) > 60 Then
                        x2 = Colum
                        c1 = d
                    End If
                End If
            End If
        Next
        XYcordinat(x, 0) = x2

        '-----------------------
        ' mark no 2
        c = c + Int(VerticalPixelsPerMlimeter) * 2 * WidthBytes
        d = c - (HorizPixel - 1) * 3
        ReDim mtx(0 To HorizPixel, 0 To 2)
        Colum = HorizPixel + 1
        x = FirstX
        x2 = 0
        For c1 = c To d Step -3
            Colum = Colum - 1
            If Colum < 10 Then
                c1 = d
            Else
                FileGet(FreeFl, V, c1, True)
                mtx(Colum, 0) = Asc(V)
                FileGet(FreeFl, V, c1 + 1, True)
                mtx(Colum, 1) = Asc(V)
                FileGet(FreeFl, V, c1 + 2, True)
                mtx(Colum, 2) = Asc(V)
                If Colum < HorizPixel - 10 Then ' Raz Leam
                    If mtx(Colum + 4, 2) - mtx(Colum, 2) > 60 Then ' Raz Leam
                        x2 = Colum
                        c1 = d
                    End If
                End If
            End If
        Next
        ' A miss on the second row stores 0, which is always smaller and so replaces the first
        ' result.
        If x2 < XYcordinat(x, 0) Then XYcordinat(x, 0) = x2

    End Sub
    ''' <summary>
    ''' Fills XYcordinat(FirstY to LastY, 1) with edge rows found going down column HorizPixel from
    ''' row VerPixel to the start of the pixel data. d counts rows from the start row as 1 and is
    ''' not reset between passes, so results equal absolute rows only when VerPixel is 1.
    ''' </summary>
    Private Sub Ycordinat(ByVal FreeFl As Integer, ByVal Offset As Integer, ByRef XYcordinat(,) As Integer _
                                  , ByVal VerPixel As Integer, ByVal HorizPixel As Integer, ByVal FirstY As Integer, ByVal WidthBytes As Integer _
                                  , ByVal VerticalPixelsPerMlimeter As Single, ByVal HightPixels As Integer, ByVal FileSize As Integer)

        Dim mtx(0 To HightPixels, 0 To 2) As Short
        Dim d, c, c1, y, y2 As Integer
        Dim V As Char

        c = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
        d = 0

        For y = FirstY To LastY

            y2 = 0

            For c1 = c To Offset Step -WidthBytes
                d = d + 1
                If d > HightPixels Then
                    c1 = Offset
                Else
                    FileGet(FreeFl, V, c1, True)
                    mtx(d, 0) = Asc(V)
                    FileGet(FreeFl, V, c1 + 1, True)
                    mtx(d, 1) = Asc(V)
                    FileGet(FreeFl, V, c1 + 2, True)
                    mtx(d, 2) = Asc(V)
                    If d > 10 Then
                        ' An edge is a pixel whose blue and green are each over 50 below the pixel
                        ' 4 rows above.
                        If mtx(d - 4, 0) - mtx(d, 0) > 50 And mtx(d - 4, 1) - mtx(d, 1) > 50 Then

                            y2 = d
                            ' The next pass starts 2 mm lower, and d advances by the same number
                            ' of rows so that later results stay aligned.
                            c = c1 - CInt(VerticalPixelsPerMlimeter * 2) * WidthBytes
                            d = d + CInt(VerticalPixelsPerMlimeter * 2) - 1
                            c1 = Offset

                        End If
                    End If
                End If
            Next
            ' Running past the image height ends the outer loop and leaves the remaining slots
            ' unchanged.
            If d > HightPixels Then
                y = LastY
            Else
                XYcordinat(y, 1) = y2
            End If
        Next

    End Sub

    ''' <summary>
    ''' Works like Ycordinat, but an edge is a red drop of over 60 from the pixel 4 rows above, with
    ''' blue and green ignored.
    ''' </summary>
    Private Sub YcordinatBlake(ByVal FreeFl As Integer, ByVal Offset As Integer, ByRef XYcordinat(,) As Integer _
                                  , ByVal VerPixel As Integer, ByVal HorizPixel As Integer, ByVal FirstY As Integer, ByVal WidthBytes As Integer _
                                  , ByVal VerticalPixelsPerMlimeter As Single, ByVal HightPixels As Integer, ByVal FileSize As Integer)

        Dim mtx(0 To HightPixels, 0 To 2) As Short
        Dim d, c, c1, y, y2 As Integer
        Dim V As Char
        c = FileSize - VerPixel * WidthBytes + (HorizPixel - 1) * 3 + 1
        d = 0
        For y = FirstY To LastY
            y2 = 0
            For c1 = c To Offset Step -WidthBytes
                d = d + 1
                If d > HightPixels Then
                    c1 = Offset
                Else
                    FileGet(FreeFl, V, c1, True)
                    mtx(d, 0) = Asc(V)
                    FileGet(FreeFl, V, c1 + 1, True)
                    mtx(d, 1) = Asc(V)
                    FileGet(FreeFl, V, c1 + 2, True)
                    mtx(d, 2) = Asc(V)
                    If d > 10 Then
                        If mtx(d - 4, 2) - mtx(d, 2) > 60 Then 'Raz Leam
                            y2 = d
                            c = c1 - CInt(VerticalPixelsPerMlimeter * 2) * WidthBytes
                            d = d + CInt(VerticalPixelsPerMlimeter * 2) - 1
                            c1 = Offset

                        End If
                    End If
                End If
            Next
            If d > HightPixels Then
                y = LastY
            Else
                XYcordinat(y, 1) = y2
            End If

        Next

    End Sub

    ''' <summary>
    ''' Ends the application at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub
    ''' <summary>
    ''' Stores the requested scan length both as the registry value LongScan and in the text file
    ''' c:\turbo\NewLength. Both receive the number passed in.
    ''' </summary>
    Private Sub ChangScaningLenth_200_210(ByVal LongScan As Integer)

        Dim LongScan1 As String
        Dim FreeFl As Integer
        Try
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "LongScan", LongScan)
        Catch ex As Exception

            ' A failed registry write still lets the file be written. Form2 shows the warning for
            ' 30 seconds through Tmr2.
            Form2.Label1.Text = "turbo04 - הווינדוס מונע כתיבה לזיכרון - 2"
            Form2.Show()
            Application.DoEvents()
            Tmr2.Interval = 30000
            Tmr2.Start()

        End Try
        ' Str gives "-1" for -1 and " 0" for 0, because non-negative numbers get a leading space.
        ' Print writes the text with no line ending.
        LongScan1 = Str(LongScan)
        FreeFl = FreeFile()

        Try
            FileOpen(FreeFl, "c:\turbo\NewLength", OpenMode.Output)
            Print(FreeFl, LongScan1)
            FileClose(FreeFl)
        Catch
            ' Any failure to write the file is ignored after closing the handle.
            FileClose(FreeFl)
        End Try

    End Sub
End Class
