' Maintains a sheet of up to 32 game slots, each tied to a numbered run of custom checkboxes, plus
' seven day selectors, and keeps the checkboxes in step with a grid of marks (XYmarks) and a table
' of per-slot game numbers and days (GameNumDay). On load it reads that grid from bytes stored
' after the image data of a BMP file and normalizes a marker byte there. It then checks each
' checkbox from the grid and highlights a slot. Checkbox clicks rewrite the grid, keep exactly one
' day selected and, in internet mode, can reject a mark. Button clicks take a game number, find or
' allocate its slot and open Form59 next to the pointer. Every walk relies on the order of
' Me.Controls: checkboxes are numbered into (position, day) pairs, and game labels are found by
' their index after WlabelBeforeGame1, so reordering controls changes the mapping.
Partial Public Class Form58
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number placed in the bitmap file name built in Load; for example 3 gives bmp3.bmp.
    ''' </summary>
    Private FirstScan As Integer
    ''' <summary>
    ''' File number from FreeFile for the bitmap, which is opened and closed within Load.
    ''' </summary>
    Private FreeFl As Integer
    ''' <summary>
    ''' Folder read from the current user's registry in Load; the bitmap is looked for inside it.
    ''' </summary>
    Private PathName As String
    ''' <summary>
    ''' Full path of the bitmap; it is emptied when the first two bytes are not B and M, which also
    ''' stops the marker byte from being read or written back.
    ''' </summary>
    Private FileName As String

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label

    ''' <summary>
    ''' Attached in Load to every Button's MouseClick. It takes the button caption as a game number
    ''' and rebuilds the slot table from the game labels. It then searches the checkboxes for a slot
    ''' already holding that number on the selected day. Finally it either refuses (no free slot, a
    ''' blocked pairing or a closed game in internet mode) or shows Form59 beside the pointer.
    ''' </summary>
    Private Sub MouseClicked2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Button.ToString gives the type name followed by ", Text: " and the caption, so
        ' everything after that tag is the caption; a caption of 17 gives GameNumberChoose "17".
        Dim ptr As Integer = InStr(sender.ToString, "Text: ")
        GameNumberChoose = Mid(sender.ToString, ptr + 6)
        ' Only 1 to 360 are accepted; captions that are not numbers give Val 0 and leave here.
        If Val(GameNumberChoose) < 1 Or Val(GameNumberChoose) > 360 Then Exit Sub
        If Form55.Visible Then Form55.Close()
        If Form59.Visible Then Form59.Close()
        If Form27.Visible Then Form27.Close()

        ' Clears any earlier refusal message so only this click's outcome is shown.
        Label91.Text = ""

        Dim MouseX, MouseY As Integer
        MouseX = MousePosition.X
        MouseY = MousePosition.Y

        Form59.StartPosition = FormStartPosition.Manual
        ' Places Form59 15 pixels right of and 110 pixels above the screen pointer.
        Form59.Location = New Point(MouseX + 15, MouseY - 110)
        Form59.ShowInTaskbar = False
        ' Hidden by default; shown again below only when the clicked number is already on the
        ' sheet for the selected day.
        Form59.Button4.Visible = False

        ' WinnerDay runs 1 to 7, so WinnerDay - 1 selects rows 0 to 6 of TochniaW2; column 14 of
        ' that row is shown after the number.
        Form59.Label1.Text = GameNumberChoose & " " & TochniaW2(WinnerDay - 1, Val(GameNumberChoose), 14)

        GameNo = 0
        ' ReDim discards the previous table: slots are 1 to 32, column 0 holds the game number and
        ' column 1 the day value.
        ReDim GameNumDay(32, 1)
        Dim I As Integer = 0
        Dim J As Integer = 0
        Dim Start As Integer
        ' Labels are counted in Controls order; the ordinal J minus WlabelBeforeGame1 gives the
        ' slot, so the label at zero-based index WlabelBeforeGame1 is slot 1.
        For Each ctrl As Control In Me.Controls
            If ctrl.GetType Is GetType(Label) Then
                Dim ctxl As Label = CType(ctrl, Label)
                J = J + 1
                Start = J - WlabelBeforeGame1
                If Start >= 1 And Start <= 32 Then
                    I = I + 1
                    ' A game label's text starts with its number; Split on spaces takes the first
                    ' word, and Val turns an empty label into 0.
                    GameNumDay(I, 0) = Val(Split(ctxl.Text)(0))
                    ' GameNo ends as the last slot holding a game; MarkerGame later moves it down
                    ' to an earlier empty slot if there is one.
                    If GameNumDay(I, 0) > 0 Then GameNo = I
                End If
            End If
        Next

        ' With slots 1 to 5 filled this gives 6; with all 32 filled it gives 33, which is refused
        ' below unless a match is found.
        GameNo = GameNo + 1

        Dim PlaceNumFromBotton As Integer = 0
        Dim DayOfTheWeek As Integer = 1
        I = 0
        J = 0
        Dim LastGame360 As Integer = 40
        Dim LastWeekNumber As Integer = 34
        Dim XYDayOfGame(3) As Object
        ReDim Tmp1X2(3)
        For Each ctrl As Control In Me.Controls
            If ctrl.GetType Is GetType(checkboxC) Then
                Dim ctxl As checkboxC = CType(ctrl, checkboxC)
                PlaceNumFromBotton = PlaceNumFromBotton + 1
                ' Passing position 40 starts the next day, so the 41st checkbox is day 2, position
                ' 1. In days 2 to 33 the jumps below leave only positions 1 to 8, 11 to 17 and 38
                ' to 40, which is 18 checkboxes per day.
                If PlaceNumFromBotton > LastGame360 Then
                    DayOfTheWeek = DayOfTheWeek + 1
                    PlaceNumFromBotton = 1
                End If
                ' Day 1 positions 21 to 27 are the day selectors.
                If DayOfTheWeek = 1 And (PlaceNumFromBotton >= 21 And PlaceNumFromBotton <= 27) Then
                    If ctxl.Checked Then
                        ' Position 21 gives WinnerDay 7 and position 27 gives 1.
                        WinnerDay = 28 - PlaceNumFromBotton

                        ' Mid(Str(n), 2) drops the leading space that Str puts before a positive
                        ' number.
                        Form59.Label5.Text = Mid(Str(WinnerDay), 2)
                    End If
                End If

                ' Days 2 to 33 are slots 1 to 32.
                If DayOfTheWeek >= 2 And DayOfTheWeek <= 33 Then

                    ' Positions 6 to 8 come before 11 to 17 of the same day, so XYDayOfGame holds
                    ' this slot's three marks when a match copies them below; position 8 fills
                    ' index 1 and position 6 fills index 3.
                    If ctxl.Checked = True Then
                        Select Case PlaceNumFromBotton
                            Case 6
                                XYDayOfGame(3) = -1
                            Case 7
                                XYDayOfGame(2) = -1
                            Case 8
                                XYDayOfGame(1) = -1
                        End Select
                    Else
                        Select Case PlaceNumFromBotton
                            Case 6
                                XYDayOfGame(3) = 0
                            Case 7
                                XYDayOfGame(2) = 0
                            Case 8
                                XYDayOfGame(1) = 0
                        End Select
                    End If

                    ' There are no checkboxes at positions 9, 10 and 18 to 37, so the counter
                    ' jumps to stay aligned with the saved grid read in Load, where 9 and 10 hold
                    ' the game number bytes.
                    If PlaceNumFromBotton = 9 Then
                        PlaceNumFromBotton = 11
                    ElseIf PlaceNumFromBotton = 18 Then
                        PlaceNumFromBotton = 38
                    End If

                    ' Day 2 maps to slot 1.
                    I = DayOfTheWeek - 1
                    If PlaceNumFromBotton >= 11 And PlaceNumFromBotton <= 17 Then

                        If ctxl.Checked Then
                            ' Position 11 gives 7 and position 17 gives 1, the same scale as
                            ' WinnerDay.
                            GameNumDay(I, 1) = 18 - PlaceNumFromBotton

                            ' The clicked game already sits in this slot on the selected day. That
                            ' slot becomes current, and Form59 gets Button4 and the slot's marks
                            ' in Tmp1X2.
                            If Val(GameNumberChoose) = GameNumDay(I, 0) And WinnerDay = GameNumDay(I, 1) Then
                                GameNo = I
                                MarkerGame()
                                Form59.Button4.Visible = True

                                Tmp1X2(1) = XYDayOfGame(1)
                                Tmp1X2(2) = XYDayOfGame(2)
                                Tmp1X2(3) = XYDayOfGame(3)
                            End If

                        End If

                    End If

                End If

            End If
        Next

        ' A match lowers GameNo to its slot, so a game already on the sheet can still be opened
        ' when all 32 slots are full.
        If GameNo > 32 Then
            Label91.Text = " גלישה מ-32 המשחקים האפשריים בתוכנית "
            Form1.AudioMessage(293)
            Application.DoEvents()
            Exit Sub

        End If

        ' Highlights GameNo, or an earlier empty slot if one exists.
        Call MarkerGame()

        ' The internet checks run only while InterNet lies strictly between 0 and InterNetMax.
        If InterNet > 0 And InterNet < InterNetMax Then
            For I = 1 To 32
                If GameNumDay(I, 1) = WinnerDay Then
                    Dim PointerNoTogether1 As Integer
                    ' NoTogetherTbl gives, for this day and game, the first and last index into
                    ' NoTogether2. If any slot on the same day holds a game equal to a positive
                    ' entry in that range, the click is refused and the message names that game.
                    PointerNoTogether1 = NoTogetherTbl(WinnerDay - 1, Val(GameNumberChoose), 0)
                    For PointerNoTogether2 = PointerNoTogether1 To NoTogetherTbl(WinnerDay - 1, Val(GameNumberChoose), 1)
                        If GameNumDay(I, 0) = NoTogether2(PointerNoTogether2) Then
                            If NoTogether2(PointerNoTogether2) > 0 Then
                                Label91.Text = Str(GameNumDay(I, 0)) & " צירוף חסום עם משחק "
                                Form1.AudioMessage(219)
                                Application.DoEvents()
                                Exit Sub
                            End If
                        End If
                    Next
                End If
            Next

            ' A column 16 value of "100" ends the click with a message and an audio cue instead of
            ' opening Form59.
            If TochniaW2(WinnerDay - 1, Val(GameNumberChoose), 16) = "100" Then
                Label91.Text = "משחק סגור כעת"
                Form1.AudioMessage(216)
                Application.DoEvents()
                Exit Sub

            End If
        End If
        ' Reached only when every check above has passed.
        Form59.Show()

    End Sub
    ''' <summary>
    ''' Attached in Load to every CheckBox and acts on left clicks only. A click on a day selector
    ''' is handled as a radio group and ends there. Any other click copies every checkbox into
    ''' XYmarks and may reject a position 7 mark in internet mode. The first change after that
    ''' clears the shown results.
    ''' </summary>
    Friend Sub MouseClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then

            If Form59.Visible Then Form59.Close()
            If Form55.Visible Then Form55.Close()
            If Form27.Visible Then Form27.Close()

            Label91.Text = ""

            ' ptr stays 0 unless the loop below finds a newly picked day selector.
            Dim ptr As Integer
            Dim PlaceNumber As Integer = 0

            For Each ctrl As Control In Me.Controls
                If ctrl.GetType Is GetType(checkboxC) Then
                    Dim ctxl As checkboxC = CType(ctrl, checkboxC)
                    PlaceNumber = PlaceNumber + 1

                    ' The day selectors are checkboxes 21 to 27, so the walk stops after the 27th.
                    If PlaceNumber > 27 Then
                        Exit For
                    End If

                    If PlaceNumber >= 21 And PlaceNumber <= 27 Then
                        ' XYmarks(…, 1) holds day 1's stored state; a stored 0 with the box now
                        ' checked means a new day was picked.
                        If XYmarks(PlaceNumber, 1) = 0 Then
                            If ctxl.Checked = True Then
                                ptr = -1
                                ' Clears all seven stored selectors before setting the new one, so
                                ' only one day is marked.
                                For I = 21 To 27
                                    XYmarks(I, 1) = 0
                                Next
                                XYmarks(PlaceNumber, 1) = -1
                                ' For example, position 22 gives WinnerDay 6.
                                WinnerDay = 28 - PlaceNumber
                                Form1.PaintTotoW2Buttons()
                                Exit For
                            End If
                        Else
                            ' Clicking the selected day again would uncheck it; re-checking it
                            ' keeps one day always selected.
                            If ctxl.Checked = False Then
                                ctxl.Checked = True
                            End If
                        End If
                    End If

                End If
            Next

            ' Unchecks the other selectors, whose stored mark is now 0, and returns without
            ' updating the rest of the grid.
            If ptr Then
                PlaceNumber = 0
                For Each ctrl As Control In Me.Controls
                    If ctrl.GetType Is GetType(checkboxC) Then
                        PlaceNumber = PlaceNumber + 1

                        If PlaceNumber > 27 Then
                            Exit For
                        End If

                        If PlaceNumber >= 21 And PlaceNumber <= 27 Then
                            If XYmarks(PlaceNumber, 1) = 0 Then
                                Dim ctxl1 As checkboxC = CType(ctrl, checkboxC)
                                ctxl1.Checked = False
                            End If
                        End If
                    End If
                Next

                Exit Sub
            End If

            Dim DayOfTheWeek As Integer = 1
            Dim PlaceNumFromBotton As Integer = 0
            Dim LastGame360 As Integer = 40
            Dim LastWeekNumber As Integer = 34

            ' Maps each checkbox to (position, day) as Load does, storing -1 for checked and 0 for
            ' unchecked. Here the jumps come before the rollover, unlike in MouseClicked2, but a
            ' jump never lands past 40, so both orders give the same mapping.
            For Each ctrl As Control In Me.Controls
                If ctrl.GetType Is GetType(checkboxC) Then

                    PlaceNumFromBotton = PlaceNumFromBotton + 1

                    If DayOfTheWeek >= 2 And DayOfTheWeek <= 33 Then
                        If PlaceNumFromBotton = 9 Then
                            PlaceNumFromBotton = 11
                        ElseIf PlaceNumFromBotton = 18 Then
                            PlaceNumFromBotton = 38
                        End If
                    End If
                    If PlaceNumFromBotton > LastGame360 Then
                        DayOfTheWeek = DayOfTheWeek + 1
                        PlaceNumFromBotton = 1
                    End If

                    Dim ctxl As checkboxC = CType(ctrl, checkboxC)

                    If ctxl.Checked = True Then

                        If InterNet > 0 And InterNet < InterNetMax Then

                            ' Only a position 7 box that was unchecked in the stored grid is
                            ' tested, so a mark that is already set is left alone.
                            If DayOfTheWeek >= 2 And DayOfTheWeek <= 33 And PlaceNumFromBotton = 7 _
        And XYmarks(PlaceNumFromBotton, DayOfTheWeek) = 0 Then
                                Call Read_GameNumDay_XYmarks(DaysProblem)
                                ' Skipped when the slot has no day value.
                                If GameNumDay(DayOfTheWeek - 1, 1) Then
                                    ' Lines2 is indexed by the slot's day minus one and its game
                                    ' number; column 2 equal to 0 together with column 1 above 0
                                    ' rejects the mark.
                                    If (Lines2(GameNumDay(DayOfTheWeek - 1, 1) - 1, GameNumDay(DayOfTheWeek - 1, 0), 2) = 0 And Lines2(GameNumDay(DayOfTheWeek - 1, 1) - 1, GameNumDay(DayOfTheWeek - 1, 0), 1) > 0) Then

                                        Label91.Text = "לא ניתן לסמן תיקו במשחק " & Str(GameNumDay(DayOfTheWeek - 1, 0))
                                        Form1.AudioMessage(293)
                                        Application.DoEvents()
                                        ' Undoes the click both on screen and in the grid, then
                                        ' leaves, so the result reset below does not run.
                                        ctxl.Checked = False
                                        XYmarks(PlaceNumFromBotton, DayOfTheWeek) = 0
                                        Exit Sub
                                    End If
                                End If
                            End If
                        End If

                        ' Uses -1 for a set mark, the same value Load gives to nonzero bytes.
                        XYmarks(PlaceNumFromBotton, DayOfTheWeek) = -1

                    Else
                        XYmarks(PlaceNumFromBotton, DayOfTheWeek) = 0
                    End If
                End If
            Next
            ' Button2's visibility acts as a flag: the reset below runs only while Button2 is
            ' hidden, and showing it stops the reset from repeating until something hides it
            ' again.
            If Button2.Visible = True Then
                Exit Sub
            Else
                Button2.Visible = True
                If Form1.Button10.Visible = True Then
                    ' When Form1.Button10 is showing, FirstTime and send are also reset to 0.
                    FirstTime = 0
                    send = 0
                End If

                Label113.Text = ""
                Label114.Text = ""
                Label115.Text = ""
                Label116.Text = ""
                Label103.Text = ""
                Label105.Text = ""
                Label107.Text = ""
                Label246.Text = ""
                Form55.Label6.Text = ""
                Form1.clear()
                Form1.Label29.Visible = False

            End If

        End If

    End Sub
    ''' <summary>
    ''' Any click on the text box counts as an edit. A zero value is cleared for fresh input, then
    ''' the same one-time result reset as in MouseClicked runs.
    ''' </summary>
    Private Sub TextBox1_Clicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        If Val(TextBox1.Text) = 0 Then TextBox1.Text = ""
        If Button2.Visible = True Then
            Exit Sub
        Else
            Button2.Visible = True
            If Form1.Button10.Visible = True Then
                FirstTime = 0
                send = 0
            End If
            Label113.Text = ""
            Label114.Text = ""
            Label115.Text = ""
            Label116.Text = ""
            Label103.Text = ""
            Label105.Text = ""
            Label107.Text = ""
            Label246.Text = ""
            Form55.Label6.Text = ""
            Form1.clear()
            Form1.Label29.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Sets up the handlers and the internet flag, loads the saved grid from the bitmap file,
    ''' pushes it onto the checkboxes and highlights slot 1.
    ''' </summary>
    Private Sub form58_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button1.Select()
        ' The game labels Label33 to Label64 follow the labels before them in Controls (the
        ' explanation label Label208).
        WlabelBeforeGame1 = Controls.Cast(Of Control)().Where(Function(c) c.GetType Is GetType(Label)).ToList().IndexOf(Label33)

        Dim ptr As Integer
        Dim HeaderMarker As Integer
        ' Every Button gets MouseClicked2 and every CheckBox gets MouseClicked, whatever controls
        ' the designer placed.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Button Then
                AddHandler ctrl.MouseClick, AddressOf MouseClicked2
            End If
        Next

        For Each ctrl As Control In Me.Controls

            If TypeOf ctrl Is CheckBox Then
                AddHandler ctrl.MouseClick, AddressOf MouseClicked

            End If
        Next

        ' InterNet is normalized to 1 or 0; Button9's caption and colour (green or red) and
        ' Form1.Label36's visibility follow it.
        If InterNet > 0 And InterNet < InterNetMax Then
            InterNet = 1
            Button9.Text = "אינטרנט-כן"
            Button9.ForeColor = Color.Green
            Form1.Label36.Visible = False
        Else
            Button9.Text = "אינטרנט-לא"
            Button9.ForeColor = Color.Red
            Form1.Label36.Visible = True
            InterNet = 0
        End If

        Call BringList()

        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)

        FileName = PathName & "\bmp" & Mid(Str(FirstScan), 2) & ".bmp"

        ' ReDim zeroes XYmarks, so any mark not read from the file stays 0.
        Dim DaysProblem(51, 1) As Integer
        ReDim XYmarks(50, 51)

        FreeFl = FreeFile()

        ' A record length of 1 makes each record number a 1-based byte position, so FileGet at n
        ' reads byte n.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)

        Dim BmpMarker As String = " "
        ' Bytes 1 and 2 must be B and M, the BMP signature; otherwise FileName is emptied and the
        ' marker byte is neither read nor written.
        FileGet(FreeFl, BmpMarker, 1, True)
        If BmpMarker <> "B" Then

            FileName = ""
            HeaderMarker = 0

        End If

        FileGet(FreeFl, BmpMarker, 2, True)

        If BmpMarker <> "M" Then

            FileName = ""

            HeaderMarker = 0

        End If

        Dim PayoutSum As Integer
        Dim StrTMP As String = ""
        ' Bytes 3 to 6 are the BMP file-size field. PayoutSum is that size, so the program's data
        ' begins right after the image, at PayoutSum + 1.
        For I = 3 To 6
            FileGet(FreeFl, BmpMarker, I, True)
            StrTMP = StrTMP + BmpMarker
        Next
        PayoutSum = CvI(StrTMP)
        Ptr = PayoutSum + 1
        FileGet(FreeFl, BmpMarker, Ptr, True)
        ' The marker byte is read only for a file that passed the signature check.
        If FileName <> "" Then HeaderMarker = Asc(BmpMarker)
        Ptr = PayoutSum + 1
        VersionChrIn = ""
        ' Bytes PayoutSum + 2 and + 3 are kept both as characters in VersionChrIn and as codes in
        ' VersionIn(0) and VersionIn(1).
        For I = 0 To 1
            Ptr = Ptr + 1
            FileGet(FreeFl, BmpMarker, Ptr, True)
            VersionChrIn = VersionChrIn + BmpMarker
            VersionIn(I) = Asc(BmpMarker)
        Next

        Ptr = PayoutSum + 6
        Dim Block0 As String = ""

        For I = 1 To 9
            Ptr = Ptr + 1
            FileGet(FreeFl, BmpMarker, Ptr, True)
            Block0 = Block0 + BmpMarker
        Next

        Ptr = PayoutSum + 15
        Dim Block1 As String = ""

        For I = 1 To 9
            Ptr = Ptr + 1
            FileGet(FreeFl, BmpMarker, Ptr, True)
            Block1 = Block1 + BmpMarker
        Next

        Ptr = PayoutSum + 25
        FileGet(FreeFl, BmpMarker, Ptr, True)

        If BmpMarker = Chr256(0) Then
            Block1 = Space(9)
        End If

        Ptr = PayoutSum + 25
        Dim Block2 As String = ""

        For I = 1 To 20
            Ptr = Ptr + 1
            FileGet(FreeFl, BmpMarker, Ptr, True)
            Block2 = Block2 + BmpMarker
        Next

        Ptr = PayoutSum + 47
        Dim Block3 As String = ""

        For I = 1 To 38
            Ptr = Ptr + 1
            FileGet(FreeFl, BmpMarker, Ptr, True)
            Block3 = Block3 + BmpMarker
        Next

        Dim LastGame360 As Integer = 40
        Dim LastWeekNumber As Integer = 34
        ' Markers 5 and 105 become 105, and 2 and 102 become 102; both cases set Winer255Or360 to
        ' 360. Any other value becomes 0, and the grid is then not read.
        If HeaderMarker = 5 Or HeaderMarker = 105 Then
            HeaderMarker = 105
            Winer255Or360 = 360
            LastGame360 = 40
            LastWeekNumber = 34
        ElseIf HeaderMarker = 2 Or HeaderMarker = 102 Then
            HeaderMarker = 102
            Winer255Or360 = 360
            LastGame360 = 40
            LastWeekNumber = 34

        Else
            HeaderMarker = 0
        End If

        Ptr = PayoutSum + 1

        BmpMarker = Chr256(HeaderMarker)

        ' Writes the normalized marker back, so a file read with marker 5 is left holding 105.
        If FileName <> "" Then FilePut(FreeFl, BmpMarker, Ptr, True)
        If HeaderMarker Then

            ' Two four-byte values at PayoutSum + 166 and + 170 go into DaysProblem rows 0 and 34;
            ' the grid begins at PayoutSum + 174.
            Ptr = PayoutSum + 165
            StrTMP = ""

            For I = 1 To 4
                Ptr = Ptr + 1
                FileGet(FreeFl, BmpMarker, Ptr, True)
                StrTMP = StrTMP + BmpMarker
            Next
            DaysProblem(0, 1) = CvI(StrTMP)

            StrTMP = ""
            For I = 1 To 4
                Ptr = Ptr + 1
                FileGet(FreeFl, BmpMarker, Ptr, True)
                StrTMP = StrTMP + BmpMarker
            Next
            DaysProblem(LastWeekNumber, 1) = CvI(StrTMP)

            ' One byte per (position, day). Days 1 and 34 have 40 positions and days 2 to 33 have
            ' 20 (1 to 17 and 38 to 40), which makes 720 bytes, in the same order the checkbox
            ' walks use.
            For X = 1 To LastWeekNumber
                For Y = 1 To LastGame360

                    If X >= 2 And X <= 33 Then
                        If Y = 18 Then
                            ' Assigning the loop variable skips positions 18 to 37; this pass
                            ' reads 38, and the loop then continues with 39 and 40.
                            Y = 38
                        End If
                    End If
                    Ptr = Ptr + 1
                    FileGet(FreeFl, BmpMarker, Ptr, True)
                    ' Positions 9 and 10 hold the slot's game number as low and high byte, so 104
                    ' and 1 give 104 + 256 = 360; these two keep raw byte values rather than -1.
                    If X >= 2 And X <= 33 And Y = 9 Then
                        XYmarks(Y, X) = Asc(BmpMarker)
                        GameNumDay(X - 1, 0) = XYmarks(Y, X)
                    ElseIf X >= 2 And X <= 33 And Y = 10 Then
                        XYmarks(Y, X) = Asc(BmpMarker)
                        GameNumDay(X - 1, 0) = GameNumDay(X - 1, 0) + XYmarks(Y, X) * 256
                    Else
                        ' Any nonzero byte counts as a mark.
                        If BmpMarker = Chr256(0) Then

                            XYmarks(Y, X) = 0
                        Else
                            XYmarks(Y, X) = -1
                        End If

                        ' A mark at positions 11 to 17 sets the slot's day to 18 minus the
                        ' position; when several are marked, the highest position wins because it
                        ' is read last.
                        If X >= 2 And X <= 33 And Y >= 11 And Y <= 17 Then
                            If XYmarks(Y, X) Then
                                GameNumDay(X - 1, 1) = 18 - Y
                            End If
                        End If
                    End If
                Next
            Next
        End If

        FileClose(FreeFl)

        Dim ChkWeekV As Integer = 0

        For I = 2 To 12
            ' Marks are only 0 or -1, so a zero sum means position 39 is unmarked on days 2 to 12;
            ' day 2 then gets it by default.
            ChkWeekV += XYmarks(39, I)
        Next

        If ChkWeekV = 0 Then XYmarks(39, 2) = -1

        Dim DayOfTheWeek As Integer = 1
        Dim PlaceNumFromBotton As Integer = 0

        ' Copies XYmarks onto the checkboxes using the same (position, day) walk as the click
        ' handlers.
        For Each ctrl As Control In Me.Controls

            If ctrl.GetType Is GetType(checkboxC) Then

                PlaceNumFromBotton = PlaceNumFromBotton + 1

                If DayOfTheWeek >= 2 And DayOfTheWeek <= 33 Then
                    If PlaceNumFromBotton = 9 Then
                        PlaceNumFromBotton = 11
                    ElseIf PlaceNumFromBotton = 18 Then
                        PlaceNumFromBotton = 38
                    End If
                End If

                If PlaceNumFromBotton > LastGame360 Then
                    DayOfTheWeek = DayOfTheWeek + 1
                    PlaceNumFromBotton = 1
                End If

                If XYmarks(PlaceNumFromBotton, DayOfTheWeek) Then
                    Dim ctxl As checkboxC = CType(ctrl, checkboxC)
                    ctxl.Checked = True
                Else
                    Dim ctxl As checkboxC = CType(ctrl, checkboxC)
                    ctxl.Checked = False
                End If
            End If
        Next

        Call WriteGameNumLabels()
        ToolTip1.Active = False
        ' With GameNo 1, MarkerGame always lands on slot 1, the first game label.
        GameNo = 1

        Call MarkerGame()

        Tmr32.Interval = 100
        Tmr32.Start()

    End Sub
    ''' <summary>
    ''' Paints all 32 game labels WhiteSmoke, then paints yellow the first label that is empty (Val
    ''' 0) or is slot GameNo, and moves GameNo there. The result is the lower of GameNo and the
    ''' first empty slot: with slots 1 to 4 filled, GameNo 7 becomes 5 and GameNo 2 stays 2. Values
    ''' above 32 are capped first.
    ''' </summary>
    Sub MarkerGame()
        If GameNo > 32 Then GameNo = 32
        Dim I As Integer = 0

        Dim Start As Integer
        For Each ctrl As Control In Me.Controls
            ' Game labels are found by label ordinal minus WlabelBeforeGame1, as in MouseClicked2.
            If ctrl.GetType Is GetType(Label) Then
                I = I + 1
                Start = I - WlabelBeforeGame1
                If Start >= 1 And Start <= 32 Then
                    Dim ctxl1 As Label = CType(ctrl, Label)
                    ctxl1.BackColor = Color.WhiteSmoke

                End If
            End If
        Next

        I = 0
        For Each ctrl As Control In Me.Controls
            If ctrl.GetType Is GetType(Label) Then
                I = I + 1
                Start = I - WlabelBeforeGame1
                If Start >= 1 And Start <= 32 Then
                    Dim ctxl1 As Label = CType(ctrl, Label)
                    If Val(ctxl1.Text) = 0 Or Start = GameNo Then
                        ctxl1.BackColor = Color.Yellow
                        GameNo = Start
                        Exit For
                    End If
                End If
            End If
        Next

    End Sub

End Class
