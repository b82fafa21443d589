''' <summary>
''' Lists the numbered program files ("bmp" followed by a number, then ".bmp") in a folder whose
''' path comes from the registry, and lets the user move the selected one to the top, delete it,
''' delete all, copy it into the "svd" group or move it there. BringList and BringList2 scan the
''' folder and leave PathName, FirstScan, LastScan and NoOffFiles set, and the button handlers then
''' read those fields, so a scan must run before FirstScan is used. BringNamesFromFiles reads each
''' file's header to get the shown name, and CvI decodes the header's offset. After changing the top
''' entry the handlers reset Form1, close the first visible form in a fixed chain and start Tmr1.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Highest number found by the last scan, starting from -1000000 so any real number replaces
    ''' it.
    ''' </summary>
    Dim LastScan As Integer
    ''' <summary>
    ''' Lowest number found by the last scan, starting from 1000000; a scan that matches no file
    ''' leaves it at 0.
    ''' </summary>
    Dim FirstScan As Integer
    ''' <summary>
    ''' File number from FreeFile, held only while BringNamesFromFiles reads one file.
    ''' </summary>
    Dim FreeFl As Integer
    ''' <summary>
    ''' Count of files that passed the name checks in the last scan.
    ''' </summary>
    Dim NoOffFiles As Integer
    ''' <summary>
    ''' Folder read again from the registry at the start of every scan.
    ''' </summary>
    Dim PathName As String
    Dim FileName As String
    Private Sub Form2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Tmr4 restarts when the form closes; Form2_Load stops it again.
        Tmr4.Start()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim NewName As String
        Dim X1 As Integer
        Dim FN As String

        ' With no selection the button blinks instead; checking NoOfBlink for 1 and 2 keeps a
        ' blink that is already running from being restarted.
        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F2B2"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If

        'Move Top
        BringList2("bmp")
        ' One below the lowest number, so the renamed file sorts first; for example files 49998
        ' and 50003 give FirstScan 49998 and the new name bmp49997.bmp.
        FirstScan = FirstScan - 1
        If FirstScan >= 0 Then
            ' Str puts a leading space before a non-negative number, and Mid from 2 drops it; a
            ' negative number starts with "-" and is kept whole.
            FN = "bmp" & Mid(Str(FirstScan), 2) & ".bmp"
        Else
            FN = "bmp" & Str(FirstScan) & ".bmp"
        End If

        ' Adds back the 50000 that BringNamesFromFiles subtracts for display, which turns the
        ' item's number into the file's own number.
        X1 = Val(ListNumberText(ListBox1.Items.Item(ListBox1.SelectedIndex))) + 50000
        If X1 < 0 Then
            NewName = "bmp" & Str(X1) & ".bmp"
        Else
            NewName = "bmp" & Mid(Str(X1), 2) & ".bmp"
        End If

        Try
            ' Any rename error, such as a missing source file, is swallowed and the list is
            ' rebuilt anyway.
            Rename(PathName & "\" & NewName, PathName & "\" & FN)
        Catch
        End Try

        If ListBox1.SelectedIndex >= 0 Then
            ' The list is rebuilt first so that the moved file appears as the top item.
            BringList()
            If FirstTime <> 0 Then
                Form1.EndEGU()
            End If
            Form1.clear()
            FormNo = 0
            ' DoNotDelete is held at -1 while a form closes and is put back to 0 afterwards.
            DoNotDelete = -1
            ' Only the first visible form in this chain is closed.
            If Form7.Visible = True Then
                Form7.Close()
            ElseIf Form58.Visible = True Then
                Form58.Close()
            ElseIf Form9.Visible = True Then
                Form9.Close()
            ElseIf Form33.Visible = True Then
                Form33.Close()
            ElseIf Form35.Visible = True Then
                Form35.Close()
            ElseIf Form37.Visible = True Then
                Form37.Close()
            End If
            DoNotDelete = 0
            Tmr1.Interval = 100
            Tmr1.Start()
        End If

    End Sub
    ''' <summary>
    ''' Reads four characters as a little-endian number; for example character codes 4, 1, 0, 0 give
    ''' 4 + 1*256 = 260. A fourth code of 128 or more makes the product exceed Integer and throws an
    ''' overflow error.
    ''' </summary>
    Private Function CvI(ByRef dat4 As String) As Integer
        Dim B1 As Integer
        Dim B2 As Integer
        Dim B3 As Integer
        Dim B4 As Integer
        'Convert 4 String to 4 Integer
        B1 = Asc(Mid(dat4, 1, 1))
        B2 = Asc(Mid(dat4, 2, 1))
        B3 = Asc(Mid(dat4, 3, 1))
        B4 = Asc(Mid(dat4, 4, 1))
        CvI = B1 + B2 * 256 + B3 * 65536 + B4 * 16777216
    End Function
    Public Sub BringNamesFromFiles(ByVal MyFile As String)
        Dim FirstLine As Integer
        Dim FirstPart As String
        Dim OneChar As String, SizeChars As String
        Dim X3 As Integer
        Dim X4 As Integer
        Dim X5 As Integer
        Dim NumberPrefix As String
        Dim FileNum As String
        Dim NameNumber As String

        ' Position of the first dot; the number is the text between the three-letter prefix and
        ' that dot.
        X3 = InStr(MyFile, ".")
        NameNumber = Mid(MyFile, 4, X3 - 4)
        ' Val turns the text into a number, the 50000 shift gives the shown number, and Str adds a
        ' leading space to non-negative results.
        FileNum = Str(Val(NameNumber) - 50000)
        ' Pads the offset to 6 characters, so the Str form of the offset must fit in 6 characters.
        ' Each space then becomes two and "-" becomes " -", giving a prefix of 12 characters less
        ' the offset's digits.
        ' Example: bmp49998.bmp gives -2, then "    -2", then 8 spaces + " -2".
        FileNum = Space(6 - Len(FileNum)) + FileNum
        NumberPrefix = ""
        For X5 = 1 To 6
            If Mid(FileNum, X5, 1) = " " Then
                NumberPrefix = NumberPrefix + "  "
            ElseIf Mid(FileNum, X5, 1) = "-" Then
                NumberPrefix = NumberPrefix + " -"
            Else
                NumberPrefix = NumberPrefix + Mid(FileNum, X5, 1)
            End If
        Next
        FreeFl = FreeFile()
        ' Random mode with a record length of 1 makes record n the file's n-th byte, so FileGet
        ' can address single bytes.
        FileOpen(FreeFl, PathName & "\" & MyFile, OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1)
        OneChar = " " : SizeChars = ""
        ' Bytes 3 to 6 hold the little-endian position of the name block.
        For X4 = 3 To 6
            FileGet(FreeFl, OneChar, X4, 1)
            SizeChars = SizeChars + OneChar
        Next
        FirstLine = CvI(SizeChars)
        X4 = FirstLine
        FirstPart = Space(165)
        ' Reads 165 bytes starting at record FirstLine + 1; for example FirstLine 1000 reads
        ' records 1001 to 1165.
        For X3 = 1 To 165
            X4 = X4 + 1
            FileGet(FreeFl, OneChar, X4, 1)
            Mid(FirstPart, X3, 1) = OneChar
        Next
        FileClose(FreeFl)
        ' The shown name is characters 86 to 151 of that block, after the number prefix.
        ListBox1.Items.Add(NumberPrefix + Mid(FirstPart, 86, 66))
    End Sub
    Public Sub BringList()
        Dim CHR As String
        Dim I As Integer
        ' The folder is read again here, so a path changed in the registry takes effect on the
        ' next scan.
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        ListBox1.Items.Clear()
        ListBox1.Visible = True

        ' These are sentinels for the min and max search; each accepted file narrows them.
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        ' Lets the window repaint between files while a large folder is scanned.
        Application.DoEvents()
        ' The first Dir call takes the pattern, and each later Dir() with no argument returns the
        ' next match until it returns "".
        CHR = Dir(PathName & "\bmp*.bmp")
        If CHR = "" Then
            FirstScan = 0
        Else
            I = InStr(CHR, ".")
            ' Accepts only names that start with "bmp", have at least one character before the dot
            ' and have an extension beginning "bmp"; for example "bmp.bmp" has its dot at 4 and is
            ' skipped.
            If Mid(CHR, 1, 3) <> "bmp" Or I < 5 Or _
            Mid(CHR, I + 1, 3) <> "bmp" Then
            Else
                BringNamesFromFiles(CHR)
                If Val(Mid(CHR, 4, I - 4)) > LastScan Then
                    LastScan = Val(Mid(CHR, 4, I - 4))
                End If
                If Val(Mid(CHR, 4, I - 4)) < FirstScan Then
                    FirstScan = Val(Mid(CHR, 4, I - 4))
                End If
                NoOffFiles = NoOffFiles + 1
            End If
            Application.DoEvents()
            CHR = Dir()
            Do While CHR <> ""
                I = InStr(CHR, ".")
                If Mid(CHR, 1, 3) <> "bmp" Or I < 5 Or _
                Mid(CHR, I + 1, 3) <> "bmp" Then
                Else
                    BringNamesFromFiles(CHR)
                    If Val(Mid(CHR, 4, I - 4)) > LastScan Then
                        LastScan = Val(Mid(CHR, 4, I - 4))
                    End If
                    If Val(Mid(CHR, 4, I - 4)) < FirstScan Then
                        FirstScan = Val(Mid(CHR, 4, I - 4))
                    End If
                    NoOffFiles = NoOffFiles + 1
                End If
                Application.DoEvents()
                CHR = Dir()
            Loop
        End If
        ' Mid from 2 drops the leading space that Str adds, so the count appears as "(3)" and not
        ' "( 3)".
        Form1.Button8.Text = "(" & Mid(Str(NoOffFiles), 2) & ") תוכניות בזרימה"
        Label1.Text = "(" & Mid(Str(NoOffFiles), 2) & ") תוכניות בזרימה לביצוע"
    End Sub
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Tmr4.Stop()
        ' ToolTip1 is turned off after the list loads; the MouseEnter handlers copy its text into
        ' Label4.
        BringList()
        ToolTip1.Active = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim FN As String
        Dim X1 As Integer

        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F2B3"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
        ' Same conversion as in Button2_Click, from the shown number back to the file number.
        X1 = Val(ListNumberText(ListBox1.Items.Item(ListBox1.SelectedIndex))) + 50000
        If X1 < 0 Then
            FN = "bmp" & Str(X1) & ".bmp"
        Else
            FN = "bmp" & Mid(Str(X1), 2) & ".bmp"
        End If
        Try
            Kill(PathName & "\" & FN)
            ' PlansInFlow drops only when Kill succeeds, because a failure jumps to the empty
            ' Catch first.
            PlansInFlow = PlansInFlow - 1
        Catch
        End Try


        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"


        ' Only removing the top item resets Form1 and closes the open forms, including Form59 and
        ' Form55, each checked on its own.
        If ListBox1.SelectedIndex = 0 Then
            Form1.clear()
            FormNo = 0
            DoNotDelete = -1
            If Form7.Visible = True Then
                Form7.Close()
            ElseIf Form58.Visible = True Then
                Form58.Close()
            ElseIf Form9.Visible = True Then
                Form9.Close()
            ElseIf Form33.Visible = True Then
                Form33.Close()
            ElseIf Form35.Visible = True Then
                Form35.Close()
            ElseIf Form37.Visible = True Then
                Form37.Close()
            End If
            If Form59.Visible = True Then
                Form59.Close()
            End If
            If Form55.Visible = True Then
                Form55.Close()
            End If

            DoNotDelete = 0
            Tmr1.Interval = 100
            Tmr1.Start()
        End If
        ' The rebuild runs whichever item was removed, and the listed forms close in every case.
        BringList()
        Form25.Close()
        Form27.Close()
        Form28.Close()
        Form38.Close()
        Form39.Close()
        Form40.Close()
        Form41.Close()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' The wildcard removes every bmp group file at once, and errors such as finding no
            ' matching file are ignored.
            Kill(PathName & "\bmp*.bmp")
        Catch
        End Try
        DoNotDelete = -1
        If Form7.Visible = True Then
            Form7.Close()
        ElseIf Form58.Visible = True Then
            Form58.Close()
        ElseIf Form9.Visible = True Then
            Form9.Close()
        ElseIf Form33.Visible = True Then
            Form33.Close()
        ElseIf Form35.Visible = True Then
            Form35.Close()
        ElseIf Form37.Visible = True Then
            Form37.Close()
        End If
        If Form59.Visible = True Then
            Form59.Close()
        End If
        If Form55.Visible = True Then
            Form55.Close()
        End If
        DoNotDelete = 0
        ' The counters are reset directly, with no rescan, because the form closes right after.
        PlansInFlow = 0
        Situation = 1

        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"
        Form1.clear()
        Me.Close()
        Form25.Close()
        Form27.Close()
        Form28.Close()
        Form38.Close()
        Form39.Close()
        Form40.Close()
        Form41.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim NewName As String
        Dim X1 As Integer
        Dim FN As String

        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F2B5"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
        ' Scans the svd group only to update FirstScan and NoOffFiles; the shown list is left
        ' alone.
        BringList2("svd")
        ' Shows the svd count plus one, counting the copy about to be made.
        Form1.Button17.Text = "(" & Mid(Str(NoOffFiles + 1), 2) & ") תוכניות שמורות"

        'Move Top
        If FirstScan = 0 Then FirstScan = 50000
        FirstScan = FirstScan - 1
        If FirstScan >= 0 Then
            FN = "svd" & Mid(Str(FirstScan), 2) & ".bmp"
        Else
            FN = "svd" & Str(FirstScan) & ".bmp"
        End If

        X1 = Val(ListNumberText(ListBox1.Items.Item(ListBox1.SelectedIndex))) + 50000
        If X1 < 0 Then
            NewName = "bmp" & Str(X1) & ".bmp"
        Else
            NewName = "bmp" & Mid(Str(X1), 2) & ".bmp"
        End If

        Try
            ' Copies instead of renaming, so the file also stays in the bmp group; copy errors are
            ' ignored.
            My.Computer.FileSystem.CopyFile(PathName & "\" & NewName, PathName & "\" & FN)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same scan as BringList for any three-letter prefix compared with the first three characters;
    ''' only the "don" group clears and refills the list and reads file names, while other groups
    ''' just update the number range, the count and PathName.
    ''' </summary>
    Public Sub BringList2(ByVal GroupOfFile As String)
        Dim CHR As String
        Dim I As Integer
        PathName = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Pritanex\007_001", "PathName", Nothing)
        If GroupOfFile = "don" Then
            ListBox1.Items.Clear()
            ListBox1.Visible = True
        End If
        LastScan = -1000000
        FirstScan = 1000000
        NoOffFiles = 0
        Application.DoEvents()
        ' The svd group also uses the .bmp extension, so the name check below compares only the
        ' prefix with GroupOfFile.
        CHR = Dir(PathName & "\" & GroupOfFile & "*.bmp")
        If CHR = "" Then
            FirstScan = 0
        Else
            I = InStr(CHR, ".")
            If Mid(CHR, 1, 3) <> GroupOfFile Or I < 5 Or _
                Mid(CHR, I + 1, 3) <> "bmp" Then
            Else
                If GroupOfFile = "don" Then BringNamesFromFiles(CHR)
                If Val(Mid(CHR, 4, I - 4)) > LastScan Then
                    LastScan = Val(Mid(CHR, 4, I - 4))
                End If
                If Val(Mid(CHR, 4, I - 4)) < FirstScan Then
                    FirstScan = Val(Mid(CHR, 4, I - 4))
                End If
                NoOffFiles = NoOffFiles + 1
            End If
            Application.DoEvents()
            CHR = Dir()
            Do While CHR <> ""
                I = InStr(CHR, ".")
                If Mid(CHR, 1, 3) <> GroupOfFile Or I < 5 Or _
                  Mid(CHR, I + 1, 3) <> "bmp" Then
                Else
                    If GroupOfFile = "don" Then BringNamesFromFiles(CHR)
                    If Val(Mid(CHR, 4, I - 4)) > LastScan Then
                        LastScan = Val(Mid(CHR, 4, I - 4))
                    End If
                    If Val(Mid(CHR, 4, I - 4)) < FirstScan Then
                        FirstScan = Val(Mid(CHR, 4, I - 4))
                    End If
                    NoOffFiles = NoOffFiles + 1
                End If
                Application.DoEvents()
                CHR = Dir()
            Loop

        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim NewName As String
        Dim X1 As Integer
        Dim FN As String
        Dim IL As Integer

        If ListBox1.SelectedIndex < 0 Then
            If NoOfBlink <> 1 And NoOfBlink <> 2 Then
                ItemToBlink = "F2B6"
                NoOfBlink = 1
                Tmr3.Interval = 100
                Tmr3.Start()
            End If
            Exit Sub
        End If
        ' As in Button5_Click, this finds the lowest svd number so the moved file becomes the
        ' first in that group.
        BringList2("svd")
        Form1.Button17.Text = "(" & Mid(Str(NoOffFiles + 1), 2) & ") תוכניות שמורות"

        'Move Top
        If FirstScan = 0 Then FirstScan = 50000
        FirstScan = FirstScan - 1
        If FirstScan >= 0 Then
            FN = "svd" & Mid(Str(FirstScan), 2) & ".bmp"
        Else
            FN = "svd" & Str(FirstScan) & ".bmp"
        End If

        X1 = Val(ListNumberText(ListBox1.Items.Item(ListBox1.SelectedIndex))) + 50000
        If X1 < 0 Then
            NewName = "bmp" & Str(X1) & ".bmp"
        Else
            NewName = "bmp" & Mid(Str(X1), 2) & ".bmp"
        End If

        Try
            ' Renames the file out of the bmp group, unlike the copy in Button5_Click; PlansInFlow
            ' drops only if the rename succeeds.
            Rename(PathName & "\" & NewName, PathName & "\" & FN)
            PlansInFlow = PlansInFlow - 1
        Catch
        End Try


        Form1.Button8.Text = "(" & Mid(Str(PlansInFlow), 2) & ") תוכניות בזרימה"

        ' BringList clears the list, so the selected index must be saved before the rebuild.
        IL = ListBox1.SelectedIndex
        BringList()
        Application.DoEvents()
        ' Form1 is reset only when the moved file was the top item.
        If IL = 0 Then
            Form1.clear()
            FormNo = 0
            DoNotDelete = -1
            If Form7.Visible = True Then
                Form7.Close()
            ElseIf Form58.Visible = True Then
                Form58.Close()
            ElseIf Form9.Visible = True Then
                Form9.Close()
            ElseIf Form33.Visible = True Then
                Form33.Close()
            ElseIf Form35.Visible = True Then
                Form35.Close()
            ElseIf Form37.Visible = True Then
                Form37.Close()
            End If
            DoNotDelete = 0
            Tmr1.Interval = 100
            Tmr1.Start()
        End If


        Form25.Close()
        Form27.Close()
        Form28.Close()

    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        ' With Explains at 0 no hint is shown; otherwise the tooltip text is placed in Label4 at
        ' an offset from the button.
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button2)
        Label4.Location = New Point(Button2.Location.X - 43, Button2.Location.Y + 45)
        Label4.Show()
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button5)
        ' The offsets here are negative, placing the hint above the button, while the Button2 and
        ' Button3 hints sit 45 pixels below.
        Label4.Location = New Point(Button5.Location.X - 25, Button5.Location.Y - 60)
        Label4.Show()
    End Sub

    Private Sub Button5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button6)
        Label4.Location = New Point(Button6.Location.X - 0, Button6.Location.Y - 78)
        Label4.Show()
    End Sub

    Private Sub Button6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.MouseLeave
        ' Each MouseLeave hides the single shared Label4, whichever button filled it.
        Label4.Hide()
    End Sub

    Private Sub Button3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button3)
        Label4.Location = New Point(Button3.Location.X - 0, Button3.Location.Y + 45)
        Label4.Show()
    End Sub

    Private Sub Button3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.MouseLeave
        Label4.Hide()
    End Sub

    Private Sub Button4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseEnter
        If Explains = 0 Then Exit Sub
        Label4.Text = ToolTip1.GetToolTip(Button4)
        Label4.Location = New Point(Button4.Location.X - 0, Button4.Location.Y + 45)
        Label4.Show()
    End Sub

    Private Sub Button4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.MouseLeave
        Label4.Hide()
    End Sub
End Class
