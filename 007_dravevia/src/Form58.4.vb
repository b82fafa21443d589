' Collects the marks and game numbers shown on the form, checks the customer or ToutoclaoNumber
' typed into TextBox1 against the 92-byte records of names.txt, and writes one entry into the
' byte-addressed file named by FileName. UpdateData fills XYmarks from the checkbox and label
' controls, builds a 165-character header in HardForm, and then writes the mark block and the
' header at offsets derived from LenRecord. Every validation outcome jumps to EndHard26, so the
' write-out happens on each path past the empty-box check. CvS encodes a record index so it can be
' compared with the first four bytes of a names record. XYmarks, GameNumDay, FreeFl and FileName
' are shared with the rest of the class.
Partial Public Class Form58
    Inherits System.Windows.Forms.Form

    Sub UpdateData()
        Dim RowNt As String
        Dim LenRecord As Integer
        Dim GameT As Integer
        Dim GameNum As Integer
        Dim GameSum As String
        Dim BpointerD As Integer
        Dim Dilim As String
        Dim BpointerL As Integer
        Dim OneLine As String
        Dim SpacesNM As String
        Dim NowTNum As String
        Dim FCB As Integer
        Dim LCB As Integer
        Dim AscRecord As Integer
        Dim NameLine As String
        Dim RecLTD As String
        Dim Npir As String
        Dim FreeFl2 As Integer
        Dim ToutoclaoNumber As String
        Dim NextTrans As Integer
        Dim CheckSum As String
        Dim CheckDig As String
        Dim CheckNum As Integer
        Dim DoubleDig As Integer
        Dim TempInt As Integer
        Dim CustRec As Integer
        Dim WaitTime As Integer

        Dim RegistNum As String
        Dim FlGood As Integer
        Dim IntNewSumT As Integer
        Dim MV12Okr(51, 1) As Integer

        Dim ControlKI As Control
        Dim checkboxic As checkboxC
        Dim DailiInk As Control
        Dim LabelikK As Label
        Dim I As Integer
        Dim ArrStars() As String
        Dim DailiInk2 As String
        Dim HardForm As String
        Dim LoopGame1 As Integer
        Dim LoopGame2 As Integer
        Dim KOvea() As Integer
        Dim filepath As String
        Dim FCB2 As Integer
        Dim FL As Boolean

        Dim GamesString As String
        Dim SpaceLong As Integer
        Dim Flname As String
        Dim Blell As Boolean
        Dim Occu7 As Integer
        Dim Occu1 As String
        Dim EndLoop As Integer
        Dim Tevia As Integer
        Dim MakafPartLoop() As Integer
        ' XYmarks is indexed (slot, game), slots 1-40 and games 1-34. ReDim without Preserve
        ' clears any marks left from a previous call.
        ReDim XYmarks(50, 51)

        GameNum = 1
        GameT = 0
        LoopGame1 = 40
        LoopGame2 = 34

        ' Each checkbox advances the slot counter. Checkboxes are taken in the order of the
        ' Controls collection, so that order fixes which box maps to which slot.
        For Each ControlKI In Controls
            If ControlKI.GetType Is GetType(checkboxC) Then
                GameT = GameT + 1
                If GameNum >= 2 And GameNum <= 33 Then
                    ' Games 2 to 33 have 18 checkboxes. Slots 9 and 10 are left for the game
                    ' number bytes, and slots 19-37 are unused, so the counter jumps over them.
                    If GameT = 9 Then
                        GameT = 11
                    ElseIf GameT = 18 Then
                        GameT = 38
                    End If
                End If

                ' The wrap test follows the skip test, so a game ends only when the counter passes
                ' 40. Games 1 and 34 therefore take 40 checkboxes each.
                If GameT > LoopGame1 Then
                    GameNum = GameNum + 1
                    GameT = 1
                End If
                checkboxic = ControlKI
                ' Checked is stored as -1 and unchecked as 0. The write-out maps any nonzero value
                ' to byte 1.
                If checkboxic.Checked Then
                    XYmarks(GameT, GameNum) = -1
                Else
                    XYmarks(GameT, GameNum) = 0
                End If
            End If
        Next

        I = 0
        Occu7 = 0

        For Each DailiInk In Controls
            If DailiInk.GetType Is GetType(Label) Then
                LabelikK = DailiInk
                I = I + 1
                ' Only the 32 labels after the first WlabelBeforeGame1 labels carry game numbers,
                ' one each for games 2 to 33.
                If I - WlabelBeforeGame1 >= 1 And I - WlabelBeforeGame1 <= 32 Then
                    Occu7 = Occu7 + 1

                    ' Val of the first space-separated word gives the number. For example, '300'
                    ' is stored as low byte 44 in slot 9 and high byte 1 in slot 10.
                    GameNumDay(Occu7, 0) = Val(Split(LabelikK.Text)(0))
                    XYmarks(9, Occu7 + 1) = GameNumDay(Occu7, 0) Mod 256
                    XYmarks(10, Occu7 + 1) = GameNumDay(Occu7, 0) \ 256
                End If
                If Occu7 = 32 Then
                    Exit For
                End If
            End If
        Next

        FreeFl = FreeFile()
        ' Record length 1 makes every record number a byte offset, so FileGet and FilePut below
        ' address single bytes.
        FileOpen(FreeFl, FileName, OpenMode.Random, , , 1)
        DailiInk2 = " "
        SpacesNM = ""
        ' Bytes 3-6 hold a 4-byte integer. LenRecord is the offset just before this entry's
        ' header.
        For I = 3 To 6
            FileGet(FreeFl, DailiInk2, I, True)
            SpacesNM = SpacesNM & DailiInk2
        Next
        LenRecord = CvI(SpacesNM)
        BpointerD = LenRecord + 1
        ' The first header byte is read back so the rewrite leaves it unchanged.
        FileGet(FreeFl, DailiInk2, BpointerD, True)

        AscRecord = Asc(DailiInk2)
        ' Header layout: 1 kept byte, 2-3 VersionChr, 4-6 zero bytes, 7-15 record number, 16-24
        ' ToutoclaoNumber, 25 flag, 26-45 name, 48 onward a message, 86 onward a display line.
        HardForm = Space(165)
        LoopGame1 = 40
        LoopGame2 = 34
        Mid(HardForm, 1, 1) = Chr256(AscRecord)
        Mid(HardForm, 2, 2) = VersionChr
        Mid(HardForm, 4, 3) = Chr256(0) & Chr256(0) & Chr256(0)
        Dilim = Space(9)
        Mid(HardForm, 7, 9) = Dilim
        ToutoclaoNumber = Space(9)
        Mid(HardForm, 16, 9) = ToutoclaoNumber
        ' NextTrans -1 goes with flag byte 1 and display marker " ". A value of 0 goes with flag 0
        ' and marker "-".
        NextTrans = -1

        Mid(HardForm, 25, 1) = Chr256(1)
        Npir = Space(20)
        Mid(HardForm, 26, 20) = Npir

        RegistNum = Space(9)

        FlGood = False
        If TextBox1.Text <> "" Then
            Occu7 = 10

            ' Characters are copied from the end, so the entry is right-aligned in 9 columns. For
            ' example, '123' becomes six spaces then '123'.
            For I = Len(TextBox1.Text) To 1 Step -1
                Occu7 = Occu7 - 1
                Mid(RegistNum, Occu7, 1) = Mid(TextBox1.Text, I, 1)
            Next
            For I = 1 To Len(TextBox1.Text)
                If Asc(Mid(TextBox1.Text, I, 1)) < 48 Or Asc(Mid(TextBox1.Text, I, 1)) > 57 Then
                    FlGood = True
                End If
            Next
        End If
        ' An empty box leaves the header at its defaults and never opens names.txt.
        If RegistNum = Space(9) Then
            GoTo EndHard26
        End If
        ' A space after a non-space can only come from a space inside the typed text, which also
        ' marks the entry as bad.
        For I = 2 To 9
            If Mid(RegistNum, I, 1) = " " And Mid(RegistNum, I - 1, 1) <> " " Then
                FlGood = True
            End If
        Next
        If FlGood Then
            NameLine = ""
            ' Each space is written twice in the display copy.
            For I = 1 To 9
                NameLine = NameLine & Mid(RegistNum, I, 1)
                If Mid(RegistNum, I, 1) = " " Then
                    NameLine = NameLine & " "
                End If
            Next
            ' Below 10000 the entry is taken as a customer record number, otherwise as a
            ' ToutoclaoNumber. This picks the display column for the bad entry and the message at
            ' 48.
            If Val(RegistNum) < 10000 Then
                ' The Mid statement never changes HardForm's length: text past position 165 is
                ' dropped, so the display line holds at most 80 characters.
                Mid(HardForm, 86) = Space(3) & NameLine & Space(3) & Space(18) & _
                    Space(1) & Space(1) & Space(2) & "מספר לקוח שגוי"
                Mid(HardForm, 48) = "מספר לקוח שגוי - שידור ללא טוטוקלאב"
            Else
                Mid(HardForm, 86) = Space(3) & Space(18) & Space(3) & _
                    NameLine & Space(1) & "-" & Space(2) & "מספר טוטוקלאב שגוי"
                Mid(HardForm, 48) = "טוטוקלאב שגוי- שידור ללא טוטוקלאב"
            End If
            GoTo EndHard26
        End If

        ' Slot 39 of game 32 requests sending without the ToutoclaoNumber. It clears byte 25, sets
        ' NextTrans to 0 and writes a message at 48, which a later error message can overwrite.
        If XYmarks(39, 32) <> 0 Then
            NextTrans = 0
            Mid(HardForm, 25, 1) = Chr256(0)
            Mid(HardForm, 48) = "שידור ללא טוטוקלאב לבקשת הלקוח"
        Else
            NextTrans = -1
            Mid(HardForm, 25, 1) = Chr256(1)
        End If
        filepath = "c:\turbo\names.txt"
        FCB2 = FreeFile()

        ' The open is retried until it succeeds, with no limit, pumping UI events while it waits.
        Do
            Try
                FileOpen(FCB2, filepath, OpenMode.Random, , , 92)
            Catch
                Application.DoEvents()
                ' DateAndTime.Timer restarts at 0 at midnight, so the last five seconds of the day
                ' are waited out to keep the target below reachable.
                Do While TimeOfDay > #11:59:55 PM#
                    Application.DoEvents()
                Loop
                ' WaitTime is an Integer, so Timer plus 1.5 is rounded to a whole second before
                ' the pause.
                WaitTime = DateAndTime.Timer + 1.5
                Do Until DateAndTime.Timer > WaitTime
                    Application.DoEvents()
                Loop
                Continue Do
            End Try
            Exit Do
        Loop

        OneLine = Space(92)

        If Val(RegistNum) < 10000 Then
            ' A small number is used directly as the record index in names.txt.
            CustRec = Val(RegistNum)
            TempInt = 0
        Else
            ToutoclaoNumber = RegistNum

            ' The check is Luhn-style, with the last character as the check digit. Digits at
            ' positions 8, 6, 4 and 2 are doubled, and a two-digit result is reduced to its digit
            ' sum. Digits at 7, 5, 3 and 1 are added, and leading spaces count as 0.
            IntNewSumT = 0
            For I = Len(ToutoclaoNumber) - 1 To 1 Step -1
                DoubleDig = Val(Mid(ToutoclaoNumber, I, 1)) * 2
                If DoubleDig > 9 Then
                    DoubleDig = Val(Mid(Str(DoubleDig), 2, 1)) + Val(Mid(Str(DoubleDig), 3, 1))
                End If
                IntNewSumT = IntNewSumT + DoubleDig
                If I > 1 Then
                    I = I - 1
                    IntNewSumT = IntNewSumT + Val(Mid(ToutoclaoNumber, I, 1))
                End If
            Next
            ' Mod binds before the subtraction. When the sum ends in 0, CheckNum is 10 and the
            ' last character of Str gives '0'. For example, '  1234566' sums 3+8+4+0+5+3+1+0 = 24,
            ' so CheckNum is 6 and the entry passes.
            CheckNum = 10 - IntNewSumT Mod 10
            CheckDig = Mid(Str(CheckNum), Len(Str(CheckNum)), 1)
            If Mid(ToutoclaoNumber, Len(ToutoclaoNumber), 1) <> CheckDig Then
                Mid(HardForm, 86) = Space(3) & Space(18) & Space(3) & _
                    ToutoclaoNumber & Space(1) & "-" & Space(2) & "מספר טוטוקלאב שגוי"
                Mid(HardForm, 48) = "טוטוקלאב שגוי- שידור ללא טוטוקלאב"
                GoTo EndHard26
            End If

            TempInt = Val(ToutoclaoNumber)

            CustRec = 0
            Occu7 = 0
            ' Bytes 5-8 of each record hold a ToutoclaoNumber. The first match sets CustRec, and
            ' records that fail to read are skipped.
            Do While Not EOF(FCB2)
                Occu7 = Occu7 + 1
                Try
                    FileGet(FCB2, OneLine, Occu7, True)
                    If CvI(Mid(OneLine, 5, 4)) = TempInt Then
                        CustRec = Occu7
                        GoTo AfterCheck
                    End If
                Catch
                End Try
            Loop

            ' When no record matches, the typed number still goes to bytes 16-24 and the display
            ' line, with no record number or name.
            ToutoclaoNumber = RegistNum

            Mid(HardForm, 16, 9) = ToutoclaoNumber
            NameLine = ""

            For I = 1 To 9
                NameLine = NameLine & Mid(ToutoclaoNumber, I, 1)
                If Mid(ToutoclaoNumber, I, 1) = " " Then
                    NameLine = NameLine & " "
                End If
            Next
            ToutoclaoNumber = NameLine
            If NextTrans <> 0 Then
                NameLine = " "
            Else
                NameLine = "-"
            End If
            Mid(HardForm, 86) = Space(3) & Space(18) & Space(3) & ToutoclaoNumber & _
                Space(1) & NameLine
            GoTo EndHard26

