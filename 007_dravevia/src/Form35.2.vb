' Shows a grid of check boxes that mirrors a table of marks appended to a bitmap file, and
' enforces one-choice-only groups when the user clicks the boxes. On load, BringList scans the
' folder stored in the registry for files named bmp<number>.bmp and keeps the lowest number. The
' load handler then opens that file one byte per record, checks the BM signature and reads text
' fields and a 13 by 32 grid of mark bytes located past the image into XYmarks. It then ticks the
' matching boxes. Boxes map to grid cells only by their order in Me.Controls, counted 32 per row,
' and MouseClicked and the load handler both rely on that mapping.
Option Strict Off
Option Explicit On
Partial Public Class Form35
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lowest and highest scan numbers found by BringList, which seeds them at -1000000 and 1000000
    ''' so any real file number replaces them.
    ''' </summary>
    Private LastScan As Integer
    Private FirstScan As Integer
    ''' <summary>
    ''' File number from FreeFile, shared by the load handler and BringNamesFromFiles, and closed in
    ''' each one's Finally block.
    ''' </summary>
    Private FreeFl As Integer
    Private NoOffFiles As Integer
    Private PathName As String
    Private FileName As String

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

    Private Sub MouseClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)


        ' Only left clicks are handled. The first loop finds the box that is ticked but not yet
        ' marked inside a group and makes it the only mark there. The second loop then unticks
        ' every other box in those groups, so each group acts like a set of option buttons.
        If e.Button = MouseButtons.Left Then


            Dim NoOfCommand As Integer
            Dim Scan As Integer
            Dim Line As Integer
            Dim Col As Integer


            Line = 1
            Scan = 0
            Col = 32
            NoOfCommand = 13

            Dim ctl As Control



            ' Row and column come from counting only controls whose exact type is checkboxC,
            ' wrapping after 32, so the 33rd box becomes row 2, column 1.
            For Each ctl In Me.Controls
                If ctl.GetType Is GetType(checkboxC) Then
                    Dim ch As checkboxC
                    ch = CType(ctl, CheckBox)
                    Scan += 1
                    If Scan > Col Then
                        Line += 1
                        Scan = 1
                    End If
                    ' Every column of row 1 is tested, and columns 8 to 27 are cleared before the
                    ' new mark is set.
                    If Line = 1 Then
                        If XYmarks(Scan, Line) = False Then
                            If ch.Checked = True Then
                                For i As Integer = 8 To 27
                                    XYmarks(i, Line) = False
                                Next
                                XYmarks(Scan, Line) = True


                                ' Leaving the loop after the first new mark means only one group
                                ' changes per click.
                                Exit For
                            End If
                        End If

                    End If

                    If Scan = 31 And Line >= 6 And Line <= 8 Then
                        If XYmarks(Scan, Line) = False Then
                            If ch.Checked = True Then
                                For i As Integer = 6 To 8
                                    XYmarks(Scan, i) = False
                                Next
                                XYmarks(Scan, Line) = True
                                Exit For

                            End If
                        End If
                    End If
                    If Line = 9 And Scan >= 25 And Scan <= 32 Then
                        If XYmarks(Scan, Line) = False Then
                            If ch.Checked = True Then
                                For i As Integer = 25 To 32
                                    XYmarks(i, Line) = False
                                Next
                                XYmarks(Scan, Line) = True
                                Exit For
                            End If
                        End If
                    End If

                End If
            Next ctl
            Line = 1
            Scan = 0

            For Each ctl In Me.Controls
                If ctl.GetType Is GetType(checkboxC) Then
                    Scan += 1
                    If Scan > Col Then
                        Line += 1
                        Scan = 1
                    End If
                    '  CHECK IF MARKED 
                    If (Scan = 31 And Line >= 6 And Line <= 8) Or Line = 1 Or (Line = 9 And Scan >= 25 And Scan <= 32) Then
                        If XYmarks(Scan, Line) = False Then
                            Dim ch As checkboxC
                            ch = CType(ctl, CheckBox)
                            ch.Checked = False
                        End If
                    End If

                End If
            Next ctl
            ' Button2 is shown below, so only the first click after the form opens resets Form1
            ' and hides the other buttons.
            If Button2.Visible = True Then Exit Sub



            Form1.clear()
            Form1.Label29.Visible = False
            Button2.Visible = True
            ' FirstTime and send are reset only when Form1.Button10 is showing.
            If Form1.Button10.Visible = True Then FirstTime = 0 : send = 0
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Form1.Button39.Visible = False
        End If

    End Sub

    Private Sub Form35_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Button1.Select()

        ToolTip1.Active = False
        For Each ctl As Control In Me.Controls
            If TypeOf ctl Is CheckBox Then
                ' TypeOf also matches subclasses, so every check box, including each checkboxC,
                ' gets the click handler.
                AddHandler ctl.MouseClick, AddressOf MouseClicked
            End If
        Next
        Button5.Visible = False
        Button6.Visible = False
        Button7.Visible = False
        Form1.Button39.Visible = False
        Form1.Button42.Visible = False
        Form1.Button43.Visible = False
        Form1.Button41.Visible = False

        Dim FStr As Integer
        Dim FileLine As String
        Dim FileChar As String
        Dim FileNumber$
        Dim FileNum As Integer
        Dim ScanNumber As Integer
        Dim BoxVers As Integer
        Dim FileWh As String
        Dim FileRep As String
        Dim FileOpe As String
        Dim FileOpc As String
        Dim Line As Integer
        Dim Col As Integer
        Dim Scan As Integer
        Dim NoOfCommand As Integer
        ' BringList must run first because the file name below is built from FirstScan.
        BringList()

        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", vbNullString)
        ' Str puts a leading space before non-negative numbers, and Mid(...,2) removes it;
        ' FirstScan 50012 gives bmp50012.bmp.
        FileName = PathName & "\" & "bmp" & Mid(Str(FirstScan), 2) & ".bmp"

        Dim Scans(50, 1) As Integer
        ' ReDim clears all marks, so boxes stay unticked when the file is missing, has no
        ' signature, or has version 0.
        ReDim XYmarks(50, 50)
        FreeFl = FreeFile()

        ' A record length of 1 makes each record number in FileGet and FilePut a 1-based byte
        ' position.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)
        Try
        ' With StringIsFixedLength set to True, FileGet reads as many characters as the string
        ' holds, so this one-space string makes each read fetch exactly one byte.
        FileChar = " "
        FileGet(FreeFl, FileChar, 1, True)
        If FileChar <> "B" Then FileName = "" : BoxVers = 0 : GoTo 1234
        FileGet(FreeFl, FileChar, 2, True)
        If FileChar <> "M" Then FileName = "" : BoxVers = 0 : GoTo 1234

        FileLine = ""
        For i As Integer = 3 To 6
            FileGet(FreeFl, FileChar, i, True)
            FileLine = FileLine & FileChar
        Next

        ' Bytes 3 to 6 of a BMP header hold the file size, so FStr+1 is the first byte after the
        ' image, where this form's fields begin.
        FStr = CvI(FileLine)
        ScanNumber = FStr + 1
        FileGet(FreeFl, FileChar, ScanNumber, True)
        BoxVers = Asc(FileChar)
        ScanNumber = FStr + 1
        VersionChrIn = ""
        For i As Integer = 0 To 1
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            VersionChrIn = VersionChrIn & FileChar
            VersionIn(i) = Asc(FileChar)
        Next


        ' From FStr: version byte at +1, two version characters at +2 and +3, then 9 characters at
        ' +7 to +15 and 9 at +16 to +24.
        ScanNumber = FStr + 6
        FileNumber = ""
        For i As Integer = 1 To 9
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            FileNumber = FileNumber & FileChar
        Next


        ScanNumber = FStr + 15
        FileWh = ""
        For i As Integer = 1 To 9
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            FileWh = FileWh & FileChar
        Next

        ScanNumber = FStr + 25
        FileGet(FreeFl, FileChar, ScanNumber, True)
        ' A zero byte at FStr+25 blanks the second 9-character field to spaces.
        If FileChar = Chr256(0) Then FileWh = Space(9)

        ScanNumber = FStr + 25
        FileRep = ""
        For i As Integer = 1 To 20
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            FileRep = FileRep & FileChar
        Next

        ' The 20-character field is read from FStr+26 to +45, and the 38-character field from
        ' FStr+48 to +85.
        ScanNumber = FStr + 47
        FileOpe = ""
        For i As Integer = 1 To 38
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            FileOpe = FileOpe & FileChar
        Next



        ' Versions 16 and 116 are both treated as 116 with a grid of 13 rows by 32 columns. Any
        ' other version leaves Line and Col at 0, so the grid loop below reads nothing.
        If BoxVers = 16 Or BoxVers = 116 Then BoxVers = 116 : Col = 32 : Line = 13


        ScanNumber = FStr + 1

        ' Once the signature matches, the version byte is always written back, even when it is 0
        ' and the grid read is skipped.
        FileChar = Chr256(BoxVers)
        FilePut(FreeFl, FileChar, ScanNumber, True)
        If BoxVers = 0 Then GoTo 1234
        ' Two four-byte integers sit at FStr+166 to +169 and +170 to +173, and the grid bytes
        ' follow from FStr+174, row by row, for 416 bytes.
        ScanNumber = FStr + 165
        FileLine = ""
        For i As Integer = 1 To 4
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            FileLine = FileLine & FileChar

        Next
        Scans(0, 1) = CvI(FileLine)
        FileLine = ""
        For i As Integer = 1 To 4
            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            FileLine = FileLine & FileChar
        Next
        Scans(Line, 1) = CvI(FileLine)
        For FirstLine As Integer = 1 To Line
            For SecondCol As Integer = 1 To Col
                ScanNumber = ScanNumber + 1
                FileGet(FreeFl, FileChar, ScanNumber, True)
                ' A zero byte means not marked; any other byte stores -1, which Visual Basic
                ' treats as True.
                If FileChar = Chr256(0) Then
                    XYmarks(SecondCol, FirstLine) = 0
                Else
                    XYmarks(SecondCol, FirstLine) = -1
                End If
            Next
        Next
1234:
        Finally
        FileClose(FreeFl)
        End Try

        Col = 32
        Line = 1
        Scan = 0

        ' Uses the same control-order mapping as MouseClicked, so the ticked boxes line up with
        ' the cells read from the file.
        For Each ctl As Control In Me.Controls
            If ctl.GetType Is GetType(checkboxC) Then
                Scan += 1
                If Scan > Col Then
                    Line += 1
                    Scan = 1
                End If
                '  Check if marked
                If XYmarks(Scan, Line) Then
                    Dim ch As checkboxC
                    ch = CType(ctl, CheckBox)
                    ch.Checked = True
                End If
            End If
        Next ctl


    End Sub
    Public Sub BringList()


        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", vbNullString)
        LastScan = -1000000
        FirstScan = 1000000
        Dim Pos As Integer
        Dim FindStr As String
        NoOffFiles = 0

        ' DoEvents between Dir$ calls keeps the window responsive while a large folder is listed.
        System.Windows.Forms.Application.DoEvents()
        FindStr = Dir$(PathName & "\" & "bmp*" & ".bmp")
        ' With no matching file, FirstScan becomes 0, and the load handler then looks for
        ' bmp0.bmp.
        If FindStr = "" Then
            FirstScan = 0


        Else
            Pos = InStr(FindStr, ".")
            ' The name must start with bmp, have its dot at position 5 or later (at least one
            ' digit) and have a bmp extension. The number is the text between position 4 and the
            ' dot; bmp50012.bmp has its dot at 9, giving Mid(…,4,5) = 50012.
            If Mid(FindStr, 1, 3) <> "bmp" Or Pos < 5 Or Mid(FindStr, Pos + 1, 3) <> "bmp" Then
            Else
                If Val(Mid(FindStr, 4, Pos - 4)) > LastScan Then LastScan = Val(Mid(FindStr, 4, Pos - 4))
                If Val(Mid(FindStr, 4, Pos - 4)) < FirstScan Then FirstScan = Val(Mid(FindStr, 4, Pos - 4))
                NoOffFiles += 1

            End If

            System.Windows.Forms.Application.DoEvents()

            ' Dir$ with no argument continues the listing started by the call above.
            FindStr = Dir$()

            Do While FindStr <> ""

                Pos = InStr(FindStr, ".")
                If Mid(FindStr, 1, 3) <> "bmp" Or Pos < 5 Or Mid(FindStr, Pos + 1, 3) <> "bmp" Then
                Else
                    If Val(Mid(FindStr, 4, Pos - 4)) > LastScan Then LastScan = Val(Mid(FindStr, 4, Pos - 4))
                    If Val(Mid(FindStr, 4, Pos - 4)) < FirstScan Then FirstScan = Val(Mid(FindStr, 4, Pos - 4))
                    NoOffFiles += 1
                End If

                System.Windows.Forms.Application.DoEvents()
                FindStr = Dir$()
            Loop
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Form51.Visible = True Then Form51.Close()
        Me.Close()
    End Sub
    Public Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim FStr As Integer
        Dim FileLine As String
        Dim FileChar As String
        Dim ScanNumber As Integer
        Dim FileNumber As String
        Dim FileNum As Integer
        Dim NumberPrefix As String
        Dim LenDis As Integer
        Dim FirstPart As String

        ' The number in the name is offset by 50000 and right-aligned in 6 characters. Each space
        ' is then doubled and a minus sign becomes a space plus minus. bmp50012.bmp gives 12, then
        ' "    12", then eight spaces and 12.
        FileNumber = Mid(MyFile, 4, InStr(MyFile, ".") - 4)
        FileNumber = Str(Val(FileNumber) - 50000)
        FileNumber = Space(6 - Len(FileNumber)) & FileNumber
        NumberPrefix = ""
        For i As Integer = 1 To 6
            If Mid(FileNumber, i, 1) = " " Then
                NumberPrefix = NumberPrefix & "  "
            Else
                If Mid(FileNumber, i, 1) = "-" Then
                    NumberPrefix = NumberPrefix & " -"
                Else
                    NumberPrefix = NumberPrefix & Mid(FileNumber, i, 1)
                End If
            End If
        Next i
        FreeFl = FreeFile()

        ' Same one-byte-per-record access as the load handler. The 165 bytes that follow the image
        ' start at FStr+1 and are copied into FirstPart.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, , , 1)
        Try
        FileChar = " "
        FileLine = ""
        For i As Integer = 3 To 6
            FileGet(FreeFl, FileChar, i, True)
            FileLine = FileLine & FileChar
        Next
        FStr = CvI(FileLine)
        ScanNumber = FStr
        FirstPart = Space(165)
        For i As Integer = 1 To 165

            ScanNumber = ScanNumber + 1
            FileGet(FreeFl, FileChar, ScanNumber, True)
            Mid(FirstPart, i, 1) = FileChar
        Next


        Finally
        FileClose(FreeFl)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a 32-bit value from four characters, least significant byte first. Codes 54, 1, 0, 0
    ''' give 54 + 1*256 = 310.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer

        Dim hiByte, loByte, hiWord, loWord As Integer

        loByte = Asc(Mid(dat4, 1, 1))
        hiByte = Asc(Mid(dat4, 2, 1))
        loWord = Asc(Mid(dat4, 3, 1))
        hiWord = Asc(Mid(dat4, 4, 1))

        CvI = loByte + hiByte * 256 + loWord * 65536 + hiWord * 16777216
    End Function

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Busy stays -1 while the update and the wait below run, and is reset to 0 once both
        ' finish.
        Busy = -1

        Button2.Visible = False
        If Form32.Visible = True Then Form32.Close()
        Dim ret As Integer
        Dim dau1 As Integer

        Label1.Text = "המתן"
        Form1.clear()
        ' The repeated DoEvents calls let the form repaint the label before the timer starts.
        Call UpdateData()
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.Application.DoEvents()

        Tmr1.Interval = 100
        Tmr1.Start()
        ' Timer counts seconds since midnight and restarts at 0 there, so waiting out the last
        ' five seconds of the day keeps Timer + 3 reachable in the loop below.
        Do While System.DateTime.Compare(Microsoft.VisualBasic.DateAndTime.TimeOfDay, #11:59:55 PM#) > 0
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' Polls with DoEvents for three seconds so Tmr1 ticks and other events still run while the
        ' handler waits.
        Dim DoneDelay As Single = Microsoft.VisualBasic.DateAndTime.Timer + 3
        Do Until Microsoft.VisualBasic.DateAndTime.Timer > DoneDelay
            System.Windows.Forms.Application.DoEvents()
        Loop
        Busy = 0
    End Sub
End Class