AfterCheck:
        End If

        If CustRec > 0 Then
            Try
                FileGet(FCB2, OneLine, CustRec, True)
                ' A valid record stores its own index in bytes 1-4 in CvS form. A mismatch falls
                ' through to the not-found message.
                If CvS(CustRec) = Mid(OneLine, 1, 4) Then
                    ' Str keeps a leading sign space, so both numbers come out right-aligned in 9
                    ' characters. For example, record 42 gives seven spaces then '42'.
                    Dilim = Space(9 - Len(Str(CvI(Mid(OneLine, 1, 4))))) & Str(CvI(Mid(OneLine, 1, 4)))
                    ToutoclaoNumber = Space(9 - Len(Str(CvI(Mid(OneLine, 5, 4))))) & Str(CvI(Mid(OneLine, 5, 4)))
                    If Val(ToutoclaoNumber) = 0 Then
                        ToutoclaoNumber = Space(9)
                    End If
                    Mid(HardForm, 16, 9) = ToutoclaoNumber
                    Npir = Mid(OneLine, 9, 20)
                    Mid(HardForm, 26, 20) = Npir

                    For I = 1 To 9
                        If Mid(Dilim, I, 1) <> " " Then
                            Mid(HardForm, 7, 9) = Space(I - 1) & Mid(Dilim, I)
                            Dilim = Space(2 * (I - 1)) & Mid(Dilim, I)
                            I = 9
                        End If

                    Next
                    ' A blank ToutoclaoNumber becomes 18 spaces, the width of a doubled-space
                    ' number. The loop below then finds no digit and leaves it as is.
                    If ToutoclaoNumber = Space(9) Then
                        ToutoclaoNumber = Space(18)
                    End If
                    ' Leading spaces are stripped from the name for the display line.
                    Npir = Mid(OneLine, 9, 20)
                    For I = 1 To 20
                        If Mid(Npir, I, 1) <> " " Then
                            Npir = Mid(Npir, I)
                            I = 20
                        End If
                    Next
                    If NextTrans <> 0 Then
                        NameLine = " "
                    Else
                        NameLine = "-"
                    End If

                    For I = 1 To 9
                        If Mid(ToutoclaoNumber, I, 1) <> " " Then
                            Mid(HardForm, 16, 9) = Space(I - 1) & Mid(ToutoclaoNumber, I)
                            ToutoclaoNumber = Space(2 * (I - 1)) & Mid(ToutoclaoNumber, I)
                            I = 9
                        End If

                    Next

                    Mid(HardForm, 86) = Space(3) & Dilim & _
                        Space(3) & ToutoclaoNumber & Space(1) & NameLine & Space(2) & Npir
                    GoTo EndHard26
                End If

                ' Adding 1000000000 and dropping Str's sign space and the leading 1 gives nine
                ' zero-padded digits, so 42 becomes '000000042'. The loop then turns the leading
                ' zeros into spaces.
                Dilim = Mid(Str(1000000000 + CustRec), 3)

                For I = 1 To 9
                    If Mid(Dilim, I, 1) <> "0" Then
                        Mid(HardForm, 7, 9) = Space(I - 1) & Mid(Dilim, I)
                        Dilim = Space(2 * (I - 1)) & Mid(Dilim, I)
                        I = 9
                    End If

                Next
                Mid(HardForm, 86) = Space(3) & Dilim & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח לא קיים"
                Mid(HardForm, 48) = "מספר לקוח לא קיים"
            Catch
                ' A record that cannot be read gets the same not-found output.
                Dilim = Mid(Str(1000000000 + CustRec), 3)

                For I = 1 To 9
                    If Mid(Dilim, I, 1) <> "0" Then
                        Mid(HardForm, 7, 9) = Space(I - 1) & Mid(Dilim, I)
                        Dilim = Space(2 * (I - 1)) & Mid(Dilim, I)
                        I = 9
                    End If

                Next
                Mid(HardForm, 86) = Space(3) & Dilim & Space(3) & Space(18) & Space(1) & Space(1) & Space(2) & "מספר לקוח לא קיים"
                Mid(HardForm, 48) = "מספר לקוח לא קיים"
            End Try
        End If

EndHard26:
        DailiInk2 = " "
        ' The mark block starts at LenRecord+174. Games 1 and 34 take 40 bytes each, and games
        ' 2-33 take 20 each (slots 1-17 and 38-40), 720 bytes in all.
        BpointerD = LenRecord + 173
        For GameNum = 1 To LoopGame2
            For GameT = 1 To LoopGame1
                If GameNum >= 2 And GameNum <= 33 Then
                    If GameT = 18 Then
                        GameT = 38
                    End If
                End If
                BpointerD = BpointerD + 1
                ' Slots 9 and 10 of games 2-33 hold the game number's bytes and are written as
                ' values. Every other slot becomes 0 or 1.
                If GameNum >= 2 And GameNum <= 33 And (GameT = 9 Or GameT = 10) Then
                    DailiInk2 = Chr256(XYmarks(GameT, GameNum))
                Else
                    If XYmarks(GameT, GameNum) Then
                        DailiInk2 = Chr256(1)
                    Else
                        DailiInk2 = Chr256(0)
                    End If
                End If
                FilePut(FreeFl, DailiInk2, BpointerD, True)
            Next
        Next

        BpointerD = LenRecord
        ' The header is written last, byte by byte, from LenRecord+1 to LenRecord+165.
        For I = 1 To 165
            BpointerD = BpointerD + 1
            FilePut(FreeFl, Mid(HardForm, I, 1), BpointerD, True)
        Next

        FileClose(FreeFl)
        FileClose(FCB2)
    End Sub
    ''' <summary>
    ''' Splits the integer into four bytes, low byte first, so it can be compared with a raw 4-byte
    ''' field. For example, 258 gives bytes 2, 1, 0, 0.
    ''' </summary>
    Private Function CvS(ByVal int As Integer) As String
        Dim Last As Integer
        Dim Nex As Integer
        Dim Ext As Integer
        Dim First As Integer
        First = int \ &H1000000
        int = int - (First * &H1000000)
        Ext = int \ &H10000
        int = int - (Ext * &H10000)
        Nex = int \ &H100
        int = int - (Nex * &H100)
        Last = int
        CvS = Chr256(Last) & Chr256(Nex) & Chr256(Ext) & Chr256(First)
    End Function

    ''' <summary>
    ''' Closes the two companion forms if they are showing, then resets this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Form59.Visible Then Form59.Close()
        If Form55.Visible Then Form55.Close()
        ClearForm58()
    End Sub
End Class
